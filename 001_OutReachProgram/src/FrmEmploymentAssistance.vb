''' <summary>
''' Both buttons only close this window; the main form opens it when Employment Assistance is
''' checked, and ClearAll resets its choices.
''' </summary>
Public Class FrmEmploymentAssistance

    Private Sub btnEmploymentAssistanceBack_Click(sender As Object, e As EventArgs) Handles btnEmploymentAssistanceBack.Click
        Me.Close()
    End Sub

    Private Sub btnEmploymentAssistanceSubmit_Click(sender As Object, e As EventArgs) Handles btnEmploymentAssistanceSubmit.Click
        Me.Close()
    End Sub

End Class
