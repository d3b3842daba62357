' Keeps a depth chart made of starter labels in step with the first slot's name picker, and
' restores the chart's normal look. When the first picker changes, editNAME1_SelectedIndexChanged
' reads the position code in editPOS1 and writes the chosen name into that position's first
' starter label. It then sets any later picker that holds the same name to "(none)", and calls
' CalcRatings after every selection. Cleardepth hides all the name and position editors and
' repaints every starter label with one background and one text color. Those colors come from vraw
' or hraw, depending on saveisV.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch matches editPOS1.Text exactly, such as "QB" or "RB A". A position text that
    ''' matches no branch changes no label, but CalcRatings still runs.
    ''' </summary>
    Private Sub editNAME1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME1.SelectedIndexChanged
        If editPOS1.Text = "QB" Then
            ' The name is the text before the first " [" in the item. For the item "A. Player
            ' [75]", IndexOf returns 9 and Substring(0, 9) gives "A. Player". The QB, K, P and KOS
            ' branches have no "(none)" case, so here the selected item must contain " [", or
            ' Substring gets -1 and throws.
            QBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "K" Then
            Kstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "P" Then
            Pstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "KOS" Then
            KOSstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "RB A" Then
            ' In the multi-slot groups, choosing "(none)" writes that text to the first label as
            ' it is, without cutting at " [", and no duplicate check runs.
            If editNAME1.SelectedItem = "(none)" Then
                RBstarter1.Text = "(none)"
            Else
                RBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                ' The check runs after the first label is written, so it compares the new name
                ' with the second slot's current name. A match empties the second slot, so that
                ' one player never starts twice in the same group.
                If RBstarter1.Text = RBstarter2.Text Then
                    ' The second slot is emptied by setting its picker, not its label, to
                    ' "(none)".
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "WR A" Then
            If editNAME1.SelectedItem = "(none)" Then
                WRstarter1.Text = "(none)"
            Else
                WRstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                ' The first slot wins, and each later slot that shows the same name is reset on
                ' its own. More than one picker may be reset by a single change.
                If WRstarter1.Text = WRstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If WRstarter1.Text = WRstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DB" Then
            If editNAME1.SelectedItem = "(none)" Then
                DBstarter1.Text = "(none)"
            Else
                ' DB, LB and DL work the same way, each checking slots 2 to 4 against the first.
                DBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                If DBstarter1.Text = DBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DBstarter1.Text = DBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DBstarter1.Text = DBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "LB" Then
            If editNAME1.SelectedItem = "(none)" Then
                LBstarter1.Text = "(none)"
            Else
                LBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                If LBstarter1.Text = LBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If LBstarter1.Text = LBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If LBstarter1.Text = LBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DL" Then
            If editNAME1.SelectedItem = "(none)" Then
                DLstarter1.Text = "(none)"
            Else
                DLstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                If DLstarter1.Text = DLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DLstarter1.Text = DLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DLstarter1.Text = DLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "OL" Then
            If editNAME1.SelectedItem = "(none)" Then
                OLstarter1.Text = "(none)"
            Else
                OLstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                ' OL checks all four other slots. Each test compares only with OLstarter1, so the
                ' order in which the slots are checked does not change which pickers are reset.
                If OLstarter1.Text = OLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If OLstarter1.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
                If OLstarter1.Text = OLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If OLstarter1.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "KR A" Then
            If editNAME1.SelectedItem = "(none)" Then
                KRstarter1.Text = "(none)"
            Else
                ' The KR and PR branches follow the RB pattern, with only one other slot to check.
                KRstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                If KRstarter1.Text = KRstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "PR A" Then
            If editNAME1.SelectedItem = "(none)" Then
                PRstarter1.Text = "(none)"
            Else
                PRstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                If PRstarter1.Text = PRstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        End If
        ' This runs for every branch and after any resets, so ratings are worked out from the
        ' labels as they are now.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Hides the depth editors and paints every starter label with the same colors, first set on
    ''' QBstarter1.
    ''' </summary>
    Public Sub Cleardepth()
        ' Some editors are hidden twice. A repeated assignment has no further effect.
        editNAME1.Visible = False
        editPOS1.Visible = False
        editNAME2.Visible = False
        editNAME3.Visible = False
        editNAME3.Visible = False
        editNAME4.Visible = False
        editNAME5.Visible = False
        editPOS2.Visible = False
        editPOS3.Visible = False
        editPOS3.Visible = False
        editPOS4.Visible = False
        editPOS5.Visible = False
        ' saveisV picks which array supplies the colors. Elements 13 to 15 are used as red, green
        ' and blue. Each must be between 0 and 255, or Color.FromArgb throws.
        If saveisV Then
            QBstarter1.BackColor = Color.FromArgb(vraw(13), vraw(14), vraw(15))
        Else
            QBstarter1.BackColor = Color.FromArgb(hraw(13), hraw(14), hraw(15))
        End If
        'paint labels back to usual
        RBstarter1.BackColor = QBstarter1.BackColor
        ' QBstarter1 is colored first because every other label copies its color. If the order
        ' were reversed, the labels would take QBstarter1's old color.
        RBstarter2.BackColor = QBstarter1.BackColor
        WRstarter1.BackColor = QBstarter1.BackColor
        WRstarter2.BackColor = QBstarter1.BackColor
        WRstarter3.BackColor = QBstarter1.BackColor
        OLstarter1.BackColor = QBstarter1.BackColor
        OLstarter2.BackColor = QBstarter1.BackColor
        OLstarter3.BackColor = QBstarter1.BackColor
        OLstarter4.BackColor = QBstarter1.BackColor
        OLstarter5.BackColor = QBstarter1.BackColor
        DBstarter1.BackColor = QBstarter1.BackColor
        DBstarter2.BackColor = QBstarter1.BackColor
        DBstarter3.BackColor = QBstarter1.BackColor
        DBstarter4.BackColor = QBstarter1.BackColor
        LBstarter1.BackColor = QBstarter1.BackColor
        LBstarter2.BackColor = QBstarter1.BackColor
        LBstarter3.BackColor = QBstarter1.BackColor
        LBstarter4.BackColor = QBstarter1.BackColor
        DLstarter1.BackColor = QBstarter1.BackColor
        DLstarter2.BackColor = QBstarter1.BackColor
        DLstarter3.BackColor = QBstarter1.BackColor
        DLstarter4.BackColor = QBstarter1.BackColor
        If saveisV Then
            ' Elements 16 to 18 of the same array give the text color, and the same 0 to 255 range
            ' applies.
            QBstarter1.ForeColor = Color.FromArgb(vraw(16), vraw(17), vraw(18))
        Else
            QBstarter1.ForeColor = Color.FromArgb(hraw(16), hraw(17), hraw(18))
        End If
        RBstarter1.ForeColor = QBstarter1.ForeColor
        RBstarter2.ForeColor = QBstarter1.ForeColor
        WRstarter1.ForeColor = QBstarter1.ForeColor
        WRstarter2.ForeColor = QBstarter1.ForeColor
        WRstarter3.ForeColor = QBstarter1.ForeColor
        OLstarter1.ForeColor = QBstarter1.ForeColor
        OLstarter2.ForeColor = QBstarter1.ForeColor
        OLstarter3.ForeColor = QBstarter1.ForeColor
        OLstarter4.ForeColor = QBstarter1.ForeColor
        OLstarter5.ForeColor = QBstarter1.ForeColor
        DBstarter1.ForeColor = QBstarter1.ForeColor
        DBstarter2.ForeColor = QBstarter1.ForeColor
        DBstarter3.ForeColor = QBstarter1.ForeColor
        DBstarter4.ForeColor = QBstarter1.ForeColor
        LBstarter1.ForeColor = QBstarter1.ForeColor
        LBstarter2.ForeColor = QBstarter1.ForeColor
        LBstarter3.ForeColor = QBstarter1.ForeColor
        LBstarter4.ForeColor = QBstarter1.ForeColor
        DLstarter1.ForeColor = QBstarter1.ForeColor
        DLstarter2.ForeColor = QBstarter1.ForeColor
        DLstarter3.ForeColor = QBstarter1.ForeColor
        DLstarter4.ForeColor = QBstarter1.ForeColor

        ' The single-slot labels and the KR and PR labels get both colors here, after the position
        ' groups, again copying QBstarter1. This gives the whole chart one look.
        Pstarter1.ForeColor = QBstarter1.ForeColor
        Kstarter1.ForeColor = QBstarter1.ForeColor
        KOSstarter1.ForeColor = QBstarter1.ForeColor
        KRstarter1.ForeColor = QBstarter1.ForeColor
        KRstarter2.ForeColor = QBstarter1.ForeColor
        PRstarter1.ForeColor = QBstarter1.ForeColor
        PRstarter2.ForeColor = QBstarter1.ForeColor
        Pstarter1.BackColor = QBstarter1.BackColor
        Kstarter1.BackColor = QBstarter1.BackColor
        KOSstarter1.BackColor = QBstarter1.BackColor
        KRstarter1.BackColor = QBstarter1.BackColor
        KRstarter2.BackColor = QBstarter1.BackColor
        PRstarter1.BackColor = QBstarter1.BackColor
        PRstarter2.BackColor = QBstarter1.BackColor
    End Sub

End Class
