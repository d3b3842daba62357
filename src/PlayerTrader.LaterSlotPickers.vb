' Keeps a trade screen's starter labels in step with the name pickers for slots three to five,
' where the text of editPOS1 picks which position group (WR A, DB, LB, DL or OL) the pickers edit.
' Each picker handler cuts the player name from the chosen entry, writes it to that group's
' starter label for its slot, and resets any other picker whose label shows the same name to
' "(none)", so one player cannot hold two slots of a group. The baseDstarters handler switches the
' fourth defensive slot between linebacker and lineman. Every handler here ends by calling
' CalcRatings so ratings follow each change.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Total Starter Sub"


    ''' <summary>
    ''' Index 0 is handled as a 3-4 front, which has a fourth linebacker and no fourth lineman; any
    ''' other index is handled as a 4-3, with the reverse.
    ''' </summary>
    Private Sub baseDstarters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baseDstarters.SelectedIndexChanged
        'appropriate base defense players for three and four deep
        If baseDstarters.SelectedIndex = 0 Then
            'dealing with a 3-4 defense
            LBstarter4.Visible = True
            DLstarter4.Visible = False
            Label180.Visible = True
            Label184.Visible = False

            ' The fourth picker pair is only shown or hidden when the LB or DL group is the one
            ' being edited and editPOS1 is visible; for any other group its visibility is left as
            ' it was.
            If editPOS1.Text = "LB" And editPOS1.Visible = True Then
                editPOS4.Visible = True
                editNAME4.Visible = True
            ElseIf editPOS1.Text = "DL" And editPOS1.Visible = True Then
                editPOS4.Visible = False
                editNAME4.Visible = False
            End If
        Else
            'dealing with a 4-3 defense
            LBstarter4.Visible = False
            DLstarter4.Visible = True
            Label180.Visible = False
            Label184.Visible = True

            If editPOS1.Text = "LB" And editPOS1.Visible = True Then
                editPOS4.Visible = False
                editNAME4.Visible = False
            ElseIf editPOS1.Text = "DL" And editPOS1.Visible = True Then
                editPOS4.Visible = True
                editNAME4.Visible = True
            End If
        End If

        ' Ratings are recalculated even when only visibility changed, because the set of shown
        ' starters differs between the two fronts.
        CalcRatings()
    End Sub

#End Region

#Region " Trade Players "
    ''' <summary>
    ''' Only the OL group has a fifth slot, so this picker does nothing but recalculate for any
    ''' other group.
    ''' </summary>
    Private Sub editNAME5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME5.SelectedIndexChanged
        If editPOS1.Text = "OL" Then
            ' A "(none)" choice empties the slot and skips the duplicate checks, so clearing a
            ' slot never clears another one.
            If editNAME5.SelectedItem = "(none)" Then
                OLstarter5.Text = "(none)"
            Else
                ' Takes the text before " [" as the name, so "Smith [78]" gives "Smith"; any entry
                ' other than "(none)" must contain " [", since IndexOf returns -1 otherwise and
                ' Substring then throws.
                OLstarter5.Text = editNAME5.SelectedItem.substring(0, editNAME5.SelectedItem.indexof(" ["))

                ' The label is set before these checks, so each one compares the new name with the
                ' other slots. Assigning "(none)" to another picker raises its
                ' SelectedIndexChanged when its selection changes. For editNAME3 and editNAME4
                ' that runs the handlers below, which blank that slot's label and recalculate.
                If OLstarter5.Text = OLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If OLstarter5.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter5.Text = OLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If OLstarter5.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        End If

        CalcRatings()
    End Sub

    Private Sub editNAME4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME4.SelectedIndexChanged
        ' Slot four exists for DB, LB, DL and OL. Each branch writes only its own group's label
        ' and checks the group's other slots: 1 to 3, plus slot 5 for OL.
        If editPOS1.Text = "DB" Then
            If editNAME4.SelectedItem = "(none)" Then
                DBstarter4.Text = "(none)"
            Else
                DBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))

                If DBstarter4.Text = DBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DBstarter4.Text = DBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DBstarter4.Text = DBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "LB" Then
            If editNAME4.SelectedItem = "(none)" Then
                LBstarter4.Text = "(none)"
            Else
                LBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))

                If LBstarter4.Text = LBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If LBstarter4.Text = LBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If LBstarter4.Text = LBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "DL" Then
            If editNAME4.SelectedItem = "(none)" Then
                DLstarter4.Text = "(none)"
            Else
                DLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))

                If DLstarter4.Text = DLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DLstarter4.Text = DLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DLstarter4.Text = DLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "OL" Then
            ' OL is the only group with a fifth slot, so it is also checked here.
            If editNAME4.SelectedItem = "(none)" Then
                OLstarter4.Text = "(none)"
            Else
                OLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))

                If OLstarter4.Text = OLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If OLstarter4.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter4.Text = OLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If OLstarter4.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If
        End If

        CalcRatings()
    End Sub

    ''' <summary>
    ''' For WR A only slots 1 and 2 are compared, since no fourth or fifth WR label is checked in
    ''' that branch. The other groups also compare against slot 4, and OL against slot 5.
    ''' </summary>
    Private Sub editNAME3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME3.SelectedIndexChanged
        If editPOS1.Text = "WR A" Then
            If editNAME3.SelectedItem = "(none)" Then
                WRstarter3.Text = "(none)"
            Else
                ' The same name extraction as for the other pickers, with the same need for " ["
                ' in every entry but "(none)".
                WRstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                ' A chain of clears ends because a cleared picker gets "(none)", and its handler
                ' does no duplicate checks for that value.
                If WRstarter3.Text = WRstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If WRstarter3.Text = WRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "DB" Then
            If editNAME3.SelectedItem = "(none)" Then
                DBstarter3.Text = "(none)"
            Else
                DBstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                If DBstarter3.Text = DBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DBstarter3.Text = DBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DBstarter3.Text = DBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "LB" Then
            If editNAME3.SelectedItem = "(none)" Then
                LBstarter3.Text = "(none)"
            Else
                LBstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                If LBstarter3.Text = LBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If LBstarter3.Text = LBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If LBstarter3.Text = LBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "DL" Then
            If editNAME3.SelectedItem = "(none)" Then
                DLstarter3.Text = "(none)"
            Else
                DLstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                If DLstarter3.Text = DLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DLstarter3.Text = DLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DLstarter3.Text = DLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If

        ElseIf editPOS1.Text = "OL" Then
            If editNAME3.SelectedItem = "(none)" Then
                OLstarter3.Text = "(none)"
            Else
                OLstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                If OLstarter3.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If
        End If
        ' The last step of every branch, including groups this picker does not handle, so ratings
        ' always match the labels after any selection.
        CalcRatings()
    End Sub

#End Region
End Class
