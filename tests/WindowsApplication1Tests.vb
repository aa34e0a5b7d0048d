Imports WindowsApplication1

''' <summary>
''' What 002_WindowsApplication1 does, each part through the real main window and the Service
''' Assistance form it opens.
''' </summary>
Public Class WindowsApplication1Tests
    Implements IDisposable

    ''' <summary>
    ''' The second program's main form, created and shown for each test so that Visible reads true
    ''' for the panel on screen.
    ''' </summary>
    Private ReadOnly frm As FrmOutReachProgram

    Public Sub New()
        frm = New FrmOutReachProgram()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub Start_OpensOnClientOptionsWithAnEmptyBar()
        ' Built through the application's own start, as the program launches it.
        Dim frmMain As FrmOutReachProgram = Assert.IsType(Of FrmOutReachProgram)(StartupForm(New WindowsApplication1.My.MyApplication()))
        frmMain.Show()

        Assert.True(frmMain.grpClientOptions.Visible)
        Assert.False(frmMain.grpPersonalInfo.Visible Or frmMain.grpIncomeInfo.Visible Or frmMain.grpServicesRequested.Visible)
        Assert.True(frmMain.lblLinkClientOptions.Visible And frmMain.lblPersonalInfo.Visible And frmMain.lblIncomeInfo.Visible And frmMain.lblServicesRequested.Visible)
        Assert.Equal(0, frmMain.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub Panels_SwitchAndTheBarStepsOncePerStageInOrder()
        ' The Income link opens its panel with nothing filled, and the bar stays at 0 because New
        ' Client has not been pressed.
        ClickLink(frm.lblIncomeInfo)
        Assert.True(frm.grpIncomeInfo.Visible)
        Assert.Equal(0, frm.prgOutReachProgram.Value)
        ClickLink(frm.lblLinkClientOptions)
        Assert.True(frm.grpClientOptions.Visible)

        frm.btnNewClient.PerformClick()
        Assert.True(frm.grpPersonalInfo.Visible)
        Assert.Equal(10, frm.prgOutReachProgram.Value)
        ' Personal Next moves on with every field empty, so nothing here is required to pass.
        frm.btnPersonalNext.PerformClick()
        Assert.True(frm.grpIncomeInfo.Visible)
        Assert.Equal(20, frm.prgOutReachProgram.Value)
        frm.btnIncomeBack.PerformClick()
        Assert.True(frm.grpPersonalInfo.Visible)
        ' Passing Personal a second time leaves the bar at 20, because each stage steps it once.
        frm.btnPersonalNext.PerformClick()
        Assert.Equal(20, frm.prgOutReachProgram.Value)
        frm.btnIncomeNext.PerformClick()
        Assert.True(frm.grpServicesRequested.Visible)
        Assert.Equal(30, frm.prgOutReachProgram.Value)
        frm.btnServicesBack.PerformClick()
        Assert.True(frm.grpIncomeInfo.Visible)
        ' Services link, then Personal link: the bar stays at 30, and Back to Client Options does
        ' not lower it.
        ClickLink(frm.lblServicesRequested)
        ClickLink(frm.lblPersonalInfo)
        Assert.True(frm.grpPersonalInfo.Visible)
        frm.btnPersonalBack.PerformClick()
        Assert.True(frm.grpClientOptions.Visible)
        Assert.Equal(30, frm.prgOutReachProgram.Value)
    End Sub

    <Fact>
    Public Sub NewClient_AfterAStartedIntake_ClearsTheFieldsAndRewindsTheBar()
        frm.btnNewClient.PerformClick()
        frm.txtFirstName.Text = "Ann"
        ' This program has a single SSN box instead of three.
        frm.txtSSN.Text = "123456789"
        frm.rbtnMale.Checked = True
        frm.nmcZeroToFour.UpButton()
        frm.btnPersonalNext.PerformClick()
        frm.txtIncome.Text = "900"
        frm.chkIncomeSSI.Checked = True
        frm.btnIncomeNext.PerformClick()
        frm.chkFood.Checked = True

        ClickLink(frm.lblLinkClientOptions)
        ' New Client after a started but unsubmitted intake clears every kind of input and rewinds
        ' the bar to 10.
        frm.btnNewClient.PerformClick()

        Assert.Equal("", frm.txtFirstName.Text & frm.txtSSN.Text & frm.txtIncome.Text)
        Assert.False(frm.rbtnMale.Checked Or frm.chkIncomeSSI.Checked Or frm.chkFood.Checked)
        Assert.Equal(0D, frm.nmcZeroToFour.Value)
        Assert.Equal(10, frm.prgOutReachProgram.Value)
        ' One step up reads 1, so the total restarts from the cleared counters instead of keeping
        ' the old 1.
        frm.nmcZeroToFour.UpButton()
        Assert.Equal("1", frm.lblTotalDependents.Text)
    End Sub

    <Fact>
    Public Sub Dependants_TotalFollowsTheCounters()
        frm.nmcZeroToFour.UpButton()
        frm.nmcZeroToFour.UpButton()
        For Each nmc As NumericUpDown In {frm.nmcFiveToEighteen, frm.nmcEighteenToTwentyFive, frm.nmcTwentyFiveToSixtyFive, frm.nmcSixtyFiveToEighty, frm.nmcEightyPlus}
            nmc.UpButton()
        Next
        Assert.Equal("7", frm.lblTotalDependents.Text)
        ' 2 + 5 = 7, then 7 − 1 = 6. Setting 5–18 from 1 to 4 adds 3, giving 9.
        frm.nmcZeroToFour.DownButton()
        Assert.Equal("6", frm.lblTotalDependents.Text)
        frm.nmcFiveToEighteen.Value = 4
        Assert.Equal("9", frm.lblTotalDependents.Text)
    End Sub

    <Fact>
    Public Sub DigitsOnly_NumberBoxesRefuseOtherKeys()
        Dim boxes As TextBox() = {frm.txtZipCode, frm.txtSSN, frm.txtBirthMonth, frm.txtBirthDay, frm.txtBirthYear,
            frm.txtPhoneNumberFirstDigits, frm.txtPhoneNumberSecondDigits, frm.txtPhoneNumberThirdDigits, frm.txtLastFourSSNSearch,
            frm.txtIncome, frm.txtUtilities, frm.txtFood, frm.txtResedentialPayment, frm.txtAutomotivePayment, frm.txtInsurancePayment, frm.txtMiscExpenses}
        For Each txt As TextBox In boxes
            Assert.True(KeyRefused(txt, "a"c), txt.Name)
            Assert.False(KeyRefused(txt, "7"c), txt.Name)
        Next
        ' Backspace passes, so digits typed into the SSN box can be erased.
        Assert.False(KeyRefused(frm.txtSSN, ChrW(Keys.Back)))
    End Sub

    <Fact>
    Public Sub Submit_OpensServiceAssistanceOnlyForClothingEmploymentOrHousing()
        ' Services is reached by its link directly. Submit with only Food checked opens no
        ' assistance form.
        ClickLink(frm.lblServicesRequested)
        frm.chkFood.Checked = True
        frm.btnServicesSubmit.PerformClick()
        Assert.Empty(ShownForms(Of FrmServiceAssistance)())

        ' Each of the three boxes on its own opens one assistance form on Submit. The box is
        ' unchecked before the next round.
        For Each chk As CheckBox In {frm.chkClothing, frm.chkEmploymentAssistance, frm.chkHousingAssistance}
            chk.Checked = True
            frm.btnServicesSubmit.PerformClick()
            Assert.Single(ShownForms(Of FrmServiceAssistance)())
            ShownForms(Of FrmServiceAssistance)().Single().Close()
            chk.Checked = False
        Next
    End Sub

    <Fact>
    Public Sub ServiceAssistance_AllThreeYesShowsTheCaseManagers_BackHidesHousing()
        ClickLink(frm.lblServicesRequested)
        frm.chkHousingAssistance.Checked = True
        frm.btnServicesSubmit.PerformClick()
        Dim frmService = ShownForms(Of FrmServiceAssistance)().Single()
        frmService.chkPermanentHousingAssistance.Checked = True
        Assert.True(frmService.grpSSVFAssistance.Visible)
        ' The SSVF group follows the check box both ways.
        frmService.chkPermanentHousingAssistance.Checked = False
        Assert.False(frmService.grpSSVFAssistance.Visible)
        frmService.chkPermanentHousingAssistance.Checked = True
        ' The assistance form also holds six clothing lists. Items are joined with commas and
        ' lists with bars, in the order of the boxes given.
        Assert.Equal("Long Johns|Skull Cap|Waterproof,Cloth|Infinity,Normal|Heavy,Light|Tall Socks,Short Socks",
            String.Join("|", {frmService.ComboBox8, frmService.ComboBox7, frmService.ComboBox12, frmService.ComboBox14, frmService.ComboBox13, frmService.ComboBox18}.
                Select(Function(cbo) String.Join(",", cbo.Items.Cast(Of String)()))))
        frmService.chkHealthCare.Checked = True
        frmService.chkHomeless.Checked = True
        ' With two of three answers, Submit does not show the case managers.
        frmService.btnHousingSubmit.PerformClick()
        Assert.False(frmService.grpCaseManager.Visible)

        ' The third answer makes Submit show the case managers and hide SSVF.
        frmService.chkAbleToMaintainHome.Checked = True
        frmService.btnHousingSubmit.PerformClick()
        Assert.True(frmService.grpCaseManager.Visible)
        Assert.False(frmService.grpSSVFAssistance.Visible)

        ' Back here hides the whole housing group rather than returning to the questions.
        frmService.btnHousingBack.PerformClick()
        Assert.False(frmService.grpHousingAssistance.Visible)
    End Sub

End Class
