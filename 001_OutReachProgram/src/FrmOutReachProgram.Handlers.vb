' Runs a step-by-step client intake in which a client-options panel, personal info, income info
' and services requested are shown one group box at a time by switching their Visible flags.
' Moving forward is allowed only when every required text box has text, every required combo box
' has a selection and one sex button is checked. The Next buttons colour the missing entries red,
' and the link labels run the same test without colouring anything. The shared counter
' intProgressCheck records how far the current intake has got and guards each progress-bar step,
' so revisiting a panel does not step it twice. A valid submit appends every field to the four
' manager objects, and the returning-client search reads them back by index.
Partial Public Class FrmOutReachProgram
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns every input on this form to empty, unchecked or zero, and does the same on the
    ''' housing, employment, household and hygiene forms. Those forms are reached through their
    ''' default instances, which are the same instances the service check boxes show. Background
    ''' colours and progress are left as they are, because whiteAllInfo and ResetProgress handle
    ''' those.
    ''' </summary>
    Public Function ClearAll()

        txtAddress.Clear()
        txtBirthDay.Clear()
        txtBirthMonth.Clear()
        txtBirthYear.Clear()
        txtCity.Clear()
        txtEmailAddress.Clear()
        txtFirstName.Clear()
        txtLastName.Clear()
        txtMiddle.Clear()
        txtPhoneNumberFirstDigits.Clear()
        txtPhoneNumberSecondDigits.Clear()
        txtPhoneNumberThirdDigits.Clear()
        txtSSN1.Clear()
        txtSSN2.Clear()
        txtSSN3.Clear()
        txtState.Clear()
        txtZipCode.Clear()

        ' Both buttons go false so that neither is selected, and the completeness tests treat that
        ' as a missing sex entry.
        rbtnMale.Checked = False
        rbtnFemale.Checked = False

        cboBranchOfService.ResetText()
        cboEducation.ResetText()
        cboEthnicity.ResetText()
        cboHousingStatus.ResetText()
        cboMaritalStatus.ResetText()

        ' Setting a counter to zero raises its ValueChanged handler, which subtracts that band's
        ' stored count from intTotalDependants. For example, bands holding 2 and 3 take a total of
        ' 5 down to 3 and then to 0.
        nmcZeroToFour.Value = 0
        nmcFiveToEighteen.Value = 0
        nmcEighteenToTwentyFive.Value = 0
        nmcTwentyFiveToSixtyFive.Value = 0
        nmcSixtyFiveToEighty.Value = 0
        nmcEightyPlus.Value = 0
        ' The label is also set directly, so it reads 0 even when no counter changed and no
        ' handler ran.
        lblTotalDependents.Text = "0"

        txtIncome.Clear()
        txtUtilities.Clear()
        txtFood.Clear()
        txtResedentialPayment.Clear()
        txtAutomotivePayment.Clear()
        txtInsurancePayment.Clear()
        txtMiscExpenses.Clear()

        chkIncomeEmployment.Checked = False
        chkIncomeFoodStamps.Checked = False
        chkIncomeMedicare.Checked = False
        chkIncomeOther.Checked = False
        chkIncomePublicAssistance.Checked = False
        chkIncomeSSDI.Checked = False
        chkIncomeSSI.Checked = False
        chkIncomeTANF.Checked = False
        chkIncomeUnemployment.Checked = False
        chkIncomeVeteransBenefits.Checked = False

        ' Unchecking chkOther also hides txtOther through its handler, and the clear below then
        ' empties it.
        chkClothing.Checked = False
        chkEmploymentAssistance.Checked = False
        chkFood.Checked = False
        chkFurniture.Checked = False
        chkHouseholdItems.Checked = False
        chkHousingAssistance.Checked = False
        chkHygieneItems.Checked = False
        chkSmallAppliances.Checked = False
        chkOther.Checked = False
        txtOther.Clear()

        ' The detail forms keep their check states between intakes unless they are cleared here,
        ' because the same default instances are shown again for the next client.
        FrmHousingAssistance.chkAbleToMaintainHome.Checked = False
        FrmHousingAssistance.chkHealthCare.Checked = False
        FrmHousingAssistance.chkHomeless.Checked = False
        FrmHousingAssistance.chkPermanentHousingAssistance.Checked = False
        FrmHousingAssistance.chkTransitional.Checked = False


        FrmEmploymentAssistance.chkComputerTraining.Checked = False
        FrmEmploymentAssistance.chkCounceling.Checked = False
        FrmEmploymentAssistance.chkInterviewTraining.Checked = False
        FrmEmploymentAssistance.chkJobLeads.Checked = False
        FrmEmploymentAssistance.chkOccupationalSkillsAssessment.Checked = False
        FrmEmploymentAssistance.chkResume.Checked = False
        FrmEmploymentAssistance.rbtnCriminalHistoryNo.Checked = False
        FrmEmploymentAssistance.rbtnCriminalHistoryYes.Checked = False
        FrmEmploymentAssistance.rbtnFullTime.Checked = False
        FrmEmploymentAssistance.rbtnPartTime.Checked = False
        FrmEmploymentAssistance.rbtnResumeNo.Checked = False
        FrmEmploymentAssistance.rbtnResumeYes.Checked = False

        FrmHouseholdItems.chkCanOpener.Checked = False
        FrmHouseholdItems.chkDishes.Checked = False
        FrmHouseholdItems.chkSilverware.Checked = False
        FrmHouseholdItems.chkToaster.Checked = False
        FrmHouseholdItems.nmcPotsAndPans.Value = 0

        FrmHygieneItems.chkMale.Checked = False
        FrmHygieneItems.chkFemale.Checked = False
        FrmHygieneItems.nmcBoys.Value = 0
        FrmHygieneItems.nmcGirls.Value = 0

    End Function
    ''' <summary>
    ''' Undoes the red marking left by checkTextStatus, checkBoxStatus and the sex check, turning
    ''' text boxes white and labels transparent. Clearing text does not change its colour, so
    ''' btnNewClient calls this after ClearAll.
    ''' </summary>
    Public Function whiteAllInfo()
        txtFirstName.BackColor = Color.White
        txtLastName.BackColor = Color.White
        txtMiddle.BackColor = Color.White
        txtSSN1.BackColor = Color.White
        txtSSN2.BackColor = Color.White
        txtSSN3.BackColor = Color.White
        txtAddress.BackColor = Color.White
        txtCity.BackColor = Color.White
        txtState.BackColor = Color.White
        txtZipCode.BackColor = Color.White
        txtEmailAddress.BackColor = Color.White
        txtPhoneNumberFirstDigits.BackColor = Color.White
        txtPhoneNumberSecondDigits.BackColor = Color.White
        txtPhoneNumberThirdDigits.BackColor = Color.White
        txtBirthDay.BackColor = Color.White
        txtBirthMonth.BackColor = Color.White
        txtBirthYear.BackColor = Color.White
        ' Required choices are marked on their labels rather than on the combo boxes or radio
        ' buttons, so it is the labels that get restored here.
        lblSex.BackColor = Color.Transparent
        lblEducation.BackColor = Color.Transparent
        lblMaritalStatus.BackColor = Color.Transparent
        lblEthnicity.BackColor = Color.Transparent
        lblHousingStatus.BackColor = Color.Transparent
        lblBranchOfService.BackColor = Color.Transparent

        txtIncome.BackColor = Color.White
        txtUtilities.BackColor = Color.White
        txtFood.BackColor = Color.White
        txtResedentialPayment.BackColor = Color.White
        txtAutomotivePayment.BackColor = Color.White
        txtInsurancePayment.BackColor = Color.White
        txtMiscExpenses.BackColor = Color.White
    End Function

    ''' <summary>
    ''' Puts the intake back at step zero. The counter and the bar are reset together so that later
    ''' guards such as intProgressCheck = 0 fire again and the bar matches the count.
    ''' </summary>
    Public Function ResetProgress()
        intProgressCheck = 0
        prgOutReachProgram.Value = 0
    End Function

    ''' <summary>
    ''' Colours one text box white when it holds text and red when it is empty, and leaves the
    ''' navigation decision to the caller. The parameter has no declared type, so member access is
    ''' late bound and works on any control that has TextLength and BackColor.
    ''' </summary>
    Public Function checkTextStatus(ByVal textChecked)
        If textChecked.TextLength > 0 Then
            textChecked.backColor = Color.White
        Else
            textChecked.BackColor = Color.Red
        End If
    End Function

    ''' <summary>
    ''' Marks the label paired with a combo box red when SelectedIndex is -1, which means nothing is
    ''' chosen, and transparent otherwise. Only the selected index is tested, not the Text property.
    ''' </summary>
    Public Function checkBoxStatus(ByVal boxChecked, ByVal lblChecked)
        If boxChecked.SelectedIndex = -1 Then
            lblChecked.BackColor = Color.Red
        Else
            lblChecked.BackColor = Color.Transparent
        End If

    End Function

    ''' <summary>
    ''' Starts an intake. If an earlier intake moved the counter, everything is first cleared,
    ''' recoloured and reset to zero. The second test then sees 0 and takes the first step, so this
    ''' ends with the counter at 1. For example, after a submit at 4 the counter goes 4 to 0 to 1.
    ''' </summary>
    Private Sub btnNewClient_Click(sender As Object, e As EventArgs) Handles btnNewClient.Click
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True
        If intProgressCheck > 0 Then
            Call ClearAll()
            Call whiteAllInfo()
            Call ResetProgress()
        End If
        ' This is a separate If rather than an Else, so the reset case above also falls through to
        ' take the first step.
        If intProgressCheck = 0 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    ''' <summary>
    ''' Looks through the intakes submitted in this window for the last name (case ignored) and an
    ''' SSN ending in the digits searched for. The four managers add one entry each per submit, so
    ''' the same index reads one intake in all of them.
    ''' </summary>
    Private Sub btnReturningClient_Click(sender As Object, e As EventArgs) Handles btnReturningClient.Click
        For intClient As Integer = 0 To objContactInfoManager.LastNames.Count - 1
            ' VB's And does not short-circuit, so all three tests run on each pass, including
            ' EndsWith when the names differ. An empty search box fails the first test every time,
            ' which leads to the not-found message.
            If txtLastFourSSNSearch.TextLength > 0 And
                String.Equals(objContactInfoManager.LastNames(intClient), txtLastNameSearch.Text, StringComparison.OrdinalIgnoreCase) And
                objPersonalInfoManager.SSNs(intClient).EndsWith(txtLastFourSSNSearch.Text) Then
                MessageBox.Show("Client found: " & objContactInfoManager.FirstNames(intClient) & " " &
                                objContactInfoManager.MiddleNames(intClient) & ". " & objContactInfoManager.LastNames(intClient) &
                                ", telephone " & objContactInfoManager.Telephones(intClient), "Search for Client")
                ' Leaving here reports only the lowest matching index and skips the not-found
                ' message below.
                Exit Sub
            End If
        Next
        MessageBox.Show("No client was found.", "Search for Client")
    End Sub

    ''' <summary>
    ''' Returns to the options panel from any step by hiding every other group. The counter and bar
    ''' are left alone, so coming back later does not take the steps again.
    ''' </summary>
    Private Sub lblLinkClientOptions_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblLinkClientOptions.LinkClicked
        grpClientOptions.Visible = True
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False
    End Sub

    ''' <summary>
    ''' This button sits on the personal group, so only that group needs hiding.
    ''' </summary>
    Private Sub btnPersonalBack_Click(sender As Object, e As EventArgs) Handles btnPersonalBack.Click
        grpClientOptions.Visible = True
        grpPersonalInfo.Visible = False
    End Sub

    ''' <summary>
    ''' Opening personal info by the link counts as the first step, just as btnNewClient does, but
    ''' only while the counter is still 0. Unlike btnNewClient, no fields are cleared here.
    ''' </summary>
    Private Sub lblPersonalInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblPersonalInfo.LinkClicked
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False
        If intProgressCheck = 0 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    ''' <summary>
    ''' Going back changes panels only, and the counter keeps the steps already taken.
    ''' </summary>
    Private Sub btnIncomeBack_Click(sender As Object, e As EventArgs) Handles btnIncomeBack.Click
        grpIncomeInfo.Visible = False
        grpPersonalInfo.Visible = True
    End Sub

    ''' <summary>
    ''' Applies the same completeness test as btnPersonalNext but colours nothing. An incomplete
    ''' form therefore makes this click do nothing visible.
    ''' </summary>
    Private Sub lblIncomeInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblIncomeInfo.LinkClicked
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtMiddle.TextLength > 0 And
            txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 And txtAddress.TextLength > 0 And
            txtCity.TextLength > 0 And txtState.TextLength > 0 And txtZipCode.TextLength > 0 And txtEmailAddress.TextLength > 0 And
            txtPhoneNumberThirdDigits.TextLength > 0 And txtPhoneNumberSecondDigits.TextLength > 0 And txtPhoneNumberFirstDigits.TextLength > 0 And
            txtBirthDay.TextLength > 0 And txtBirthMonth.TextLength > 0 And txtBirthYear.TextLength > 0 And (rbtnFemale.Checked Or rbtnMale.Checked) And
            Not cboEthnicity.SelectedIndex = -1 And Not cboMaritalStatus.SelectedIndex = -1 And
            Not cboEducation.SelectedIndex = -1 And Not cboHousingStatus.SelectedIndex = -1 And
            Not cboBranchOfService.SelectedIndex = -1 Then

            grpClientOptions.Visible = False
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = True
            grpServicesRequested.Visible = False
            ' The guard on 1 takes this step only the first time income info is reached after
            ' personal info. At 0, or at 2 and above, the bar does not move.
            If intProgressCheck = 1 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Colours every required field first so that all gaps show at once, then repeats the checks as
    ''' one condition to decide whether to move on. Both lists must name the same fields, or a field
    ''' would be marked red without being required, or required without ever being marked.
    ''' </summary>
    Private Sub btnPersonalNext_Click(sender As Object, e As EventArgs) Handles btnPersonalNext.Click
        checkTextStatus(txtFirstName)
        checkTextStatus(txtLastName)
        checkTextStatus(txtMiddle)
        checkTextStatus(txtSSN1)
        checkTextStatus(txtSSN2)
        checkTextStatus(txtSSN3)
        checkTextStatus(txtAddress)
        checkTextStatus(txtCity)
        checkTextStatus(txtState)
        checkTextStatus(txtZipCode)
        checkTextStatus(txtEmailAddress)
        checkTextStatus(txtPhoneNumberFirstDigits)
        checkTextStatus(txtPhoneNumberSecondDigits)
        checkTextStatus(txtPhoneNumberThirdDigits)
        checkTextStatus(txtBirthMonth)
        checkTextStatus(txtBirthDay)
        checkTextStatus(txtBirthYear)
        checkBoxStatus(cboEducation, lblEducation)
        checkBoxStatus(cboMaritalStatus, lblMaritalStatus)
        checkBoxStatus(cboEthnicity, lblEthnicity)
        checkBoxStatus(cboHousingStatus, lblHousingStatus)
        checkBoxStatus(cboBranchOfService, lblBranchOfService)
        ' Sex has no single control to test, so the label turns red unless one of the two buttons
        ' is checked.
        If rbtnMale.Checked Or rbtnFemale.Checked Then
            lblSex.BackColor = Color.Transparent
        Else
            lblSex.BackColor = Color.Red
        End If
        ' This is the same field list as the colouring above, combined into one condition for
        ' navigation.
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtMiddle.TextLength > 0 And
            txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 And txtAddress.TextLength > 0 And
            txtCity.TextLength > 0 And txtState.TextLength > 0 And txtZipCode.TextLength > 0 And txtEmailAddress.TextLength > 0 And
            txtPhoneNumberThirdDigits.TextLength > 0 And txtPhoneNumberSecondDigits.TextLength > 0 And txtPhoneNumberFirstDigits.TextLength > 0 And
            txtBirthDay.TextLength > 0 And txtBirthMonth.TextLength > 0 And txtBirthYear.TextLength > 0 And (rbtnFemale.Checked Or rbtnMale.Checked) And
            Not cboEthnicity.SelectedIndex = -1 And Not cboMaritalStatus.SelectedIndex = -1 And
            Not cboEducation.SelectedIndex = -1 And Not cboHousingStatus.SelectedIndex = -1 And
            Not cboBranchOfService.SelectedIndex = -1 Then
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = True
            If intProgressCheck = 1 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' This link can skip past both the personal and income panels, so it needs both sets of tests
    ''' together.
    ''' </summary>
    Private Sub lblServicesRequested_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblServicesRequested.LinkClicked
        If txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtMiddle.TextLength > 0 And
            txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 And txtAddress.TextLength > 0 And
            txtCity.TextLength > 0 And txtState.TextLength > 0 And txtZipCode.TextLength > 0 And txtEmailAddress.TextLength > 0 And
            txtPhoneNumberThirdDigits.TextLength > 0 And txtPhoneNumberSecondDigits.TextLength > 0 And txtPhoneNumberFirstDigits.TextLength > 0 And
            txtBirthDay.TextLength > 0 And txtBirthMonth.TextLength > 0 And txtBirthYear.TextLength > 0 And (rbtnFemale.Checked Or rbtnMale.Checked) And
            Not cboEthnicity.SelectedIndex = -1 And Not cboMaritalStatus.SelectedIndex = -1 And
            Not cboEducation.SelectedIndex = -1 And Not cboHousingStatus.SelectedIndex = -1 And
            Not cboBranchOfService.SelectedIndex = -1 And
            txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And
            txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 Then
            grpClientOptions.Visible = False
            grpPersonalInfo.Visible = False
            grpIncomeInfo.Visible = False
            grpServicesRequested.Visible = True
            ' The submit button is made visible on each route into services, both here and in
            ' btnIncomeNext.
            btnServicesSubmit.Visible = True
            ' The guard on 2 makes this the third step. Arriving with the counter at 3 or more
            ' adds nothing.
            If intProgressCheck = 2 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as btnPersonalNext for the seven money boxes. The personal fields
    ''' are not rechecked here.
    ''' </summary>
    Private Sub btnIncomeNext_Click(sender As Object, e As EventArgs) Handles btnIncomeNext.Click
        checkTextStatus(txtIncome)
        checkTextStatus(txtUtilities)
        checkTextStatus(txtFood)
        checkTextStatus(txtResedentialPayment)
        checkTextStatus(txtAutomotivePayment)
        checkTextStatus(txtInsurancePayment)
        checkTextStatus(txtMiscExpenses)

        If txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And
            txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 Then
            grpIncomeInfo.Visible = False
            grpServicesRequested.Visible = True
            btnServicesSubmit.Visible = True
            ' The counter is shared with lblServicesRequested, so whichever route reaches services
            ' first takes the step and the other one skips it.
            If intProgressCheck = 2 Then
                prgOutReachProgram.PerformStep()
                intProgressCheck += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' This only swaps panels, and the services choices stay as they were when the user returns.
    ''' </summary>
    Private Sub btnServicesBack_Click(sender As Object, e As EventArgs) Handles btnServicesBack.Click
        grpIncomeInfo.Visible = True
        grpServicesRequested.Visible = False
    End Sub

    ''' <summary>
    ''' Retests every personal and income field before saving, since links and back buttons can
    ''' bring the user here in many orders. The service choices are optional, so unchecked boxes are
    ''' stored as False and txtOther may be empty.
    ''' </summary>
    Private Sub btnServicesSubmit_Click(sender As Object, e As EventArgs) Handles btnServicesSubmit.Click
        If txtIncome.TextLength > 0 And txtUtilities.TextLength > 0 And txtFood.TextLength > 0 And txtResedentialPayment.TextLength > 0 And
            txtAutomotivePayment.TextLength > 0 And txtInsurancePayment.TextLength > 0 And txtMiscExpenses.TextLength > 0 And
            txtFirstName.TextLength > 0 And txtLastName.TextLength > 0 And txtMiddle.TextLength > 0 And
            txtSSN1.TextLength > 0 And txtSSN2.TextLength > 0 And txtSSN3.TextLength > 0 And txtAddress.TextLength > 0 And
            txtCity.TextLength > 0 And txtState.TextLength > 0 And txtZipCode.TextLength > 0 And txtEmailAddress.TextLength > 0 And
            txtPhoneNumberThirdDigits.TextLength > 0 And txtPhoneNumberSecondDigits.TextLength > 0 And txtPhoneNumberFirstDigits.TextLength > 0 And
            txtBirthDay.TextLength > 0 And txtBirthMonth.TextLength > 0 And txtBirthYear.TextLength > 0 And (rbtnFemale.Checked Or rbtnMale.Checked) And
            Not cboEthnicity.SelectedIndex = -1 And Not cboMaritalStatus.SelectedIndex = -1 And
            Not cboEducation.SelectedIndex = -1 And Not cboHousingStatus.SelectedIndex = -1 And
            Not cboBranchOfService.SelectedIndex = -1 Then
            ' Every add call below appends one entry. None may be skipped or made conditional, or
            ' the managers' lists would drift apart and one index would pair fields from different
            ' clients.
            objPersonalInfoManager.addServiceBranch(cboBranchOfService.Text)
            objPersonalInfoManager.addEducation(cboEducation.Text)
            ' The SSN is passed as its three separate parts, and the returning-client search later
            ' tests the ending of the stored value.
            objPersonalInfoManager.addSSN(txtSSN1.Text, txtSSN2.Text, txtSSN3.Text)
            objPersonalInfoManager.addBirth(txtBirthMonth.Text, txtBirthDay.Text, txtBirthYear.Text)
            objPersonalInfoManager.addEthnicity(cboEthnicity.Text)
            objPersonalInfoManager.addMaritalStatus(cboMaritalStatus.Text)
            ' Both radio states are passed, and the test above ensures that at least one of them
            ' is true.
            objPersonalInfoManager.addSex(rbtnMale.Checked, rbtnFemale.Checked)
            ' The dependant count comes from the label text, which the ValueChanged handlers keep
            ' equal to the sum of the six band counters.
            objPersonalInfoManager.addDependants(lblTotalDependents.Text)
            objPersonalInfoManager.addHousingStatus(cboHousingStatus.Text)

            objContactInfoManager.addLastName(txtLastName.Text)
            objContactInfoManager.addFirstName(txtFirstName.Text)
            objContactInfoManager.addMiddleName(txtMiddle.Text)
            objContactInfoManager.addStreet(txtAddress.Text)
            objContactInfoManager.addCity(txtCity.Text)
            objContactInfoManager.addState(txtState.Text)
            objContactInfoManager.addZipCode(txtZipCode.Text)
            ' The phone number is passed as its three parts, in the same order the boxes appear.
            objContactInfoManager.addTelephone(txtPhoneNumberFirstDigits.Text, txtPhoneNumberSecondDigits.Text, txtPhoneNumberThirdDigits.Text)
            objContactInfoManager.addEmail(txtEmailAddress.Text)

            ' Each service is stored as its check state, and the free-text request is stored as
            ' typed.
            objServicesManager.addServiceClothing(chkClothing.Checked)
            objServicesManager.addServiceFood(chkFood.Checked)
            objServicesManager.addServiceHygene(chkHygieneItems.Checked)
            objServicesManager.addServiceHousing(chkHousingAssistance.Checked)
            objServicesManager.addServiceFurniture(chkFurniture.Checked)
            objServicesManager.addServiceSmallAppliances(chkSmallAppliances.Checked)
            objServicesManager.addServiceEmployment(chkEmploymentAssistance.Checked)
            objServicesManager.addServiceOther(txtOther.Text)


            ' Amounts go in as the typed text, which the digit-only key filter limits to whole
            ' numbers.
            objFinancialInfoManager.addGrossMonIn(txtIncome.Text)
            objFinancialInfoManager.addSSI(chkIncomeSSI.Checked)
            objFinancialInfoManager.addSSDI(chkIncomeSSDI.Checked)
            objFinancialInfoManager.addGenPubAssist(chkIncomePublicAssistance.Checked)
            objFinancialInfoManager.addTANF(chkIncomeTANF.Checked)
            objFinancialInfoManager.addVetBen(chkIncomeVeteransBenefits.Checked)
            objFinancialInfoManager.addFoodStamp(chkIncomeFoodStamps.Checked)
            objFinancialInfoManager.addUnemp(chkIncomeUnemployment.Checked)
            objFinancialInfoManager.addMedi(chkIncomeMedicare.Checked)
            objFinancialInfoManager.addEmpl(chkIncomeEmployment.Checked)
            objFinancialInfoManager.addOther(chkIncomeOther.Checked)
            objFinancialInfoManager.addRentMort(txtResedentialPayment.Text)
            objFinancialInfoManager.addUtil(txtUtilities.Text)
            objFinancialInfoManager.addFood(txtFood.Text)
            objFinancialInfoManager.addAuto(txtAutomotivePayment.Text)
            objFinancialInfoManager.addInsur(txtInsurancePayment.Text)
            objFinancialInfoManager.addMisc(txtMiscExpenses.Text)
            ' This step has no counter guard, so every valid submit advances the bar and the
            ' counter again.
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    ''' <summary>
    ''' Each ValueChanged moves the total by the difference between the new Value and intZeroToFour,
    ''' then stores the new Value. For example, going from 2 to 5 adds 3 to the total. The band
    ''' counter and intTotalDependants must stay in step for the label to match the controls.
    ''' </summary>
    Private Sub nmcZeroToFour_ValueChanged(sender As Object, e As EventArgs) Handles nmcZeroToFour.ValueChanged
        intTotalDependants += nmcZeroToFour.Value - intZeroToFour
        lblTotalDependents.Text = intTotalDependants.ToString
        ' The band value is stored only after the total has been updated, because the update
        ' subtracts the old band value.
        intZeroToFour = nmcZeroToFour.Value
    End Sub

    ''' <summary>
    ''' Uses the same running-difference update as nmcZeroToFour, so lowering this band from 3 to 1
    ''' adds -2 to the total.
    ''' </summary>
    Private Sub nmcFiveToEighteen_ValueChanged(sender As Object, e As EventArgs) Handles nmcFiveToEighteen.ValueChanged
        intTotalDependants += nmcFiveToEighteen.Value - intFiveToEighteen
        lblTotalDependents.Text = intTotalDependants.ToString
        intFiveToEighteen = nmcFiveToEighteen.Value
    End Sub

    Private Sub nmcEighteenToTwentyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcEighteenToTwentyFive.ValueChanged
        intTotalDependants += nmcEighteenToTwentyFive.Value - intEighteenToTwentyFive
        lblTotalDependents.Text = intTotalDependants.ToString
        intEighteenToTwentyFive = nmcEighteenToTwentyFive.Value
    End Sub

    ''' <summary>
    ''' The band counter is written last here too, so the next change measures its difference from
    ''' this value.
    ''' </summary>
    Private Sub nmcTwentyFiveToSixtyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcTwentyFiveToSixtyFive.ValueChanged
        intTotalDependants += nmcTwentyFiveToSixtyFive.Value - intTwentyFiveToSixtyFive
        lblTotalDependents.Text = intTotalDependants.ToString
        intTwentyFiveToSixtyFive = nmcTwentyFiveToSixtyFive.Value
    End Sub

    Private Sub nmcSixtyFiveToEighty_ValueChanged(sender As Object, e As EventArgs) Handles nmcSixtyFiveToEighty.ValueChanged
        intTotalDependants += nmcSixtyFiveToEighty.Value - intSixtyFiveToEighty
        lblTotalDependents.Text = intTotalDependants.ToString
        intSixtyFiveToEighty = nmcSixtyFiveToEighty.Value
    End Sub

    ''' <summary>
    ''' Adding or removing a band handler breaks the match between the label and the sum of the
    ''' counters, since each band corrects the total only for itself.
    ''' </summary>
    Private Sub nmcEightyPlus_ValueChanged(sender As Object, e As EventArgs) Handles nmcEightyPlus.ValueChanged
        intTotalDependants += nmcEightyPlus.Value - intEightyPlus
        lblTotalDependents.Text = intTotalDependants.ToString
        intEightyPlus = nmcEightyPlus.Value
    End Sub
    Private Sub txtZipCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtZipCode.KeyPress
        ' Drops any key that is neither a digit nor a control character. Control characters such
        ' as backspace still pass, so the box can be edited, and setting Handled keeps the
        ' rejected character out of the text box.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as the zip code box.
    ''' </summary>
    Private Sub txtSSN2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSSN2.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The three birth-date boxes each use the same digit filter.
    ''' </summary>
    Private Sub txtBirthMonth_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthMonth.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBirthDay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthDay.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtBirthYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthYear.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The three phone boxes each use the same digit filter.
    ''' </summary>
    Private Sub txtPhoneNumberFirstDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberFirstDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPhoneNumberSecondDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberSecondDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPhoneNumberThirdDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberThirdDigits.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The search digits are filtered too, so they are compared against the stored SSN endings as
    ''' digits only.
    ''' </summary>
    Private Sub txtLastFourSSNSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLastFourSSNSearch.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler covers all seven money boxes. With only digits allowed, a decimal point or minus
    ''' sign cannot be typed.
    ''' </summary>
    Private Sub txtIncome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIncome.KeyPress, txtUtilities.KeyPress,
        txtFood.KeyPress, txtResedentialPayment.KeyPress, txtAutomotivePayment.KeyPress, txtInsurancePayment.KeyPress, txtMiscExpenses.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clothing opens on the season of monthCurrent: winter from October to March, summer from
    ''' April to September. Both lists share one spot, so the other is hidden and this one raised.
    ''' </summary>
    Private Sub chkClothing_CheckedChanged(sender As Object, e As EventArgs) Handles chkClothing.CheckedChanged
        ' Only a check opens the clothing form, and unchecking leaves it as it is.
        If chkClothing.Checked Then
            ' monthCurrent must convert to a month number. For example, 9 gives summer and 10
            ' gives winter, and 3 gives winter while 4 gives summer.
            Dim blnSummer As Boolean = CInt(monthCurrent) >= 4 And CInt(monthCurrent) <= 9
            FrmClothingItems.grpWinterItems.Visible = Not blnSummer
            FrmClothingItems.grpSummerItems.Visible = blnSummer
            If blnSummer Then
                FrmClothingItems.grpSummerItems.BringToFront()
            Else
                FrmClothingItems.grpWinterItems.BringToFront()
            End If
            FrmClothingItems.Show()
        End If
    End Sub

    ''' <summary>
    ''' Checking a service opens its form. Unchecking, ClearAll's included, opens nothing.
    ''' </summary>
    Private Sub chkHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkHousingAssistance.CheckedChanged
        If chkHousingAssistance.Checked Then
            FrmHousingAssistance.Show()
        End If
    End Sub

    Private Sub chkEmploymentAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkEmploymentAssistance.CheckedChanged
        If chkEmploymentAssistance.Checked Then
            FrmEmploymentAssistance.Show()
        End If
    End Sub

    Private Sub chkHouseholdItems_CheckedChanged(sender As Object, e As EventArgs) Handles chkHouseholdItems.CheckedChanged
        If chkHouseholdItems.Checked Then
            FrmHouseholdItems.Show()
        End If
    End Sub

    Private Sub chkHygieneItems_CheckedChanged(sender As Object, e As EventArgs) Handles chkHygieneItems.CheckedChanged
        If chkHygieneItems.Checked Then
            FrmHygieneItems.Show()
        End If
    End Sub

    Private Sub chkOther_CheckedChanged(sender As Object, e As EventArgs) Handles chkOther.CheckedChanged
        ' The free-text box is shown only while Other is checked. Hiding it does not clear its
        ' text, which ClearAll does separately.
        txtOther.Visible = chkOther.Checked
    End Sub
End Class
