' Keeps the second starter slot of a position group in step with the second name picker on the
' trade form. When editNAME2 changes, editPOS1's text chooses the group, the chosen player's name
' is written into that group's starter2 label, and other pickers of the group whose starter label
' already shows that name are set back to (none). Every change ends with CalcRatings, so the
' ratings follow the new lineup.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub editNAME2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editNAME2.SelectedIndexChanged

        ' The position text picks one branch, and a text matching none of them goes straight to
        ' CalcRatings. Each branch compares the new name with the other slots its group has: one
        ' for RB, KR and PR, two for WR, three for DB, LB and DL, and four for OL.
        If editPOS1.Text = "RB A" Then

            ' Choosing (none) blanks this slot and leaves the other pickers alone.
            If editNAME2.SelectedItem = "(none)" Then
                RBstarter2.Text = "(none)"
            Else

                ' The label gets everything before the first " [", so an item "A B [x]" yields "A
                ' B". An item without " [" makes IndexOf return -1, and Substring then throws.
                RBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                ' A match means slot 1 already holds this name, so slot 1's picker is reset, not
                ' this one, and the newest choice is the one kept.
                If RBstarter2.Text = RBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "WR A" Then

            If editNAME2.SelectedItem = "(none)" Then
                WRstarter2.Text = "(none)"
            Else

                WRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If WRstarter2.Text = WRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                ' WR also has a third slot. Each check stands alone, so both other pickers are
                ' reset if both labels match.
                If WRstarter2.Text = WRstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "DB" Then

            If editNAME2.SelectedItem = "(none)" Then
                DBstarter2.Text = "(none)"
            Else

                DBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If DBstarter2.Text = DBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DBstarter2.Text = DBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DBstarter2.Text = DBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "LB" Then

            If editNAME2.SelectedItem = "(none)" Then
                LBstarter2.Text = "(none)"
            Else

                LBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If LBstarter2.Text = LBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If LBstarter2.Text = LBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If LBstarter2.Text = LBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "DL" Then

            If editNAME2.SelectedItem = "(none)" Then
                DLstarter2.Text = "(none)"
            Else

                DLstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If DLstarter2.Text = DLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DLstarter2.Text = DLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DLstarter2.Text = DLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "OL" Then

            If editNAME2.SelectedItem = "(none)" Then
                OLstarter2.Text = "(none)"
            Else

                OLstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If OLstarter2.Text = OLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If OLstarter2.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter2.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
                ' Only OL has a fifth slot, so only this branch checks editNAME5.
                If OLstarter2.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "KR A" Then

            If editNAME2.SelectedItem = "(none)" Then
                KRstarter2.Text = "(none)"
            Else

                KRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If KRstarter2.Text = KRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "PR A" Then

            If editNAME2.SelectedItem = "(none)" Then
                PRstarter2.Text = "(none)"
            Else

                PRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If PRstarter2.Text = PRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        End If
        ' Runs after whichever branch ran, including a (none) choice or an unmatched position.
        CalcRatings()

    End Sub
End Class
