Public Class FrmOutReachProgram
    ''' <summary>
    ''' Counts the stages reached: 0 at start, 1 after Personal Information, 2 after Income
    ''' Information and 3 after Services Requested. Each stage adds one PerformStep, so the bar's
    ''' Value stays in step with this counter.
    ''' </summary>
    Dim intProgressCheck As Integer = 0
    ''' <summary>
    ''' Running total shown in lblTotalDependents. Each band's ValueChanged handler moves it by that
    ''' band's change.
    ''' </summary>
    Dim intTotalDependants As Integer = 0
    ''' <summary>
    ''' The last value each dependant NumericUpDown had. A handler moves the total by the difference
    ''' between the new Value and this.
    ''' </summary>
    Dim intZeroToFour As Integer = 0
    Dim intFiveToEighteen As Integer = 0
    Dim intEighteenToTwentyFive As Integer = 0
    Dim intTwentyFiveToSixtyFive As Integer = 0
    Dim intSixtyFiveToEighty As Integer = 0
    Dim intEightyPlus As Integer = 0

    ''' <summary>
    ''' Puts every input on all four panels back to empty or unchecked, and zeroes the dependant
    ''' tallies. It returns nothing, and callers ignore the result.
    ''' </summary>
    Function ClearAll()
        'This Function serves to clear out all of the text boxes on the form 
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
        txtSSN.Clear()
        txtState.Clear()
        txtZipCode.Clear()
        rbtnMale.Checked = False
        rbtnFemale.Checked = False
        cboBranchOfService.ResetText()
        cboEducation.ResetText()
        cboEthnicity.ResetText()
        cboHousingStatus.ResetText()
        cboMaritalStatus.ResetText()
        ' Setting a Value to 0 fires that control's ValueChanged when it was not already 0. That
        ' handler takes the band off the total, so the tallies end at zero.
        nmcZeroToFour.Value = 0
        nmcFiveToEighteen.Value = 0
        nmcEighteenToTwentyFive.Value = 0
        nmcTwentyFiveToSixtyFive.Value = 0
        nmcSixtyFiveToEighty.Value = 0
        nmcEightyPlus.Value = 0
        'Dependant section
        lblTotalDependents.Text = String.Empty
        'Income section
        txtIncome.Clear()
        txtUtilities.Clear()
        txtFood.Clear()
        txtResedentialPayment.Clear()
        txtAutomotivePayment.Clear()
        txtInsurancePayment.Clear()
        txtMiscExpenses.Clear()
        'Check boxes in income section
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
        'Services Requested Check Boxes
        chkClothing.Checked = False
        chkEmploymentAssistance.Checked = False
        chkFood.Checked = False
        chkFurniture.Checked = False
        chkHouseholdItems.Checked = False
        chkHousingAssistance.Checked = False
        chkHygieneItems.Checked = False
        chkSmallAppliances.Checked = False
    End Function
    ''' <summary>
    ''' Empties the progress bar and the stage counter together so the two stay matched.
    ''' </summary>
    Function ResetProgress()
        ' This function is to Reset the progress Bar IN THE EVENT that the user re-inputs the data after having started
        intProgressCheck = 0
        prgOutReachProgram.Value = 0
    End Function

    Private Sub btnNewClient_Click(sender As Object, e As EventArgs) Handles btnNewClient.Click
        'This provides the "Personal Information" form
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True
        'Need to ensure that the user has not already entered data at an earlier time and wishes to start over
        If intProgressCheck > 0 Then
            ClearAll()
            ResetProgress()
        End If
        ' After the reset above, the counter is always 0 here, so starting a new client always
        ' lands on the first step.
        If intProgressCheck = 0 Then
            ' The designer leaves Step at the ProgressBar default of 10 against a Maximum of 40.
            ' Each stage adds 10.
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub lblLinkClientOptions_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblLinkClientOptions.LinkClicked
        'This provides the "Client Options" form
        grpClientOptions.Visible = True
        ' Any of the other three panels may be showing when a link is used, so all of them are
        ' hidden.
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False
    End Sub

    Private Sub btnPersonalBack_Click(sender As Object, e As EventArgs) Handles btnPersonalBack.Click
        'This button will take the user back to the "Client Options"
        grpClientOptions.Visible = True
        ' The Back buttons only swap two panels, because the panel holding the button is the only
        ' one visible.
        grpPersonalInfo.Visible = False
    End Sub

    Private Sub lblPersonalInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblPersonalInfo.LinkClicked
        'This will provide the user with the "Personal Information" form. (It is the same as the button I'm just giving mutliple ways to get to the forms.
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = True
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = False
        ' The bar steps only when the counter equals the stage just before this one. Reopening a
        ' page, or jumping ahead by link, never adds a second step.
        If intProgressCheck = 0 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub btnIncomeBack_Click(sender As Object, e As EventArgs) Handles btnIncomeBack.Click
        grpIncomeInfo.Visible = False
        grpPersonalInfo.Visible = True
    End Sub

    Private Sub lblIncomeInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblIncomeInfo.LinkClicked
        'This will provide the user with the "Income Information" form
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = True
        grpServicesRequested.Visible = False
        ' With the counter at 0, jumping straight here by link adds no step. The bar only advances
        ' once the stages are reached in order.
        If intProgressCheck = 1 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub btnPersonalNext_Click(sender As Object, e As EventArgs) Handles btnPersonalNext.Click
        'This will provide the user with the "Income Information" form
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = True
        If intProgressCheck = 1 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub lblServicesRequested_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblServicesRequested.LinkClicked
        'This will provide the user with the "Services Requested" form
        grpClientOptions.Visible = False
        grpPersonalInfo.Visible = False
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = True
        ' The bar steps only when coming from the Income stage (counter 2). Earlier counters leave
        ' the bar as it is.
        If intProgressCheck = 2 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub btnIncomeNext_Click(sender As Object, e As EventArgs) Handles btnIncomeNext.Click
        grpIncomeInfo.Visible = False
        grpServicesRequested.Visible = True
        ' Same rule as the link above, so the Next button and the link cannot both step the bar
        ' for this stage.
        If intProgressCheck = 2 Then
            prgOutReachProgram.PerformStep()
            intProgressCheck += 1
        End If
    End Sub

    Private Sub btnServicesBack_Click(sender As Object, e As EventArgs) Handles btnServicesBack.Click
        'This will provide the user with the "income Information" form
        grpIncomeInfo.Visible = True
        grpServicesRequested.Visible = False
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    Private Sub chkHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkHousingAssistance.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opens the service-assistance form when clothing, employment or housing help is requested.
    ''' The ElseIf chain calls Show once even when several of these are checked. With none of them
    ''' checked, Submit does nothing.
    ''' </summary>
    Private Sub btnServicesSubmit_Click(sender As Object, e As EventArgs) Handles btnServicesSubmit.Click
        'This will serve as the method by which the nurse can call up a social worker to assist a client. In this case, if clothing,
        'employment assistance or housing assistance is checked, a social worker will be called up 

        If chkClothing.Checked = True Then
            FrmServiceAssistance.Show()
        ElseIf chkEmploymentAssistance.Checked = True Then
            FrmServiceAssistance.Show()
        ElseIf chkHousingAssistance.Checked = True Then
            FrmServiceAssistance.Show()
        End If

    End Sub


    Private Sub nmcZeroToFour_ValueChanged(sender As Object, e As EventArgs) Handles nmcZeroToFour.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcZeroToFour.Value - intZeroToFour)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intZeroToFour = nmcZeroToFour.Value
    End Sub
    Private Sub nmcFiveToEighteen_ValueChanged(sender As Object, e As EventArgs) Handles nmcFiveToEighteen.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcFiveToEighteen.Value - intFiveToEighteen)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intFiveToEighteen = nmcFiveToEighteen.Value
    End Sub
    Private Sub nmcEighteenToTwentyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcEighteenToTwentyFive.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcEighteenToTwentyFive.Value - intEighteenToTwentyFive)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intEighteenToTwentyFive = nmcEighteenToTwentyFive.Value
    End Sub

    Private Sub nmcTwentyFiveToSixtyFive_ValueChanged(sender As Object, e As EventArgs) Handles nmcTwentyFiveToSixtyFive.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcTwentyFiveToSixtyFive.Value - intTwentyFiveToSixtyFive)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intTwentyFiveToSixtyFive = nmcTwentyFiveToSixtyFive.Value
    End Sub
    Private Sub nmcSixtyFiveToEighty_ValueChanged(sender As Object, e As EventArgs) Handles nmcSixtyFiveToEighty.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcSixtyFiveToEighty.Value - intSixtyFiveToEighty)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intSixtyFiveToEighty = nmcSixtyFiveToEighty.Value
    End Sub

    Private Sub nmcEightyPlus_ValueChanged(sender As Object, e As EventArgs) Handles nmcEightyPlus.ValueChanged
        'This code will allow the dependant section to auticatlluy generate a total for the form
        intTotalDependants = intTotalDependants + (nmcEightyPlus.Value - intEightyPlus)
        lblTotalDependents.Text = (intTotalDependants.ToString)
        intEightyPlus = nmcEightyPlus.Value
    End Sub

    Private Sub txtZipCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtZipCode.KeyPress
        ' Only digits and control characters get through. Backspace and Ctrl key shortcuts still
        ' work, but text pasted in is not filtered here. With MaxLength 5 the field holds at most
        ' five digits.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtSSN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSSN.KeyPress
        ' Digits only, up to MaxLength 9, with no dashes.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtBirthMonth_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthMonth.KeyPress
        ' MaxLength 2 limits this to two digits. Nothing here checks that the number is a real
        ' month.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtBirthDay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthDay.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtBirthYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBirthYear.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtPhoneNumberFirstDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberFirstDigits.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtPhoneNumberSecondDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberSecondDigits.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtPhoneNumberThirdDigits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNumberThirdDigits.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtLastFourSSNSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLastFourSSNSearch.KeyPress
        ' Takes up to four digits, matching the "Last Four of SSN" label through MaxLength 4.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtIncome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIncome.KeyPress
        ' A decimal point is blocked along with other non-digits, so income and expense amounts
        ' are whole dollars only.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtUtilities_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUtilities.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtFood_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFood.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtResedentialPayment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtResedentialPayment.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtAutomotivePayment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAutomotivePayment.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtInsurancePayment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInsurancePayment.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub txtMiscExpenses_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMiscExpenses.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True
    End Sub

    Private Sub Label40_Click(sender As Object, e As EventArgs) Handles Label40.Click

    End Sub
End Class
