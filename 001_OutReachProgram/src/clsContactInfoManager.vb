''' <summary>
''' Keeps the names, address, telephone and email of every intake submitted while the form is
''' open, one entry per list for each intake, in the order submitted.
''' </summary>
Public Class clsContactInfoManager

    Public ReadOnly LastNames As New List(Of String)
    Public ReadOnly FirstNames As New List(Of String)
    Public ReadOnly MiddleNames As New List(Of String)
    Public ReadOnly Streets As New List(Of String)
    Public ReadOnly Cities As New List(Of String)
    Public ReadOnly States As New List(Of String)
    Public ReadOnly ZipCodes As New List(Of String)
    Public ReadOnly Telephones As New List(Of String)
    Public ReadOnly Emails As New List(Of String)

    Public Sub addLastName(ByVal strLastName As String)
        LastNames.Add(strLastName)
    End Sub

    Public Sub addFirstName(ByVal strFirstName As String)
        FirstNames.Add(strFirstName)
    End Sub

    Public Sub addMiddleName(ByVal strMiddleName As String)
        MiddleNames.Add(strMiddleName)
    End Sub

    Public Sub addStreet(ByVal strStreet As String)
        Streets.Add(strStreet)
    End Sub

    Public Sub addCity(ByVal strCity As String)
        Cities.Add(strCity)
    End Sub

    Public Sub addState(ByVal strState As String)
        States.Add(strState)
    End Sub

    Public Sub addZipCode(ByVal strZipCode As String)
        ZipCodes.Add(strZipCode)
    End Sub

    ''' <summary>
    ''' The telephone is the three boxes put together as 000-000-0000.
    ''' </summary>
    Public Sub addTelephone(ByVal strFirst As String, ByVal strSecond As String, ByVal strThird As String)
        Telephones.Add(strFirst & "-" & strSecond & "-" & strThird)
    End Sub

    Public Sub addEmail(ByVal strEmail As String)
        Emails.Add(strEmail)
    End Sub

End Class
