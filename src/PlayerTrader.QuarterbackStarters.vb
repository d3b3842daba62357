' Handles a double-click on QBstarter1 by filling editNAME1 from one of two string arrays and
' preselecting the entry that matches the label's text. saveisV picks vraw or hraw, and both
' branches read the same indexes and build the same strings. Entries 7 to 12 of the chosen array
' color the label, and four eight-entry blocks starting at 28, 36, 44 and 52 each supply at most
' one list item. editNAME1 and editPOS1 are made visible only after the list and selection are in
' place.
Partial Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub QBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles QBstarter1.DoubleClick

        Cleardepth()
        editPOS1.Text = "QB"


        editNAME1.Items.Clear()
        ' Each use of MR is preceded by an If that reassigns it, so no suffix carries over from
        ' one block to the next.
        Dim MR As String = ""


        ' The Else branch mirrors this one index for index, so a layout change must be made in
        ' both.
        If saveisV Then

            Dim QBS As String = vraw(28)
            Dim RBS As String = vraw(36)
            Dim WRS As String = vraw(44)
            Dim TES As String = vraw(52)

            ' Entries 10 to 12 are the red, green and blue of the text color, and 7 to 9 those of
            ' the background; CInt throws on non-numeric text and FromArgb on values outside 0 to
            ' 255.
            QBstarter1.ForeColor = Color.FromArgb(CInt(vraw(10)), CInt(vraw(11)), CInt(vraw(12)))
            QBstarter1.BackColor = Color.FromArgb(CInt(vraw(7)), CInt(vraw(8)), CInt(vraw(9)))

            ' A block is listed only when its first entry is longer than one character. The item
            ' is that entry followed by the next three in brackets, plus (M) when the entry five
            ' after it is 1: Smith, 3, 1, 2 with 1 at index 33 gives Smith [3-1, 2(M)].
            If vraw(28).Length > 1 Then
                If CInt(vraw(33)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(vraw(28) & " [" & vraw(29) & "-" & vraw(30) & ", " & vraw(31) & MR & "]")
            End If
            If vraw(36).Length > 1 Then
                If CInt(vraw(41)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(vraw(36) & " [" & vraw(37) & "-" & vraw(38) & ", " & vraw(39) & MR & "]")
            End If
            If vraw(44).Length > 1 Then
                If CInt(vraw(49)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(vraw(44) & " [" & vraw(45) & "-" & vraw(46) & ", " & vraw(47) & MR & "]")
            End If
            If vraw(52).Length > 1 Then
                If CInt(vraw(57)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(vraw(52) & " [" & vraw(53) & "-" & vraw(54) & ", " & vraw(55) & MR & "]")
            End If

            ' Blocks are tried in the order 28, 36, 44, 52, so if two share a name the earlier one
            ' wins; the rebuilt string selects only an item that was added above.
            If QBstarter1.Text = QBS Then
                If CInt(vraw(33)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = vraw(28) & " [" & vraw(29) & "-" & vraw(30) & ", " & vraw(31) & MR & "]"
            ElseIf QBstarter1.Text = RBS Then
                If CInt(vraw(41)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = vraw(36) & " [" & vraw(37) & "-" & vraw(38) & ", " & vraw(39) & MR & "]"
            ElseIf QBstarter1.Text = WRS Then
                If CInt(vraw(49)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = vraw(44) & " [" & vraw(45) & "-" & vraw(46) & ", " & vraw(47) & MR & "]"
            ElseIf QBstarter1.Text = TES Then
                If CInt(vraw(57)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = vraw(52) & " [" & vraw(53) & "-" & vraw(54) & ", " & vraw(55) & MR & "]"
            Else
                ' With no match, the first item is selected, or nothing is selected when the list
                ' is empty.
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedIndex = 0
                End If
            End If


        Else

            Dim QBS As String = hraw(28)
            Dim RBS As String = hraw(36)
            Dim WRS As String = hraw(44)
            Dim TES As String = hraw(52)

            QBstarter1.ForeColor = Color.FromArgb(CInt(hraw(10)), CInt(hraw(11)), CInt(hraw(12)))
            QBstarter1.BackColor = Color.FromArgb(CInt(hraw(7)), CInt(hraw(8)), CInt(hraw(9)))

            If hraw(28).Length > 1 Then
                If CInt(hraw(33)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(hraw(28) & " [" & hraw(29) & "-" & hraw(30) & ", " & hraw(31) & MR & "]")
            End If
            If hraw(36).Length > 1 Then
                If CInt(hraw(41)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(hraw(36) & " [" & hraw(37) & "-" & hraw(38) & ", " & hraw(39) & MR & "]")
            End If
            If hraw(44).Length > 1 Then
                If CInt(hraw(49)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(hraw(44) & " [" & hraw(45) & "-" & hraw(46) & ", " & hraw(47) & MR & "]")
            End If
            If hraw(52).Length > 1 Then
                If CInt(hraw(57)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.Items.Add(hraw(52) & " [" & hraw(53) & "-" & hraw(54) & ", " & hraw(55) & MR & "]")
            End If

            If QBstarter1.Text = QBS Then
                If CInt(hraw(33)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = hraw(28) & " [" & hraw(29) & "-" & hraw(30) & ", " & hraw(31) & MR & "]"
            ElseIf QBstarter1.Text = RBS Then
                If CInt(hraw(41)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = hraw(36) & " [" & hraw(37) & "-" & hraw(38) & ", " & hraw(39) & MR & "]"
            ElseIf QBstarter1.Text = WRS Then
                If CInt(hraw(49)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = hraw(44) & " [" & hraw(45) & "-" & hraw(46) & ", " & hraw(47) & MR & "]"
            ElseIf QBstarter1.Text = TES Then
                If CInt(hraw(57)) = 1 Then MR = "(M)" Else MR = ""
                editNAME1.SelectedItem = hraw(52) & " [" & hraw(53) & "-" & hraw(54) & ", " & hraw(55) & MR & "]"
            Else
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedIndex = 0
                End If
            End If

        End If

        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 And editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
        editNAME1.Visible = True
        editPOS1.Visible = True


    End Sub


End Class
