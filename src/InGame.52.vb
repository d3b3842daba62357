Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Private Sub FGChooser_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGchooser.DropDownClosed
        ' Closing either list turns tips back on.
        ToolTip1.Active = True
    End Sub

    Private Sub playerChooser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerchooser.Click, FGchooser.Click
        ' Tips go off when either list is clicked open, so they cannot cover it.
        ToolTip1.Active = False
    End Sub

    Private Sub playerChooser_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerchooser.DropDownClosed
        ToolTip1.Active = True
    End Sub

End Class
