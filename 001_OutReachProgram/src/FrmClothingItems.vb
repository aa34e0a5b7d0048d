''' <summary>
''' Shows one of two item groups at a time: each season button hides the other group before showing
''' its own, and every back or submit button only closes the form.
''' </summary>
Public Class FrmClothingItems

    Private Sub btnWinterItems_Click(sender As Object, e As EventArgs) Handles btnWinterItems.Click
        ' Hiding the summer group first means at most one group is visible after the click.
        ' BringToFront puts the shown group above the other if they share screen space.
        grpSummerItems.Visible = False
        grpWinterItems.Visible = True
        grpWinterItems.BringToFront()
    End Sub

    Private Sub btnSummerItems_Click(sender As Object, e As EventArgs) Handles btnSummerItems.Click
        ' This mirrors the winter handler with the groups swapped.
        grpWinterItems.Visible = False
        grpSummerItems.Visible = True
        grpSummerItems.BringToFront()
    End Sub

    Private Sub btnSummerItemsBack_Click(sender As Object, e As EventArgs) Handles btnSummerItemsBack.Click
        Me.Close()
    End Sub

    Private Sub btnSummerItemsSubmit_Click(sender As Object, e As EventArgs) Handles btnSummerItemsSubmit.Click
        Me.Close()
    End Sub

    Private Sub btnWinterItemsBack_Click(sender As Object, e As EventArgs) Handles btnWinterItemsBack.Click
        Me.Close()
    End Sub

    Private Sub btnWinterItemsSubmit_Click(sender As Object, e As EventArgs) Handles btnWinterItemsSubmit.Click
        Me.Close()
    End Sub

End Class
