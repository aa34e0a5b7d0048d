''' <summary>
''' Keeps the services requested in every intake submitted while the form is open, one entry per
''' list for each intake, in the order submitted.
''' </summary>
Public Class clsServicesManager

    ''' <summary>
    ''' One flag per submitted intake for each service box, in submit order, so index i across all
    ''' eight lists describes one intake.
    ''' </summary>
    Public ReadOnly ServiceClothing As New List(Of Boolean)
    Public ReadOnly ServiceFood As New List(Of Boolean)
    Public ReadOnly ServiceHygene As New List(Of Boolean)
    Public ReadOnly ServiceHousing As New List(Of Boolean)
    Public ReadOnly ServiceFurniture As New List(Of Boolean)
    Public ReadOnly ServiceSmallAppliances As New List(Of Boolean)
    Public ReadOnly ServiceEmployment As New List(Of Boolean)
    ''' <summary>
    ''' Free text rather than a flag. The tests expect an empty string for an intake whose Other box
    ''' was left unchecked, so that intake still gets its slot.
    ''' </summary>
    Public ReadOnly ServiceOther As New List(Of String)

    Public Sub addServiceClothing(ByVal blnRequested As Boolean)
        ServiceClothing.Add(blnRequested)
    End Sub

    Public Sub addServiceFood(ByVal blnRequested As Boolean)
        ServiceFood.Add(blnRequested)
    End Sub

    Public Sub addServiceHygene(ByVal blnRequested As Boolean)
        ServiceHygene.Add(blnRequested)
    End Sub

    Public Sub addServiceHousing(ByVal blnRequested As Boolean)
        ServiceHousing.Add(blnRequested)
    End Sub

    Public Sub addServiceFurniture(ByVal blnRequested As Boolean)
        ServiceFurniture.Add(blnRequested)
    End Sub

    Public Sub addServiceSmallAppliances(ByVal blnRequested As Boolean)
        ServiceSmallAppliances.Add(blnRequested)
    End Sub

    Public Sub addServiceEmployment(ByVal blnRequested As Boolean)
        ServiceEmployment.Add(blnRequested)
    End Sub

    ''' <summary>
    ''' Appends the text as given, with no trimming or empty check. Calling it more than once for an
    ''' intake puts it out of line with the flags.
    ''' </summary>
    Public Sub addServiceOther(ByVal strOther As String)
        ServiceOther.Add(strOther)
    End Sub

End Class
