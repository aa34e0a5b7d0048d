''' <summary>
''' Keeps the personal information of every intake submitted while the form is open, one entry
''' per list for each intake, in the order submitted.
''' </summary>
Public Class clsPersonalInfoManager

    Public ReadOnly ServiceBranches As New List(Of String)
    Public ReadOnly Educations As New List(Of String)
    Public ReadOnly SSNs As New List(Of String)
    Public ReadOnly Births As New List(Of String)
    Public ReadOnly Ethnicities As New List(Of String)
    Public ReadOnly MaritalStatuses As New List(Of String)
    Public ReadOnly Sexes As New List(Of String)
    Public ReadOnly Dependants As New List(Of Integer)
    Public ReadOnly HousingStatuses As New List(Of String)

    Public Sub addServiceBranch(ByVal strBranch As String)
        ServiceBranches.Add(strBranch)
    End Sub

    Public Sub addEducation(ByVal strEducation As String)
        Educations.Add(strEducation)
    End Sub

    ''' <summary>
    ''' The full SSN is the three boxes put together, digits only.
    ''' </summary>
    Public Sub addSSN(ByVal strFirst As String, ByVal strMiddle As String, ByVal strLast As String)
        SSNs.Add(strFirst & strMiddle & strLast)
    End Sub

    ''' <summary>
    ''' The birth date as typed, MM/DD/YYYY.
    ''' </summary>
    Public Sub addBirth(ByVal strMonth As String, ByVal strDay As String, ByVal strYear As String)
        Births.Add(strMonth & "/" & strDay & "/" & strYear)
    End Sub

    Public Sub addEthnicity(ByVal strEthnicity As String)
        Ethnicities.Add(strEthnicity)
    End Sub

    Public Sub addMaritalStatus(ByVal strMaritalStatus As String)
        MaritalStatuses.Add(strMaritalStatus)
    End Sub

    Public Sub addSex(ByVal blnMale As Boolean, ByVal blnFemale As Boolean)
        If blnMale Then
            Sexes.Add("Male")
        ElseIf blnFemale Then
            Sexes.Add("Female")
        Else
            Sexes.Add(String.Empty)
        End If
    End Sub

    Public Sub addDependants(ByVal strTotal As String)
        Dependants.Add(CInt(strTotal))
    End Sub

    Public Sub addHousingStatus(ByVal strHousingStatus As String)
        HousingStatuses.Add(strHousingStatus)
    End Sub

End Class
