' Turns red, green and blue text entries for the third jersey's background into a preview color,
' keeps many color-entry boxes to digit keystrokes, shows or hides the third-jersey tab, and rolls
' a random coach name. Each channel handler clamps its box to 0 to 255 and stores the value in a
' shared thirdbackactive field. It then writes all three fields back into their boxes and repaints
' the thirdplayer preview from them. The keystroke filters keep typed input numeric, so Val reads
' the intended number.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents ThirdbackB As System.Windows.Forms.TextBox
    Friend WithEvents Check3rd As System.Windows.Forms.CheckBox

    Private Sub ThirdbackG_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdbackG.TextChanged

        ' A cleared box counts as 0, and the write-back below then shows 0 in it.
        If ThirdbackG.Text = "" Then
            thirdbackactiveG = 0
        Else

            ' Writing 255 into the box raises TextChanged again, so typing 300 leaves the box
            ' reading 255 and the stored value at 255.
            If Val(ThirdbackG.Text) > 255 Then
                ThirdbackG.Text = 255
            End If
            thirdbackactiveG = CInt(Math.Max(0, Val(ThirdbackG.Text)))
        End If
        ' Rewriting all three boxes from the stored fields makes each box show exactly the numbers
        ' the preview color is built from.
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        ' FromArgb accepts only 0 to 255 per channel. Digit-only typing rules out negatives, a
        ' pasted one is stored as 0, and the clamp above caps the top.
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        ' Refresh repaints the swatch at once, so the color follows each keystroke.
        thirdplayer.Refresh()

    End Sub
    ''' <summary>
    ''' Works like the green handler for the blue channel, with the same clamp, write-back order and
    ''' repaint.
    ''' </summary>
    Private Sub ThirdbackB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdbackB.TextChanged

        If ThirdbackB.Text = "" Then
            thirdbackactiveB = 0
        Else

            If Val(ThirdbackB.Text) > 255 Then
                ThirdbackB.Text = 255
            End If
            thirdbackactiveB = CInt(Math.Max(0, Val(ThirdbackB.Text)))
        End If
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        thirdplayer.Refresh()

    End Sub


    ''' <summary>
    ''' One handler serves many color boxes. Code 8 is backspace and 48 to 57 are the digits 0 to 9;
    ''' any other key is dropped by setting Handled.
    ''' </summary>
    Private Sub thirdforeR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles thirdforer.KeyPress, Homebackb.KeyPress, Homebackg.KeyPress, Homebackr.KeyPress,
            Homeforeb.KeyPress, Homeforeg.KeyPress, Homeforer.KeyPress, accentB.KeyPress,
            accentG.KeyPress, accentR.KeyPress, namebackR.KeyPress, roadbackb.KeyPress,
            roadbackg.KeyPress, roadbackr.KeyPress, roadforeb.KeyPress, roadforeg.KeyPress,
            roadforer.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Applies the same digit-and-backspace filter, bound to a single box.
    ''' </summary>
    Private Sub thirdforeG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles thirdforeG.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub thirdforeB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdforeB.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub thirdbackR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackR.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub thirdbackG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackG.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub thirdbackB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdbackB.KeyPress

        If Not Asc(e.KeyChar) = 8 Then
            'Any numeric keypads
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                'Cancel the keystroke
                e.KeyChar = ""
                e.Handled = True
            End If
        End If

    End Sub


    ''' <summary>
    ''' Inserting at index 3 makes the third-jersey page the fourth tab. Unchecking only removes it
    ''' from the tab strip, so the same TabPage10 object can be inserted again later.
    ''' </summary>
    Private Sub Check3rd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3rd.CheckedChanged
        If Check3rd.Checked Then
            TabControl2.TabPages.Insert(3, TabPage10)
        Else

            TabControl2.TabPages.Remove(TabPage10)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Random.Next excludes its upper bound, so the first-name index runs from 0 to firstnameCount - 1
        ' and the last-name index from 0 to LN - 1.
        Coachname.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
        ' Next(1, 51) yields 1 to 50, so matching 25 gives a 1 in 50 chance of adding the Jr
        ' suffix.
        If Dice.Next(1, 51) = 25 Then
            Coachname.Text = Coachname.Text + " Jr"
        End If

    End Sub

End Class
