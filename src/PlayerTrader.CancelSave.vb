' Clicking the cancel-save button hides Starterpanel by setting its Visible property to False.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub cancelSaveButton_Click(sender As Object, e As EventArgs) Handles cancelSaveButton.Click
        Starterpanel.Visible = False
    End Sub


End Class
