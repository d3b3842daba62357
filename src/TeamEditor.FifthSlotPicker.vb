' When the first position box reads "OL", picking a name in the fifth name list puts that player
' into the fifth OL starter label. It also resets any other name list whose starter label already
' shows the same player, and then recalculates ratings. Double-clicks on OL starter labels 2 to 5
' all go to the label-1 handler.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes Nothing for both arguments, so the label-1 handler cannot tell which label was
    ''' clicked; handlers 3 to 5 do the same.
    ''' </summary>
    Private Sub OLstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OLstarter2.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub OLstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OLstarter3.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub OLstarter4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OLstarter4.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub OLstarter5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OLstarter5.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub


    Private Sub editNAME5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME5.SelectedIndexChanged
        If editPOS1.Text = "OL" Then
            If editNAME5.SelectedItem = "(none)" Then
                OLstarter5.Text = "(none)"
            Else
                ' Keeps only the text before " [", so "Smith [78]" shows as "Smith".
                OLstarter5.Text = editNAME5.SelectedItem.substring(0, editNAME5.SelectedItem.indexof(" ["))
                ' Keeps each player in at most one starter slot by resetting to "(none)" any other
                ' list whose label matches the new name.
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
        ' Runs on every selection change, even when the position is not "OL".
        CalcRatings()
    End Sub

End Class
