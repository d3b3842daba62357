' Turns the form's single ToolTip1 off when one of six lists is clicked and back on when that
' list's drop-down closes; because Active is one form-wide switch, all tips pause together.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FGchooser's close gets its own handler, apart from the other five lists, but it does the
    ''' same thing.
    ''' </summary>
    Private Sub FGChooser_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGchooser.DropDownClosed
        ToolTip1.Active = True
    End Sub

    Private Sub playerChooser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerchooser.Click, FGchooser.Click, hQBCombobox1.Click, vQBComboBox1.Click, hRBComboBox1.Click, vRBComboBox1.Click
        ' Tips go off when any of these lists is clicked open, so they cannot cover it.
        ToolTip1.Active = False
    End Sub

    ''' <summary>
    ''' Re-enables tips on any of these five closes, even when no click turned them off first.
    ''' </summary>
    Private Sub playerChooser_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerchooser.DropDownClosed, hQBCombobox1.DropDownClosed, vQBComboBox1.DropDownClosed, hRBComboBox1.DropDownClosed, vRBComboBox1.DropDownClosed
        ToolTip1.Active = True
    End Sub

End Class
