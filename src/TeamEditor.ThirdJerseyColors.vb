' Shows a live preview of the third jersey's colours and handles two other editor controls. Each
' of the six colour text boxes updates a stored red, green or blue value for the foreground or
' background. The handler then writes the three stored values back into their boxes and repaints
' the thirdplayer control with the resulting colour. Key-press filters keep typed input to digits
' and backspace, and the text handlers clamp each value to 0–255. A checkbox shows or hides the
' third-jersey tab, and a button fills in a random coach name.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub thirdforeG_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles thirdforeG.TextChanged
        ' An emptied box stores 0, and the write-back below then puts "0" into the box.
        If thirdforeG.Text = "" Then
            thirdforeactiveg = 0
        Else
            Dim g As Integer
            ' TryParse fails on non-numeric text such as pasted letters, and both that and
            ' negatives fall back to 0.
            If Not Integer.TryParse(thirdforeG.Text, g) OrElse g < 0 Then g = 0
            ' Typing "300" changes the box to "255", which raises TextChanged again; the nested
            ' call stores 255, and Math.Min also gives 255 here.
            If g > 255 Then thirdforeG.Text = 255
            thirdforeactiveg = Math.Min(g, 255)
        End If
        ' Rewriting all three boxes from the stored fields keeps the text in line with the colour,
        ' and the clamping above keeps each argument inside Color.FromArgb's 0–255 range.
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb
        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        thirdplayer.Refresh()
    End Sub

    Private Sub ThirdforeB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdforeB.TextChanged
        If ThirdforeB.Text = "" Then
            thirdforeactiveb = 0
        Else
            ' Val reads leading digits as a Double, so "300" is rewritten to "255" and re-enters
            ' this handler; CInt then rounds the Double to an Integer.
            If Val(ThirdforeB.Text) > 255 Then ThirdforeB.Text = 255
            thirdforeactiveb = CInt(Math.Max(0, Val(ThirdforeB.Text)))
        End If
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb
        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        thirdplayer.Refresh()
    End Sub

    Private Sub ThirdbackR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdbackR.TextChanged
        If ThirdbackR.Text = "" Then
            thirdbackactiveR = 0
        Else
            If Val(ThirdbackR.Text) > 255 Then ThirdbackR.Text = 255
            thirdbackactiveR = CInt(Math.Max(0, Val(ThirdbackR.Text)))
        End If
        ' The background handlers touch only the three background boxes and the BackColor, leaving
        ' the foreground values alone.
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        thirdplayer.Refresh()
    End Sub

    Private Sub ThirdbackG_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdbackG.TextChanged
        If ThirdbackG.Text = "" Then
            thirdbackactiveG = 0
        Else
            If Val(ThirdbackG.Text) > 255 Then ThirdbackG.Text = 255
            thirdbackactiveG = CInt(Math.Max(0, Val(ThirdbackG.Text)))
        End If
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        thirdplayer.Refresh()
    End Sub

    Private Sub ThirdbackB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdbackB.TextChanged
        If ThirdbackB.Text = "" Then
            thirdbackactiveB = 0
        Else
            If Val(ThirdbackB.Text) > 255 Then ThirdbackB.Text = 255
            thirdbackactiveB = CInt(Math.Max(0, Val(ThirdbackB.Text)))
        End If
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG

        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        thirdplayer.Refresh()
    End Sub

    Private Sub thirdforeR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles thirdforer.KeyPress
        ' Code 8 is backspace, and 48–57 are the digits '0' to '9'; every other key is swallowed.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                ' Clearing KeyChar and setting Handled stops the character from reaching the box,
                ' so only pasting can bring in non-digits.
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub thirdforeG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles thirdforeG.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub thirdforeB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdforeB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same digit-and-backspace filter used for the foreground boxes.
    ''' </summary>
    Private Sub thirdbackR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackR.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub thirdbackG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackG.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub thirdbackB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Check3rd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check3rd.CheckedChanged
        If Check3rd.Checked = True Then
            ' Inserting at index 3 makes the page the fourth tab, and unchecking removes it again
            ' so the tab follows the checkbox.
            TabControl2.TabPages.Insert(3, TabPage10)
        Else
            TabControl2.TabPages.Remove(TabPage10)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Random.Next excludes its upper bound, so the first-name index runs 0 to firstnameCount - 1 and
        ' the last-name index 0 to LN - 1.
        Coachname.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
        ' Next(1, 51) returns 1 to 50, so " Jr" is added about once in 50 clicks.
        If Dice.Next(1, 51) = 25 Then Coachname.Text = Coachname.Text & " Jr"
    End Sub

End Class
