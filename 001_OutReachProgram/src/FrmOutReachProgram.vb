' Defines the fields and disposal logic of a Windows Forms intake form that collects a person's
' details, contact numbers, income sources, expenses and requested services, and shows progress on
' a progress bar. The controls are declared WithEvents, so handlers on the form can be bound to
' them with Handles clauses. Alongside the controls, the form keeps per-instance counters of
' dependents by age group, a snapshot of the current date and month, and one manager object for
' each kind of information. Those managers and counters are created once per form instance and
' shared by all of its members.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Check boxes for income sources; each one is independent, so any number, including none, can
    ''' be ticked at once.
    ''' </summary>
    Friend WithEvents chkIncomeMedicare As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeUnemployment As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeVeteransBenefits As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeFoodStamps As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeTANF As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomePublicAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeSSDI As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeSSI As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Expense and income amounts are typed in as free text, so any code that does arithmetic with
    ''' them must convert the text to a number first and handle empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtMiscExpenses As System.Windows.Forms.TextBox
    Friend WithEvents txtIncome As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtInsurancePayment As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtAutomotivePayment As System.Windows.Forms.TextBox
    Friend WithEvents txtResedentialPayment As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtFood As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnIncomeBack As System.Windows.Forms.Button
    Friend WithEvents btnIncomeNext As System.Windows.Forms.Button
    Friend WithEvents lblServicesRequested As System.Windows.Forms.LinkLabel
    Friend WithEvents grpServicesRequested As System.Windows.Forms.GroupBox
    Friend WithEvents chkEmploymentAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmallAppliances As System.Windows.Forms.CheckBox
    Friend WithEvents chkFurniture As System.Windows.Forms.CheckBox
    Friend WithEvents chkHouseholdItems As System.Windows.Forms.CheckBox
    Friend WithEvents chkHygieneItems As System.Windows.Forms.CheckBox
    Friend WithEvents chkFood As System.Windows.Forms.CheckBox
    Friend WithEvents chkClothing As System.Windows.Forms.CheckBox
    Friend WithEvents btnServicesBack As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Progress bar for the form's steps; intProgressCheck below is the integer counter kept
    ''' alongside it.
    ''' </summary>
    Friend WithEvents prgOutReachProgram As System.Windows.Forms.ProgressBar
    Friend WithEvents txtBirthYear As System.Windows.Forms.TextBox
    Friend WithEvents txtBirthDay As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalDependents As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' The phone number is spread over separate text boxes, so the full number exists only when the
    ''' parts are joined together.
    ''' </summary>
    Friend WithEvents txtPhoneNumberThirdDigits As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNumberSecondDigits As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents chkSupportiveHousing As System.Windows.Forms.CheckBox
    Friend WithEvents chkREST As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents btnServicesSubmit As System.Windows.Forms.Button
    Friend WithEvents txtLastNameSearch As System.Windows.Forms.TextBox
    Friend WithEvents pbDRAVITECLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The social security number is likewise split across three text boxes, txtSSN1 to txtSSN3,
    ''' which have to be read and combined in that order.
    ''' </summary>
    Friend WithEvents txtSSN3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSSN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtSSN2 As System.Windows.Forms.TextBox
    Friend WithEvents chkOther As System.Windows.Forms.CheckBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUtilities As System.Windows.Forms.TextBox

#Region "Variables"

    'Create an object for each class developed
    Dim intProgressCheck As Integer = 0
    ''' <summary>
    ''' Dependent counters begin at zero for each new form instance and are not reset anywhere in
    ''' this class.
    ''' </summary>
    Dim intTotalDependants As Integer = 0
    Dim intZeroToFour As Integer = 0
    Dim intFiveToEighteen As Integer = 0
    Dim intEighteenToTwentyFive As Integer = 0
    Dim intTwentyFiveToSixtyFive As Integer = 0
    Dim intSixtyFiveToEighty As Integer = 0
    Dim intEightyPlus As Integer = 0
    ''' <summary>
    ''' Date.Now is read once, when the form instance is built, so a form left open past midnight or
    ''' past the end of a month keeps the old date.
    ''' </summary>
    Private dateCurrent As Date = Date.Now
    ''' <summary>
    ''' Field initializers run in the order they are declared, so dateCurrent must stay above this
    ''' line. If the two were swapped, dateCurrent would still be Date.MinValue here and this would
    ''' always give "01". The "MM" format pads to two digits, so March gives "03".
    ''' </summary>
    Private monthCurrent As String = dateCurrent.ToString("MM")

    ''' <summary>
    ''' These managers are created by field initializers, which in Visual Basic run before the rest
    ''' of the constructor body, so they already exist when InitializeComponent runs. Each form
    ''' instance gets its own set.
    ''' </summary>
    Private objPersonalInfoManager As New clsPersonalInfoManager
    Private objContactInfoManager As New clsContactInfoManager

    'Create an instance of the Financial Information class to permit access to the object
    Private objFinancialInfoManager As New clsFinancialInfoManager

    Private objServicesManager As New clsServicesManager

#End Region

    ''' <summary>
    ''' Controls are created and laid out only inside InitializeComponent, so the control fields
    ''' stay Nothing until that call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' When disposing is False, the call comes from finalization, and other managed objects
            ' must not be touched. components stays Nothing when nothing was added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
