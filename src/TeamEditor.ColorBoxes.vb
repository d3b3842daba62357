' Keeps six RGB colours in step between colour dialogs, three numeric text boxes per colour, and
' the preview controls: the team-name fore and back colours on teamcolors and nameSTARTERS, and
' the fore and back colours on roadplayer and homeplayer. A dialog click writes the form-level
' channel fields, then writes them into the boxes, which raises each box's TextChanged handler.
' That handler clamps the text, reparses it into the same field and rebuilds the preview from all
' three fields of its colour. KeyPress handlers let only digits and backspace into channel boxes,
' and only letters, space and backspace into the name boxes. Team-name colour and name edits go on
' to TransferToDepth; road and home colour edits go on to Cleardepth.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub Label16_Click(sender As Object, e As EventArgs)

    End Sub
    
    Private Sub Label15_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Picks the team-name text colour from ColorDialog1 and pushes it into the three foreground
    ''' boxes and the teamcolors preview.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' On Cancel the channels and the boxes are left as they are.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' All three fields are set before any box is written. Each write raises that box's
        ' TextChanged handler, which builds the colour from all three fields, so every rebuild
        ' already sees the new green and blue instead of a mix of old and new channels.
        nameforeactiver = ColorDialog1.Color.R
        nameforeactiveg = ColorDialog1.Color.G
        nameforeactiveb = ColorDialog1.Color.B

        ' Assigning an Integer to Text turns it into digits, for example 200 becomes "200". The
        ' TextChanged handler that follows also copies the colour onto nameSTARTERS.
        nameforeR.Text = nameforeactiver
        nameforeG.Text = nameforeactiveg
        nameforeB.Text = nameforeactiveb


        ' A TextBox raises TextChanged only when its text actually changes. This direct assignment
        ' updates the preview even when the picked channels equal what the boxes already held.
        teamcolors.ForeColor = Color.FromArgb(nameforeactiver, nameforeactiveg, nameforeactiveb)
        ' Runs once, after all three channels are in place. The per-box TextChanged handlers for
        ' this colour never call TransferToDepth, so typing in the boxes does not reach it.
        TransferToDepth()

    End Sub

    ''' <summary>
    ''' Handles namebackchange.Click and is the background version of Button2_Click: it reads
    ''' ColorDialog2 and writes the namebackR/G/B boxes, the fields and teamcolors.BackColor.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles namebackchange.Click
        If ColorDialog2.ShowDialog() <> DialogResult.OK Then Exit Sub
        namebackactiver = ColorDialog2.Color.R
        namebackactiveg = ColorDialog2.Color.G
        namebackactiveb = ColorDialog2.Color.B

        namebackR.Text = namebackactiver
        namebackG.Text = namebackactiveg
        namebackB.Text = namebackactiveb


        ' Sets the preview even if none of the three boxes changed text, because in that case no
        ' TextChanged handler ran.
        teamcolors.BackColor = Color.FromArgb(namebackactiver, namebackactiveg, namebackactiveb)
        TransferToDepth()

    End Sub

  
    ''' <summary>
    ''' Asc 8 is backspace and 48 to 57 are the digits '0' to '9'. Any other key is blanked to
    ''' ChrW(0) and marked handled, so it never reaches the box. For example '-' (45) is dropped and
    ''' '7' (55) is kept, so a negative number cannot be typed.
    ''' </summary>
    Private Sub nameforeR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nameforeR.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digits-and-backspace filter, applied to accentR. accentG and accentB below use it too.
    ''' </summary>
    Private Sub accentR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles accentR.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub accentG_KeyPress(sender As Object, e As KeyPressEventArgs) Handles accentG.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub accentB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles accentB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Turns the red foreground box into nameforeactiver, clamped to 0 to 255, and repaints the
    ''' preview. An empty box counts as 0, so clearing the box while editing gives no red rather
    ''' than an error.
    ''' </summary>
    Private Sub nameforeR_TextChanged(sender As Object, e As EventArgs) Handles nameforeR.TextChanged
        If nameforeR.Text = "" Then
            nameforeactiver = 0
        Else
            ' For example, typing "300" gives Val 300. Writing 255 back raises this handler again.
            ' The inner call sees "255", stores 255 and repaints. The outer call then reparses
            ' "255" and stores the same value.
            If Val(nameforeR.Text) > 255 Then
                nameforeR.Text = 255
            End If
            ' Val reads the leading numeric part of the text, so pasted "12x" gives 12. Math.Max
            ' keeps the value from going below zero, and CInt turns the Double into the Integer
            ' that Color.FromArgb needs.
            nameforeactiver = CInt(Math.Max(0, Val(nameforeR.Text)))
        End If

        ' Green and blue come from their fields as last set, either by their own boxes or by the
        ' dialog.
        teamcolors.ForeColor = Color.FromArgb(nameforeactiver, nameforeactiveg, nameforeactiveb)
        teamcolors.Refresh()
        ' nameSTARTERS always mirrors the teamcolors foreground after any edit to one of these
        ' three boxes.
        nameSTARTERS.ForeColor = teamcolors.ForeColor

    End Sub

    Private Sub namebackR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles namebackR.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Background red counterpart of nameforeR_TextChanged: it clamps the value to 0 to 255, stores
    ''' it in namebackactiver and repaints both teamcolors and nameSTARTERS.
    ''' </summary>
    Private Sub namebackR_TextChanged(sender As Object, e As EventArgs) Handles namebackR.TextChanged
        If namebackR.Text = "" Then
            namebackactiver = 0
        Else
            ' For example, "999" is rewritten to "255". That write raises this handler again
            ' before the outer call carries on.
            If Val(namebackR.Text) > 255 Then
                namebackR.Text = 255
            End If
            namebackactiver = CInt(Math.Max(0, Val(namebackR.Text)))
        End If

        teamcolors.BackColor = Color.FromArgb(namebackactiver, namebackactiveg, namebackactiveb)
        teamcolors.Refresh()
        nameSTARTERS.BackColor = teamcolors.BackColor

    End Sub

    Private Sub namebackG_KeyPress(sender As Object, e As KeyPressEventArgs) Handles namebackG.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green background channel, with the same empty-means-zero and 0 to 255 clamp as the red one.
    ''' </summary>
    Private Sub namebackG_TextChanged(sender As Object, e As EventArgs) Handles namebackG.TextChanged
        If namebackG.Text = "" Then
            namebackactiveg = 0
        Else
            If Val(namebackG.Text) > 255 Then
                namebackG.Text = 255
            End If
            namebackactiveg = CInt(Math.Max(0, Val(namebackG.Text)))
        End If

        teamcolors.BackColor = Color.FromArgb(namebackactiver, namebackactiveg, namebackactiveb)
        teamcolors.Refresh()
        nameSTARTERS.BackColor = teamcolors.BackColor

    End Sub

    Private Sub namebackB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles namebackB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blue background channel. Like the other two, it does not call TransferToDepth, unlike the
    ''' dialog path.
    ''' </summary>
    Private Sub namebackB_TextChanged(sender As Object, e As EventArgs) Handles namebackB.TextChanged
        If namebackB.Text = "" Then
            namebackactiveb = 0
        Else
            If Val(namebackB.Text) > 255 Then
                namebackB.Text = 255
            End If
            namebackactiveb = CInt(Math.Max(0, Val(namebackB.Text)))
        End If

        teamcolors.BackColor = Color.FromArgb(namebackactiver, namebackactiveg, namebackactiveb)
        teamcolors.Refresh()
        nameSTARTERS.BackColor = teamcolors.BackColor

    End Sub

    ''' <summary>
    ''' Digit filter for the green foreground box.
    ''' </summary>
    Private Sub nameforeG_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nameforeG.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green foreground channel. It rebuilds ForeColor with the red and blue fields and mirrors the
    ''' result onto nameSTARTERS.
    ''' </summary>
    Private Sub nameforeG_TextChanged(sender As Object, e As EventArgs) Handles nameforeG.TextChanged
        If nameforeG.Text = "" Then
            nameforeactiveg = 0
        Else
            If Val(nameforeG.Text) > 255 Then
                nameforeG.Text = 255
            End If
            nameforeactiveg = CInt(Math.Max(0, Val(nameforeG.Text)))
        End If

        teamcolors.ForeColor = Color.FromArgb(nameforeactiver, nameforeactiveg, nameforeactiveb)
        teamcolors.Refresh()
        nameSTARTERS.ForeColor = teamcolors.ForeColor
    End Sub

    Private Sub nameforeB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nameforeB.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blue foreground channel, the last of the three that feed teamcolors.ForeColor.
    ''' </summary>
    Private Sub nameforeB_TextChanged(sender As Object, e As EventArgs) Handles nameforeB.TextChanged
        If nameforeB.Text = "" Then
            nameforeactiveb = 0
        Else
            If Val(nameforeB.Text) > 255 Then
                nameforeB.Text = 255
            End If
            nameforeactiveb = CInt(Math.Max(0, Val(nameforeB.Text)))
        End If

        teamcolors.ForeColor = Color.FromArgb(nameforeactiver, nameforeactiveg, nameforeactiveb)
        teamcolors.Refresh()
        nameSTARTERS.ForeColor = teamcolors.ForeColor
    End Sub

    ''' <summary>
    ''' Clicking empties the name. That raises Teamname_TextChanged, which blanks both banners and
    ''' calls TransferToDepth.
    ''' </summary>
    Private Sub Teamname_Click(sender As Object, e As EventArgs) Handles Teamname.Click
        Teamname.Text = ""
    End Sub

    ''' <summary>
    ''' Lets through only backspace, space and ASCII letters. Digits, punctuation and accented
    ''' letters are dropped.
    ''' </summary>
    Private Sub Teamname_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Teamname.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            ' Keys.Space is 32, the space character. The empty branch means a space is accepted as
            ' typed.
            If Asc(e.KeyChar) = Keys.Space Then

            ElseIf Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122 Then
                ' The outer test rules out lowercase a to z (97 to 122) and this one rules out
                ' uppercase A to Z (65 to 90). A key outside both ranges, such as '1' (49), is
                ' blanked.
                If Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 90 Then
                    e.KeyChar = ChrW(0)
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ' The two banner fonts, made once rather than on every keystroke.
    Private ReadOnly bannerSmall As New Font("Microsoft Sans Serif", 10)
    Private ReadOnly bannerLarge As New Font("Microsoft Sans Serif", 11, FontStyle.Bold)

    ''' <summary>
    ''' Copies the name into both banners on every keystroke and picks the banner font by length.
    ''' </summary>
    Private Sub Teamname_TextChanged(sender As Object, e As EventArgs) Handles Teamname.TextChanged
        teamcolors.Text = Teamname.Text
        nameSTARTERS.Text = Teamname.Text
        ' A name of 24 or more characters, for example "Central Valley Mountaineers" with 27, gets
        ' the 10-point bannerSmall. Names of 23 or fewer get the 11-point bold bannerLarge.
        If teamcolors.Text.Length > 23 Then
            teamcolors.Font = bannerSmall
            teamcolors.Refresh()
        Else
            teamcolors.Font = bannerLarge
        End If
        ' Called on every change, including the clear done by a click.
        TransferToDepth()
    End Sub

    ''' <summary>
    ''' Clicking empties the box and triggers its TextChanged, which redraws the example with an
    ''' empty word.
    ''' </summary>
    Private Sub TextBox59_Click(sender As Object, e As EventArgs) Handles TextBox59.Click
        TextBox59.Text = ""
    End Sub

    ''' <summary>
    ''' Same letters, space and backspace filter as Teamname_KeyPress.
    ''' </summary>
    Private Sub TextBox59_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox59.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) = Keys.Space Then

            ElseIf Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122 Then
                If Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 90 Then
                    e.KeyChar = ChrW(0)
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        ' Chr(34) is the double quote. Typing Eagles gives Ex: "Caught at the Eagles 40..." as the
        ' label text.
        Label20.Text = "Ex: " & Chr(34) & "Caught at the " & TextBox59.Text & " 40..." & Chr(34)
        Label20.Refresh()
    End Sub

    ''' <summary>
    ''' Clicking clears the abbreviation box. No key filter or TextChanged handler for it is in this
    ''' code.
    ''' </summary>
    Private Sub Teamabb_Click(sender As Object, e As EventArgs) Handles Teamabb.Click
        Teamabb.Text = ""
    End Sub

    ''' <summary>
    ''' Road foreground chosen through ColorDialog3. Cancel leaves the fields and boxes as they are.
    ''' </summary>
    Private Sub roadiefore_Click(sender As Object, e As EventArgs) Handles Roadiefore.Click
        If ColorDialog3.ShowDialog() <> DialogResult.OK Then Exit Sub
        roadforeactiver = ColorDialog3.Color.R
        roadforeactiveg = ColorDialog3.Color.G
        roadforeactiveb = ColorDialog3.Color.B

        ' Each box whose text actually changes raises its TextChanged handler, which repaints
        ' roadplayer and calls Cleardepth. A pick that changes all three channels therefore runs
        ' Cleardepth three times before the call below.
        roadforer.Text = roadforeactiver
        roadforeg.Text = roadforeactiveg
        roadforeb.Text = roadforeactiveb

        roadplayer.ForeColor = Color.FromArgb(roadforeactiver, roadforeactiveg, roadforeactiveb)
        ' Runs even when no box changed, so a confirmed pick always reaches Cleardepth at least
        ' once.
        Cleardepth()
    End Sub

    Private Sub roadforer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadforer.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Red road foreground channel, clamped to 0 to 255, with empty text meaning 0. Every accepted
    ''' edit calls Cleardepth.
    ''' </summary>
    Private Sub roadforer_TextChanged(sender As Object, e As EventArgs) Handles roadforer.TextChanged
        If roadforer.Text = "" Then
            roadforeactiver = 0
        Else
            If Val(roadforer.Text) > 255 Then
                roadforer.Text = 255
            End If
            ' For example, pasted " 42" gives Val 42, because Val skips leading blanks.
            roadforeactiver = CInt(Math.Max(0, Val(roadforer.Text)))
        End If

        roadplayer.ForeColor = Color.FromArgb(roadforeactiver, roadforeactiveg, roadforeactiveb)
        roadplayer.Refresh()
        ' Called after each keystroke in this box, not once per finished value. Typing "128" calls
        ' it three times.
        Cleardepth()

    End Sub

    Private Sub roadforeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadforeg.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green road foreground channel, handled the same way as the red one.
    ''' </summary>
    Private Sub roadforeg_TextChanged(sender As Object, e As EventArgs) Handles roadforeg.TextChanged
        If roadforeg.Text = "" Then
            roadforeactiveg = 0
        Else
            If Val(roadforeg.Text) > 255 Then
                roadforeg.Text = 255
            End If
            roadforeactiveg = CInt(Math.Max(0, Val(roadforeg.Text)))
        End If

        roadplayer.ForeColor = Color.FromArgb(roadforeactiver, roadforeactiveg, roadforeactiveb)
        roadplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub roadforeb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadforeb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Blue road foreground channel.
    ''' </summary>
    Private Sub roadforeb_TextChanged(sender As Object, e As EventArgs) Handles roadforeb.TextChanged
        If roadforeb.Text = "" Then
            roadforeactiveb = 0
        Else
            If Val(roadforeb.Text) > 255 Then
                roadforeb.Text = 255
            End If
            roadforeactiveb = CInt(Math.Max(0, Val(roadforeb.Text)))
        End If

        roadplayer.ForeColor = Color.FromArgb(roadforeactiver, roadforeactiveg, roadforeactiveb)
        roadplayer.Refresh()
        Cleardepth()
    End Sub

    ''' <summary>
    ''' Digit filter for the blue road background box.
    ''' </summary>
    Private Sub roadbackb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadbackb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blue road background channel, combined with roadbackactiver and roadbackactiveg into
    ''' roadplayer.BackColor.
    ''' </summary>
    Private Sub roadbackb_TextChanged(sender As Object, e As EventArgs) Handles roadbackb.TextChanged
        If roadbackb.Text = "" Then
            roadbackactiveb = 0
        Else
            If Val(roadbackb.Text) > 255 Then
                roadbackb.Text = 255
            End If
            roadbackactiveb = CInt(Math.Max(0, Val(roadbackb.Text)))
        End If

        roadplayer.BackColor = Color.FromArgb(roadbackactiver, roadbackactiveg, roadbackactiveb)
        roadplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub roadbackg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadbackg.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green road background channel.
    ''' </summary>
    Private Sub roadbackg_TextChanged(sender As Object, e As EventArgs) Handles roadbackg.TextChanged
        If roadbackg.Text = "" Then
            roadbackactiveg = 0
        Else
            If Val(roadbackg.Text) > 255 Then
                roadbackg.Text = 255
            End If
            roadbackactiveg = CInt(Math.Max(0, Val(roadbackg.Text)))
        End If

        roadplayer.BackColor = Color.FromArgb(roadbackactiver, roadbackactiveg, roadbackactiveb)
        roadplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub roadbackr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles roadbackr.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Red road background channel. All three background handlers repaint roadplayer and call
    ''' Cleardepth.
    ''' </summary>
    Private Sub roadbackr_TextChanged(sender As Object, e As EventArgs) Handles roadbackr.TextChanged
        If roadbackr.Text = "" Then
            roadbackactiver = 0
        Else
            If Val(roadbackr.Text) > 255 Then
                roadbackr.Text = 255
            End If
            roadbackactiver = CInt(Math.Max(0, Val(roadbackr.Text)))
        End If

        roadplayer.BackColor = Color.FromArgb(roadbackactiver, roadbackactiveg, roadbackactiveb)
        roadplayer.Refresh()
        Cleardepth()
    End Sub

    ''' <summary>
    ''' Home foreground chosen through ColorDialog5. It follows the same steps as roadiefore_Click
    ''' but targets homeplayer.
    ''' </summary>
    Private Sub Homiefore_Click(sender As Object, e As EventArgs) Handles Homiefore.Click
        If ColorDialog5.ShowDialog() <> DialogResult.OK Then Exit Sub
        homeforeactiver = ColorDialog5.Color.R
        homeforeactiveg = ColorDialog5.Color.G
        homeforeactiveb = ColorDialog5.Color.B

        ' These writes raise the Homefore TextChanged handlers, each of which calls Cleardepth
        ' again.
        Homeforer.Text = homeforeactiver
        Homeforeg.Text = homeforeactiveg
        Homeforeb.Text = homeforeactiveb

        homeplayer.ForeColor = Color.FromArgb(homeforeactiver, homeforeactiveg, homeforeactiveb)
        Cleardepth()
    End Sub

    Private Sub Homeforer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homeforer.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Red home foreground channel, clamped to 0 to 255, with empty text meaning 0.
    ''' </summary>
    Private Sub Homeforer_TextChanged(sender As Object, e As EventArgs) Handles Homeforer.TextChanged
        If Homeforer.Text = "" Then
            homeforeactiver = 0
        Else
            If Val(Homeforer.Text) > 255 Then
                Homeforer.Text = 255
            End If
            homeforeactiver = CInt(Math.Max(0, Val(Homeforer.Text)))
        End If

        homeplayer.ForeColor = Color.FromArgb(homeforeactiver, homeforeactiveg, homeforeactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub Homeforeg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homeforeg.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green home foreground channel.
    ''' </summary>
    Private Sub Homeforeg_TextChanged(sender As Object, e As EventArgs) Handles Homeforeg.TextChanged
        If Homeforeg.Text = "" Then
            homeforeactiveg = 0
        Else
            If Val(Homeforeg.Text) > 255 Then
                Homeforeg.Text = 255
            End If
            homeforeactiveg = CInt(Math.Max(0, Val(Homeforeg.Text)))
        End If

        homeplayer.ForeColor = Color.FromArgb(homeforeactiver, homeforeactiveg, homeforeactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub Homeforeb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homeforeb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blue home foreground channel, the last input to homeplayer.ForeColor.
    ''' </summary>
    Private Sub Homeforeb_TextChanged(sender As Object, e As EventArgs) Handles Homeforeb.TextChanged
        If Homeforeb.Text = "" Then
            homeforeactiveb = 0
        Else
            If Val(Homeforeb.Text) > 255 Then
                Homeforeb.Text = 255
            End If
            homeforeactiveb = CInt(Math.Max(0, Val(Homeforeb.Text)))
        End If

        homeplayer.ForeColor = Color.FromArgb(homeforeactiver, homeforeactiveg, homeforeactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub Homebackr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homebackr.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Red home background channel. It rebuilds homeplayer.BackColor from all three homeback
    ''' fields.
    ''' </summary>
    Private Sub Homebackr_TextChanged(sender As Object, e As EventArgs) Handles Homebackr.TextChanged
        If Homebackr.Text = "" Then
            homebackactiver = 0
        Else
            If Val(Homebackr.Text) > 255 Then
                Homebackr.Text = 255
            End If
            homebackactiver = CInt(Math.Max(0, Val(Homebackr.Text)))
        End If

        homeplayer.BackColor = Color.FromArgb(homebackactiver, homebackactiveg, homebackactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub Homebackg_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homebackg.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green home background channel.
    ''' </summary>
    Private Sub Homebackg_TextChanged(sender As Object, e As EventArgs) Handles Homebackg.TextChanged
        If Homebackg.Text = "" Then
            homebackactiveg = 0
        Else
            If Val(Homebackg.Text) > 255 Then
                Homebackg.Text = 255
            End If
            homebackactiveg = CInt(Math.Max(0, Val(Homebackg.Text)))
        End If
        homeplayer.BackColor = Color.FromArgb(homebackactiver, homebackactiveg, homebackactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub

    Private Sub Homebackb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Homebackb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blue home background channel. Like every road and home channel handler, it ends in
    ''' Cleardepth.
    ''' </summary>
    Private Sub Homebackb_TextChanged(sender As Object, e As EventArgs) Handles Homebackb.TextChanged
        If Homebackb.Text = "" Then
            homebackactiveb = 0
        Else
            If Val(Homebackb.Text) > 255 Then
                Homebackb.Text = 255
            End If
            homebackactiveb = CInt(Math.Max(0, Val(Homebackb.Text)))
        End If

        homeplayer.BackColor = Color.FromArgb(homebackactiver, homebackactiveg, homebackactiveb)
        homeplayer.Refresh()
        Cleardepth()
    End Sub


    ''' <summary>
    ''' Picks the home uniform background through ColorDialog6. On Cancel, the colors are
    ''' left as they are.
    ''' </summary>
    Private Sub Homieback_Click(sender As Object, e As EventArgs) Handles Homieback.Click
        If ColorDialog6.ShowDialog() <> DialogResult.OK Then Exit Sub
        homebackactiver = ColorDialog6.Color.R
        homebackactiveg = ColorDialog6.Color.G
        homebackactiveb = ColorDialog6.Color.B

        ' The fields are already set, so each TextChanged that fires here rebuilds
        ' homeplayer.BackColor from the complete new colour.
        Homebackr.Text = homebackactiver
        Homebackg.Text = homebackactiveg
        Homebackb.Text = homebackactiveb

        ' Covers the case where the picked colour matches the boxes and no TextChanged handler
        ' ran.
        homeplayer.BackColor = Color.FromArgb(homebackactiver, homebackactiveg, homebackactiveb)
        Cleardepth()
    End Sub


End Class
