''' <summary>
''' Keeps the income, income sources and expenses of every intake submitted while the form is
''' open, one entry per list for each intake, in the order submitted. Amounts are kept as typed.
''' </summary>
Public Class clsFinancialInfoManager

    ''' <summary>
    ''' Gross income per submitted intake, kept as the typed string so nothing is parsed here. Entry
    ''' i of this list and entry i of every other list in this class belong to the same intake, so
    ''' each add method must run once per intake.
    ''' </summary>
    Public ReadOnly GrossMonIn As New List(Of String)
    ''' <summary>
    ''' One flag per intake for each income source. An unchecked source still needs a False
    ''' appended, or the flags that follow shift onto the wrong intake.
    ''' </summary>
    Public ReadOnly SSI As New List(Of Boolean)
    Public ReadOnly SSDI As New List(Of Boolean)
    Public ReadOnly GenPubAssist As New List(Of Boolean)
    Public ReadOnly TANF As New List(Of Boolean)
    Public ReadOnly VetBen As New List(Of Boolean)
    Public ReadOnly FoodStamp As New List(Of Boolean)
    Public ReadOnly Unemp As New List(Of Boolean)
    Public ReadOnly Medi As New List(Of Boolean)
    Public ReadOnly Empl As New List(Of Boolean)
    Public ReadOnly Other As New List(Of Boolean)
    ''' <summary>
    ''' Expense amounts are strings too. List.Add also takes an empty string or Nothing, so a blank
    ''' value still fills its intake's slot.
    ''' </summary>
    Public ReadOnly RentMort As New List(Of String)
    Public ReadOnly Util As New List(Of String)
    Public ReadOnly Food As New List(Of String)
    Public ReadOnly Auto As New List(Of String)
    Public ReadOnly Insur As New List(Of String)
    Public ReadOnly Misc As New List(Of String)

    ''' <summary>
    ''' Appends with no check on length or digits. The tests record "100" and read back "100".
    ''' </summary>
    Public Sub addGrossMonIn(ByVal strAmount As String)
        GrossMonIn.Add(strAmount)
    End Sub

    Public Sub addSSI(ByVal blnReceived As Boolean)
        SSI.Add(blnReceived)
    End Sub

    Public Sub addSSDI(ByVal blnReceived As Boolean)
        SSDI.Add(blnReceived)
    End Sub

    Public Sub addGenPubAssist(ByVal blnReceived As Boolean)
        GenPubAssist.Add(blnReceived)
    End Sub

    Public Sub addTANF(ByVal blnReceived As Boolean)
        TANF.Add(blnReceived)
    End Sub

    Public Sub addVetBen(ByVal blnReceived As Boolean)
        VetBen.Add(blnReceived)
    End Sub

    Public Sub addFoodStamp(ByVal blnReceived As Boolean)
        FoodStamp.Add(blnReceived)
    End Sub

    Public Sub addUnemp(ByVal blnReceived As Boolean)
        Unemp.Add(blnReceived)
    End Sub

    Public Sub addMedi(ByVal blnReceived As Boolean)
        Medi.Add(blnReceived)
    End Sub

    Public Sub addEmpl(ByVal blnReceived As Boolean)
        Empl.Add(blnReceived)
    End Sub

    Public Sub addOther(ByVal blnReceived As Boolean)
        Other.Add(blnReceived)
    End Sub

    Public Sub addRentMort(ByVal strAmount As String)
        RentMort.Add(strAmount)
    End Sub

    Public Sub addUtil(ByVal strAmount As String)
        Util.Add(strAmount)
    End Sub

    Public Sub addFood(ByVal strAmount As String)
        Food.Add(strAmount)
    End Sub

    Public Sub addAuto(ByVal strAmount As String)
        Auto.Add(strAmount)
    End Sub

    Public Sub addInsur(ByVal strAmount As String)
        Insur.Add(strAmount)
    End Sub

    Public Sub addMisc(ByVal strAmount As String)
        Misc.Add(strAmount)
    End Sub

End Class
