Imports OutReachProgram

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What 001_OutReachProgram does, each part through the real main window and the forms it opens.
''' </summary>
Public Class OutReachProgramTests
    Implements IDisposable

    ''' <summary>
    ''' The main form under test. xUnit builds a new instance of this class for each test, so every
    ''' test starts from a fresh form with fresh managers.
    ''' </summary>
    Private ReadOnly frm As FrmOutReachProgram

    ''' <summary>
    ''' Showing the form matters: WinForms reports a child control as not Visible while its parent
    ''' form is hidden, so every Visible assertion depends on this call.
    ''' </summary>
    Public Sub New()
        frm = New FrmOutReachProgram()
        frm.Show()
    End Sub

    ''' <summary>
    ''' Closes every open form, including the service forms a test opened, so ShownForms in the next
    ''' test finds no leftovers.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' Fills every personal field with valid values. Only the last name, the SSN's last box and the
    ''' phone's last box vary, which lets two intakes be told apart in searches and in the managers'
    ''' lists.
    ''' </summary>
    Private Sub FillPersonal(strLastName As String, strSSNLast As String, strPhoneLast As String)
        frm.txtFirstName.Text = "Ann"
        frm.txtMiddle.Text = "B"
        frm.txtLastName.Text = strLastName
        frm.txtSSN1.Text = "123"
        frm.txtSSN2.Text = "45"
        frm.txtSSN3.Text = strSSNLast
        frm.txtAddress.Text = "1 Main St"
        frm.txtCity.Text = "Indianapolis"
        frm.txtState.Text = "IN"
        frm.txtZipCode.Text = "46201"
        frm.txtEmailAddress.Text = "ann@example.org"
        frm.txtPhoneNumberFirstDigits.Text = "317"
        frm.txtPhoneNumberSecondDigits.Text = "555"
        frm.txtPhoneNumberThirdDigits.Text = strPhoneLast
        frm.txtBirthMonth.Text = "04"
        frm.txtBirthDay.Text = "9"
        frm.txtBirthYear.Text = "1970"
        frm.rbtnFemale.Checked = True
        ' Each combo gets a real selection through SelectedIndex rather than typed text, because
        ' the form counts only a selection as chosen.
        For Each cbo As ComboBox In {frm.cboEducation, frm.cboMaritalStatus, frm.cboEthnicity, frm.cboHousingStatus, frm.cboBranchOfService}
            cbo.SelectedIndex = 1
        Next
    End Sub

    ''' <summary>
    ''' The seven money boxes. Income comes first, and the Skip(1) in the financial test depends on
    ''' that order.
    ''' </summary>
    Private Function FinancialBoxes() As TextBox()
        Return {frm.txtIncome, frm.txtUtilities, frm.txtFood, frm.txtResedentialPayment, frm.txtAutomotivePayment, frm.txtInsurancePayment, frm.txtMiscExpenses}
    End Function

    ''' <summary>
    ''' Setting Text directly bypasses the KeyPress digit check, so the value is kept to digits to
    ''' match what a person could type.
    ''' </summary>
    Private Sub FillFinancial()
        For Each txt As TextBox In FinancialBoxes()
            txt.Text = "100"
        Next
    End Sub

    ''' <summary>From Client Search: New Client, both sections filled and passed.</summary>
    Private Sub ReachServices(strLastName As String, strSSNLast As String, strPhoneLast As String)
        ' Starts from the Client Options link so the helper works from any panel, including right
        ' after a submit.
        ClickLink(frm.lblLinkClientOptions)
        frm.btnNewClient.PerformClick()
        FillPersonal(strLastName, strSSNLast, strPhoneLast)
        frm.btnPersonalNext.PerformClick()
        FillFinancial()
        ' Leaves the form on Services Requested with the bar at 30, ready for service boxes to be
        ' checked before Submit.
        frm.btnIncomeNext.PerformClick()
    End Sub

    Private Sub SubmitIntake(strLastName As String, strSSNLast As String, strPhoneLast As String)
        ReachServices(strLastName, strSSNLast, strPhoneLast)
        frm.btnServicesSubmit.PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the form's private manager by field name through reflection. Renaming that field
    ''' breaks these tests at run time rather than at compile time.
    ''' </summary>
    Private Function Contacts() As clsContactInfoManager
        Return CType(FieldOf(frm, "objContactInfoManager"), clsContactInfoManager)
    End Function

    Private Function Personal() As clsPersonalInfoManager
        Return CType(FieldOf(frm, "objPersonalInfoManager"), clsPersonalInfoManager)
    End Function

    <Fact>
    Public Sub Start_OpensOnClientSearchWithAnEmptyBar()
        ' The form comes from the application object's own main-form creation, so this checks what
        ' the program opens on start rather than just a new form.
        Dim frmMain As FrmOutReachProgram = Assert.IsType(Of FrmOutReachProgram)(StartupForm(New OutReachProgram.My.MyApplication()))
        frmMain.Show()

        Assert.True(frmMain.grpClientOptions.Visible)
        Assert.False(frmMain.grpPersonalInfo.Visible Or frmMain.grpIncomeInfo.Visible Or frmMain.grpServicesRequested.Visible)
        Assert.NotNull(frmMain.pbDRAVITECLogo.Image)
        Assert.True(frmMain.txtLastNameSearch.Visible And frmMain.txtLastFourSSNSearch.Visible And frmMain.btnReturningClient.Visible And frmMain.btnNewClient.Visible)
        Assert.True(frmMain.lblLinkClientOptions.Visible And frmMain.lblPersonalInfo.Visible And frmMain.lblIncomeInfo.Visible And frmMain.lblServicesRequested.Visible)
        ' The bar starts at 0 and rises by 10 per stage: 10 for personal, 20 for financial, 30 for
        ' services and 40 once submitted.
        Assert.Equal(0, frmMain.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub NewClient_ShowsPersonalInformationAtTen()
        frm.btnNewClient.PerformClick()

        Assert.True(frm.grpPersonalInfo.Visible)
        Assert.False(frm.grpClientOptions.Visible)
        Assert.Equal(10, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub NewClient_AfterASubmittedIntake_ClearsEveryFieldMarkAndTheBar()
        ' A counter is raised so that the New Client at the end has a non-zero total to clear.
        frm.nmcZeroToFour.UpButton()
        ReachServices("Smith", "6789", "0100")
        frm.chkIncomeSSI.Checked = True
        frm.chkEmploymentAssistance.Checked = True
        frm.chkHouseholdItems.Checked = True
        frm.chkHygieneItems.Checked = True
        frm.chkHousingAssistance.Checked = True
        frm.chkOther.Checked = True
        frm.txtOther.Text = "Bus pass"
        ' Checking each service box opened its form. Single also proves that each form opened
        ' exactly once.
        Dim frmEmployment = ShownForms(Of FrmEmploymentAssistance)().Single()
        Dim frmHousehold = ShownForms(Of FrmHouseholdItems)().Single()
        Dim frmHygiene = ShownForms(Of FrmHygieneItems)().Single()
        Dim frmHousing = ShownForms(Of FrmHousingAssistance)().Single()
        frmEmployment.chkResume.Checked = True
        frmEmployment.rbtnFullTime.Checked = True
        frmHousehold.chkDishes.Checked = True
        frmHousehold.nmcPotsAndPans.Value = 3
        frmHygiene.chkFemale.Checked = True
        frmHygiene.nmcGirls.Value = 2
        frmHousing.chkHomeless.Checked = True
        ' The service form references are kept past Submit so their controls can be checked for
        ' clearing after New Client.
        frm.btnServicesSubmit.PerformClick()
        ' Going back into the filled financial section and failing its check leaves txtIncome red.
        ' The later White assertion then shows that New Client resets colours too.
        ClickLink(frm.lblIncomeInfo)
        frm.txtIncome.Clear()
        frm.btnIncomeNext.PerformClick()
        Assert.Equal(Color.Red, frm.txtIncome.BackColor)
        ' New Client after a submitted intake must clear text, checks, counters, colours and the
        ' service forms, and rewind the bar to 10.
        ClickLink(frm.lblLinkClientOptions)
        frm.btnNewClient.PerformClick()

        Assert.All({frm.txtFirstName, frm.txtLastName, frm.txtSSN3, frm.txtIncome, frm.txtOther}, Sub(txt) Assert.Equal("", txt.Text))
        Assert.False(frm.rbtnFemale.Checked Or frm.chkIncomeSSI.Checked Or frm.chkEmploymentAssistance.Checked Or frm.chkOther.Checked)
        Assert.Equal("0", frm.lblTotalDependents.Text)
        Assert.Equal(Color.White, frm.txtIncome.BackColor)
        Assert.Equal(10, frm.prgOutReachProgram.Value)
        Assert.False(frmEmployment.chkResume.Checked Or frmEmployment.rbtnFullTime.Checked Or frmHousehold.chkDishes.Checked Or
                     frmHygiene.chkFemale.Checked Or frmHousing.chkHomeless.Checked)
        ' Both counters were set above zero, so a sum of 0 means each one was reset.
        Assert.Equal(0D, frmHousehold.nmcPotsAndPans.Value + frmHygiene.nmcGirls.Value)
        ' The housing form's first text box returns to its starting text, not to empty.
        Assert.Equal("Hendricks and Morgan Counties:", frmHousing.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PersonalNext_MarksEachEmptyFieldRed_ThenMovesOnOnce()
        frm.btnNewClient.PerformClick()
        ' Next with everything blank keeps the panel open and flags what is missing.
        frm.btnPersonalNext.PerformClick()

        Assert.True(frm.grpPersonalInfo.Visible)
        Assert.All({frm.txtFirstName, frm.txtSSN2, frm.txtEmailAddress, frm.txtPhoneNumberThirdDigits, frm.txtBirthYear}, Sub(txt) Assert.Equal(Color.Red, txt.BackColor))
        ' Sex and the combos are flagged by colouring their labels, not the controls themselves.
        Assert.All({frm.lblSex, frm.lblEducation, frm.lblMaritalStatus, frm.lblEthnicity, frm.lblHousingStatus, frm.lblBranchOfService}, Sub(lbl) Assert.Equal(Color.Red, lbl.BackColor))

        FillPersonal("Smith", "6789", "0100")
        frm.btnPersonalNext.PerformClick()
        ' Back, then Next again: the bar must still read 20, so passing a stage twice steps it
        ' only once.
        frm.btnIncomeBack.PerformClick()
        frm.btnPersonalNext.PerformClick()

        ' Passing the check resets the colours: White for boxes and Transparent for labels.
        Assert.Equal(Color.White, frm.txtFirstName.BackColor)
        Assert.Equal(Color.Transparent, frm.lblSex.BackColor)
        Assert.True(frm.grpIncomeInfo.Visible)
        Assert.Equal(20, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub PersonalNext_TextTypedIntoAListWithoutChoosingIsNotChosen()
        frm.btnNewClient.PerformClick()
        FillPersonal("Smith", "6789", "0100")
        ' Clearing the selection and then setting Text leaves text in the combo with no item
        ' chosen. The form still treats Education as unanswered.
        frm.cboEducation.SelectedIndex = -1
        frm.cboEducation.Text = "Trade School"
        frm.btnPersonalNext.PerformClick()

        Assert.Equal(Color.Red, frm.lblEducation.BackColor)
        Assert.True(frm.grpPersonalInfo.Visible)
    End Sub

    <Fact>
    Public Sub FinancialNext_MarksTheSevenBoxes_ThenShowsServicesAndSubmit()
        frm.btnNewClient.PerformClick()
        FillPersonal("Smith", "6789", "0100")
        frm.btnPersonalNext.PerformClick()
        frm.txtIncome.Text = "900"
        ' Only income is filled, so the other six boxes turn red and income stays White.
        frm.btnIncomeNext.PerformClick()

        Assert.True(frm.grpIncomeInfo.Visible)
        Assert.Equal(Color.White, frm.txtIncome.BackColor)
        ' Skip(1) leaves out txtIncome, the first entry of FinancialBoxes.
        Assert.All(FinancialBoxes().Skip(1), Sub(txt) Assert.Equal(Color.Red, txt.BackColor))

        FillFinancial()
        frm.btnIncomeNext.PerformClick()

        Assert.True(frm.grpServicesRequested.Visible)
        ' Submit becomes visible together with the services panel.
        Assert.True(frm.btnServicesSubmit.Visible)
        Assert.Equal(30, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub Navigation_LinksOpenOnlyCompleteSections_AndBackButtonsReturn()
        ' With nothing filled, the Income link stays on Client Search. A section's link opens only
        ' when the sections before it pass.
        ClickLink(frm.lblIncomeInfo)
        Assert.True(frm.grpClientOptions.Visible)
        ' The Personal link needs no earlier section and sets the bar to 10, as New Client does.
        ClickLink(frm.lblPersonalInfo)
        Assert.True(frm.grpPersonalInfo.Visible)
        Assert.Equal(10, frm.prgOutReachProgram.Value)

        FillPersonal("Smith", "6789", "0100")
        ' The financial boxes are still empty, so the Services link is refused and the panel does
        ' not change.
        ClickLink(frm.lblServicesRequested)
        Assert.True(frm.grpPersonalInfo.Visible)
        ClickLink(frm.lblIncomeInfo)
        Assert.True(frm.grpIncomeInfo.Visible)
        Assert.Equal(20, frm.prgOutReachProgram.Value)

        FillFinancial()
        ' Once both sections pass, the Services link also shows Submit and sets the bar to 30.
        ClickLink(frm.lblServicesRequested)
        Assert.True(frm.grpServicesRequested.Visible And frm.btnServicesSubmit.Visible)
        Assert.Equal(30, frm.prgOutReachProgram.Value)

        ' Each Back button steps one panel toward Client Search.
        frm.btnServicesBack.PerformClick()
        Assert.True(frm.grpIncomeInfo.Visible)
        frm.btnIncomeBack.PerformClick()
        Assert.True(frm.grpPersonalInfo.Visible)
        frm.btnPersonalBack.PerformClick()
        Assert.True(frm.grpClientOptions.Visible)
        ' Services, then Client Options: the bar stays at 30, so returning to Client Search does
        ' not lower it.
        ClickLink(frm.lblServicesRequested)
        ClickLink(frm.lblLinkClientOptions)
        Assert.True(frm.grpClientOptions.Visible)
        Assert.False(frm.grpServicesRequested.Visible)
        Assert.Equal(30, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub Dependants_TotalFollowsTheCountersUpAndDown()
        frm.nmcZeroToFour.UpButton()
        frm.nmcZeroToFour.UpButton()
        For Each nmc As NumericUpDown In {frm.nmcFiveToEighteen, frm.nmcEighteenToTwentyFive, frm.nmcTwentyFiveToSixtyFive, frm.nmcSixtyFiveToEighty, frm.nmcEightyPlus}
            nmc.UpButton()
        Next
        ' 2 + 1 + 1 + 1 + 1 + 1 = 7.
        Assert.Equal("7", frm.lblTotalDependents.Text)

        ' Down on 0–4 (2 to 1) and on 80+ (1 to 0): 7 − 2 = 5.
        frm.nmcZeroToFour.DownButton()
        frm.nmcEightyPlus.DownButton()
        Assert.Equal("5", frm.lblTotalDependents.Text)

        ' Setting Value directly from 1 to 4 adds 3, giving 5 + 3 = 8, so the total follows values
        ' set in code, not just the arrow buttons.
        frm.nmcFiveToEighteen.Value = 4
        Assert.Equal("8", frm.lblTotalDependents.Text)
        ' 0–4 goes from 1 to 0: 8 − 1 = 7.
        frm.nmcZeroToFour.Value = 0
        Assert.Equal("7", frm.lblTotalDependents.Text)
    End Sub

    <Fact>
    Public Sub DigitsOnly_NumberBoxesRefuseOtherKeys()
        Dim boxes As TextBox() = {frm.txtZipCode, frm.txtSSN2, frm.txtBirthMonth, frm.txtBirthDay, frm.txtBirthYear,
            frm.txtPhoneNumberFirstDigits, frm.txtPhoneNumberSecondDigits, frm.txtPhoneNumberThirdDigits, frm.txtLastFourSSNSearch}
        ' The financial boxes refuse letters too. KeyRefused reads Handled after the box's
        ' KeyPress handling has run.
        For Each txt As TextBox In boxes.Concat(FinancialBoxes())
            Assert.True(KeyRefused(txt, "a"c), txt.Name)
            Assert.False(KeyRefused(txt, "7"c), txt.Name)
        Next
        ' A name box takes letters, so the digit rule applies per box and is not form-wide.
        Assert.False(KeyRefused(frm.txtFirstName, "a"c))
    End Sub

    <Fact>
    Public Sub DigitsOnly_IncomeRefusesAPointButTakesBackspace()
        ' A point is refused, so amounts are whole numbers only. Backspace passes, so typed digits
        ' can still be erased.
        Assert.True(KeyRefused(frm.txtIncome, "."c))
        Assert.False(KeyRefused(frm.txtIncome, ChrW(Keys.Back)))
    End Sub

    <Fact>
    Public Sub Submit_RecordsEachIntakeInTheFourManagers()
        ' The counters are raised before ReachServices. On a form with no intake submitted yet,
        ' New Client keeps them, and the 3 recorded below depends on that.
        For intChild As Integer = 1 To 3
            frm.nmcFiveToEighteen.UpButton()
        Next
        ReachServices("Smith", "6789", "0100")
        frm.chkIncomeVeteransBenefits.Checked = True
        frm.chkFood.Checked = True
        frm.chkHousingAssistance.Checked = True
        frm.chkOther.Checked = True
        frm.txtOther.Text = "Bus pass"
        frm.btnServicesSubmit.PerformClick()
        ' The second intake goes through New Client again after a submit, which clears the first
        ' intake's checks and counters.
        SubmitIntake("Jones", "4321", "0199")

        Assert.Equal({"Smith", "Jones"}, Contacts().LastNames)
        ' The three phone parts are joined with dashes.
        Assert.Equal({"317-555-0100", "317-555-0199"}, Contacts().Telephones)
        Assert.Equal({"IN", "IN"}, Contacts().States)
        Assert.Equal({"ann@example.org", "ann@example.org"}, Contacts().Emails)
        ' The three SSN boxes are joined with no separator.
        Assert.Equal({"123456789", "123454321"}, Personal().SSNs)
        ' Birth parts are joined with slashes exactly as typed, so a one-digit day is not padded.
        Assert.Equal({"04/9/1970", "04/9/1970"}, Personal().Births)
        Assert.Equal({"Female", "Female"}, Personal().Sexes)
        ' 3 comes from the counters raised first. The second intake records 0 because New Client
        ' after a submit reset the counters.
        Assert.Equal({3, 0}, Personal().Dependants)
        Dim objFinancial = CType(FieldOf(frm, "objFinancialInfoManager"), clsFinancialInfoManager)
        Assert.Equal({"100", "100"}, objFinancial.GrossMonIn)
        ' True, then False: a box checked only for the first intake is stored as False for the
        ' second, which keeps both lists the same length.
        Assert.Equal({True, False}, objFinancial.VetBen)
        Dim objServices = CType(FieldOf(frm, "objServicesManager"), clsServicesManager)
        Assert.Equal({True, False}, objServices.ServiceFood)
        Assert.Equal({True, False}, objServices.ServiceHousing)
        ' The unchecked Other box still records an empty string.
        Assert.Equal({"Bus pass", ""}, objServices.ServiceOther)
        ' Submit sets the bar to 40.
        Assert.Equal(40, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub Submit_WithAFieldEmptied_RecordsNothing()
        ReachServices("Smith", "6789", "0100")
        ' City is cleared after the personal section has passed. Submit checks again, records
        ' nothing in any manager and leaves the bar at 30.
        frm.txtCity.Clear()
        frm.btnServicesSubmit.PerformClick()

        Assert.Empty(Contacts().LastNames)
        Assert.Empty(Personal().SSNs)
        Assert.Equal(30, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub Services_EachBoxOpensItsForm_UncheckingOpensNone()
        ' The service boxes work on the main form before any section is filled.
        frm.chkHousingAssistance.Checked = True
        frm.chkEmploymentAssistance.Checked = True
        frm.chkHouseholdItems.Checked = True
        frm.chkHygieneItems.Checked = True
        frm.chkClothing.Checked = True
        Assert.Single(ShownForms(Of FrmHousingAssistance)())
        Assert.Single(ShownForms(Of FrmEmploymentAssistance)())
        Assert.Single(ShownForms(Of FrmHouseholdItems)())
        Assert.Single(ShownForms(Of FrmHygieneItems)())
        Assert.Single(ShownForms(Of FrmClothingItems)())

        ' Closes every form but the main one, so the count at the end shows whether unchecking
        ' opened anything.
        For Each frmService As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot frm).ToList()
            frmService.Close()
        Next
        For Each chk As CheckBox In {frm.chkHousingAssistance, frm.chkEmploymentAssistance, frm.chkHouseholdItems, frm.chkHygieneItems, frm.chkClothing}
            chk.Checked = False
        Next
        ' Only the main form is left, so unchecking a box opens no form.
        Assert.Equal(1, Application.OpenForms.Count)
    End Sub

    ''' <summary>
    ''' Months 04 to 09 open on summer. 03 and 10 are the edges on the winter side.
    ''' </summary>
    <Theory>
    <InlineData("03", False)>
    <InlineData("04", True)>
    <InlineData("09", True)>
    <InlineData("10", False)>
    Public Sub Clothing_OpensOnTheSeasonOfTheMonth(strMonth As String, blnSummer As Boolean)
        ' Replaces the private month string the form reads, so the season no longer depends on
        ' today's date. The values are two-digit strings, as in the cases above.
        SetField(frm, "monthCurrent", strMonth)
        frm.chkClothing.Checked = True
        Dim frmClothing = ShownForms(Of FrmClothingItems)().Single()

        Assert.Equal(blnSummer, frmClothing.grpSummerItems.Visible)
        Assert.Equal(Not blnSummer, frmClothing.grpWinterItems.Visible)
        ' Child index 0 is the front of the z-order, so the visible season group must also be on
        ' top.
        Assert.Equal(0, frmClothing.Controls.GetChildIndex(If(blnSummer, frmClothing.grpSummerItems, frmClothing.grpWinterItems)))
    End Sub

    <Fact>
    Public Sub Clothing_OpensOnTheCurrentMonthsSeason()
        frm.chkClothing.Checked = True
        ' The same rule computed from the clock, which checks that the form reads the real month.
        Dim blnSummer As Boolean = Date.Now.Month >= 4 And Date.Now.Month <= 9
        Assert.Equal(blnSummer, ShownForms(Of FrmClothingItems)().Single().grpSummerItems.Visible)
    End Sub

    <Fact>
    Public Sub Other_ShowsAndHidesItsBox()
        ' The services panel must be showing, since the Other text box cannot report Visible
        ' otherwise.
        ReachServices("Smith", "6789", "0100")
        frm.chkOther.Checked = True
        Assert.True(frm.txtOther.Visible)
        frm.chkOther.Checked = False
        Assert.False(frm.txtOther.Visible)
    End Sub

    <Fact>
    Public Sub ClothingItems_SwitchesSeasons_AndItsButtonsClose()
        ' January, so the form opens on winter and its winter combos can be read.
        SetField(frm, "monthCurrent", "01")
        frm.chkClothing.Checked = True
        Dim frmClothing = ShownForms(Of FrmClothingItems)().Single()
        ' Checks the exact items and order of two winter lists.
        Assert.Equal({"Brown", "Black"}, frmClothing.cboBelt.Items.Cast(Of String)().ToArray())
        Assert.Equal({"Tall Socks", "Short Socks"}, frmClothing.cboSocks.Items.Cast(Of String)().ToArray())
        ' The season buttons swap which group is visible.
        frmClothing.btnSummerItems.PerformClick()
        Assert.True(frmClothing.grpSummerItems.Visible)
        Assert.False(frmClothing.grpWinterItems.Visible)
        frmClothing.btnWinterItems.PerformClick()
        Assert.True(frmClothing.grpWinterItems.Visible)
        Assert.False(frmClothing.grpSummerItems.Visible)

        ' For each button, unchecking and then checking Clothing opens a fresh form, and the
        ' button must close it.
        For Each btn As Func(Of FrmClothingItems, Button) In {Function(f As FrmClothingItems) f.btnWinterItemsBack, Function(f As FrmClothingItems) f.btnWinterItemsSubmit}
            frm.chkClothing.Checked = False
            frm.chkClothing.Checked = True
            btn(ShownForms(Of FrmClothingItems)().Single()).PerformClick()
            Assert.Empty(ShownForms(Of FrmClothingItems)())
        Next
        ' July, so reopened forms start on summer, where the summer buttons are.
        SetField(frm, "monthCurrent", "07")
        For Each btn As Func(Of FrmClothingItems, Button) In {Function(f As FrmClothingItems) f.btnSummerItemsBack, Function(f As FrmClothingItems) f.btnSummerItemsSubmit}
            frm.chkClothing.Checked = False
            frm.chkClothing.Checked = True
            btn(ShownForms(Of FrmClothingItems)().Single()).PerformClick()
            Assert.Empty(ShownForms(Of FrmClothingItems)())
        Next
    End Sub

    <Fact>
    Public Sub HousingAssistance_AllThreeYesShowsTheCaseManagers_BackReturns()
        frm.chkHousingAssistance.Checked = True
        Dim frmHousing = ShownForms(Of FrmHousingAssistance)().Single()
        ' Checking the first housing question shows the SSVF group.
        frmHousing.chkPermanentHousingAssistance.Checked = True
        Assert.True(frmHousing.grpSSVFAssistance.Visible)
        frmHousing.chkHealthCare.Checked = True
        frmHousing.chkHomeless.Checked = True
        frmHousing.chkAbleToMaintainHome.Checked = True
        ' All three answers are checked, so Submit swaps the SSVF group and the Submit button for
        ' the case managers and Close.
        frmHousing.btnHousingSubmit.PerformClick()

        Assert.True(frmHousing.grpCaseManager.Visible And frmHousing.btnHousingClose.Visible)
        Assert.False(frmHousing.grpSSVFAssistance.Visible Or frmHousing.btnHousingSubmit.Visible)

        ' Back restores the question view. Submit again followed by Close then closes the form.
        frmHousing.btnHousingBack.PerformClick()
        Assert.True(frmHousing.grpSSVFAssistance.Visible And frmHousing.btnHousingSubmit.Visible)
        Assert.False(frmHousing.grpCaseManager.Visible)
        frmHousing.btnHousingSubmit.PerformClick()
        frmHousing.btnHousingClose.PerformClick()
        Assert.Empty(ShownForms(Of FrmHousingAssistance)())
    End Sub

    <Fact>
    Public Sub HousingAssistance_ANoAnswerSubmitCloses_AndBackCloses()
        frm.chkHousingAssistance.Checked = True
        Dim frmHousing = ShownForms(Of FrmHousingAssistance)().Single()
        ' Homeless is left unchecked, so Submit closes the form instead of showing the case
        ' managers.
        frmHousing.chkPermanentHousingAssistance.Checked = True
        frmHousing.chkHealthCare.Checked = True
        frmHousing.btnHousingSubmit.PerformClick()
        Assert.Empty(ShownForms(Of FrmHousingAssistance)())

        ' Unchecking and then checking reopens the form, so Back is tested on a fresh one.
        frm.chkHousingAssistance.Checked = False
        frm.chkHousingAssistance.Checked = True
        ShownForms(Of FrmHousingAssistance)().Single().btnHousingBack.PerformClick()
        Assert.Empty(ShownForms(Of FrmHousingAssistance)())
    End Sub

    <Fact>
    Public Sub EmploymentAssistance_BackAndSubmitClose()
        ' Each round reopens the form and then checks that the button closes it.
        For Each btn As Func(Of FrmEmploymentAssistance, Button) In {Function(f As FrmEmploymentAssistance) f.btnEmploymentAssistanceBack, Function(f As FrmEmploymentAssistance) f.btnEmploymentAssistanceSubmit}
            frm.chkEmploymentAssistance.Checked = False
            frm.chkEmploymentAssistance.Checked = True
            btn(ShownForms(Of FrmEmploymentAssistance)().Single()).PerformClick()
            Assert.Empty(ShownForms(Of FrmEmploymentAssistance)())
        Next
    End Sub

    <Fact>
    Public Sub Search_FindsTheFirstOfTwoClients()
        ' Two intakes, so the search must pick the matching one and not simply the latest.
        SubmitIntake("Smith", "6789", "0100")
        SubmitIntake("Jones", "4321", "0199")
        ClickLink(frm.lblLinkClientOptions)
        ' An upper-case name against the stored mixed case: the search ignores case.
        frm.txtLastNameSearch.Text = "SMITH"
        frm.txtLastFourSSNSearch.Text = "6789"

        ' MessageBox blocks until it is closed, so MessageShownBy's timer reads and closes it
        ' while the click waits.
        Dim strMessage As String = MessageShownBy(AddressOf frm.btnReturningClient.PerformClick)

        ' The message gives the full name, with the middle initial followed by a period, and the
        ' dashed phone of the first intake.
        Assert.Contains("Ann B. Smith", strMessage)
        Assert.Contains("317-555-0100", strMessage)
    End Sub

    <Fact>
    Public Sub Search_AWrongLastFourOrAnEmptyBoxFindsNoClient()
        SubmitIntake("Smith", "6789", "0100")
        ClickLink(frm.lblLinkClientOptions)
        frm.txtLastNameSearch.Text = "Smith"
        frm.txtLastFourSSNSearch.Text = "6788"
        ' One digit off in the last four finds nothing.
        Assert.Contains("No client", MessageShownBy(AddressOf frm.btnReturningClient.PerformClick))

        ' An empty last-four box finds nothing either.
        frm.txtLastFourSSNSearch.Clear()
        Assert.Contains("No client", MessageShownBy(AddressOf frm.btnReturningClient.PerformClick))
    End Sub

End Class
