''' <summary>
''' Runs a two-step housing form. Checking permanent housing assistance shows the SSVF group.
''' Submitting with all three eligibility boxes checked swaps that group for the case manager group
''' and trades Submit for Close. Back undoes that swap, and in every other case Back, Close or
''' Submit closes the form.
''' </summary>
Public Class FrmHousingAssistance

    Private Sub chkPermanentHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkPermanentHousingAssistance.CheckedChanged
        grpSSVFAssistance.Visible = chkPermanentHousingAssistance.Checked

    End Sub
    Private Sub btnHousingSubmit_Click(sender As Object, e As EventArgs) Handles btnHousingSubmit.Click
        ' Every one of the three boxes must be checked, and leaving any unchecked closes the form
        ' without showing the case manager group.
        If (chkHealthCare.Checked And chkHomeless.Checked And chkAbleToMaintainHome.Checked) Then
            grpSSVFAssistance.Visible = False
            grpCaseManager.Visible = True
            grpCaseManager.BringToFront()
            btnHousingSubmit.Visible = False
            btnHousingClose.Visible = True

        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnHousingBack_Click(sender As Object, e As EventArgs) Handles btnHousingBack.Click
        If (grpCaseManager.Visible = True) Then
            grpCaseManager.Visible = False
            ' The SSVF group is shown even if the permanent housing box has since been cleared.
            grpSSVFAssistance.Visible = True
            btnHousingSubmit.Visible = True
            btnHousingClose.Visible = False
        Else
            Me.Close()
        End If


    End Sub

    Private Sub btnHousingClose_Click(sender As Object, e As EventArgs) Handles btnHousingClose.Click
        Me.Close()
    End Sub

End Class
