''' <summary>
''' Shows and hides the groups of a housing assistance form: a checkbox toggles the SSVF group, and
''' submitting with all three conditions checked swaps that group for the case manager group.
''' </summary>
Public Class FrmServiceAssistance

    Private Sub chkPermanentHousingAssistance_CheckedChanged(sender As Object, e As EventArgs) Handles chkPermanentHousingAssistance.CheckedChanged
        grpSSVFAssistance.Visible = chkPermanentHousingAssistance.Checked
    End Sub
    Private Sub btnHousingSubmit_Click(sender As Object, e As EventArgs) Handles btnHousingSubmit.Click
        ' If any of the three boxes is unchecked, submit leaves every group as it is.
        If chkHealthCare.Checked = True And chkHomeless.Checked = True And chkAbleToMaintainHome.Checked = True Then
            grpSSVFAssistance.Visible = False
            grpCaseManager.Visible = True
        End If
    End Sub
    Private Sub btnHousingBack_Click(sender As Object, e As EventArgs) Handles btnHousingBack.Click
        ' Only hides the housing group; no other group is shown here.
        grpHousingAssistance.Visible = False
    End Sub
End Class
