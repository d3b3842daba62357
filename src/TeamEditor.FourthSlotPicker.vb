' When the fourth name list changes, the chosen player's name goes into the fourth starter label
' of the position group named in editPOS1 (DB, LB, DL or OL). Any other slot in that group showing
' the same name has its list set to "(none)", so a player fills at most one slot. Ratings are then
' recalculated. Double-clicking DBstarter2, 3 or 4 runs DBstarter1's double-click handler.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub DBstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBstarter2.DoubleClick
        ' Both arguments are Nothing, so the shared handler cannot tell which label was
        ' double-clicked.
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub DBstarter3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBstarter3.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub DBstarter4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBstarter4.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub editNAME4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME4.SelectedIndexChanged
        ' editPOS1 chooses which group's labels this slot writes to; any other value leaves every
        ' label unchanged.
        If editPOS1.Text = "DB" Then
            'Change names and POS only if not "none"
            If editNAME4.SelectedItem = "(none)" Then
                DBstarter4.Text = "(none)"
            Else
                ' Every item except "(none)" must contain " [", since the name is the text before
                ' it. For example, "Smith [85]" gives "Smith". Without " [", IndexOf returns -1
                ' and Substring throws.
                DBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))

                'Check whether both sides have the same player, if yes choose "none" in the other
                If DBstarter4.Text = DBstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If DBstarter4.Text = DBstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If DBstarter4.Text = DBstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "LB" Then
            If editNAME4.SelectedItem = "(none)" Then
                LBstarter4.Text = "(none)"
            Else
                LBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If LBstarter4.Text = LBstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If LBstarter4.Text = LBstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If LBstarter4.Text = LBstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "DL" Then
            If editNAME4.SelectedItem = "(none)" Then
                DLstarter4.Text = "(none)"
            Else
                DLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If DLstarter4.Text = DLstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If DLstarter4.Text = DLstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If DLstarter4.Text = DLstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "OL" Then
            If editNAME4.SelectedItem = "(none)" Then
                OLstarter4.Text = "(none)"
            Else
                OLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If OLstarter4.Text = OLstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If OLstarter4.Text = OLstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If OLstarter4.Text = OLstarter2.Text Then editNAME2.SelectedItem = "(none)"
                ' Only the OL group has a fifth slot, so only it also checks slot 5.
                If OLstarter4.Text = OLstarter5.Text Then editNAME5.SelectedItem = "(none)"
            End If
        End If
        ' This runs after every change, even when editPOS1 matched none of the four groups.
        CalcRatings()
    End Sub
End Class
