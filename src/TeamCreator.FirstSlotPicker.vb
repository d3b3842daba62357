' Builds a team in a Windows form: the first depth-chart picker fills the first starter label of
' whichever position group is shown, and the colour text boxes and dialogs feed RGB components
' into fields that colour preview controls. Picker text is cut before " [" to get the starter
' name. When that name matches another slot in the same group, the other slot's picker is reset to
' "(none)". After any slot change, CalcRatings runs. Colour text is clamped to 0–255 before
' Color.FromArgb, and a dialog pick is written back into the boxes so that their TextChanged
' handlers rebuild the preview.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' editPOS1 names the position group that slot 1 is editing, and each branch updates only that
    ''' group's first starter label.
    ''' </summary>
    Private Sub editNAME1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editNAME1.SelectedIndexChanged


        ' The QB, K, P and KOS branches copy the name directly, with no "(none)" case and no
        ' duplicate check against other slots.
        If editPOS1.Text = "QB" Then

            ' Keeps the text before " [", so an item such as "Smith [x]" shows as "Smith" on the
            ' label.
            QBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))


        ElseIf editPOS1.Text = "K" Then

            Kstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))


        ElseIf editPOS1.Text = "P" Then

            Pstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))

        ElseIf editPOS1.Text = "KOS" Then

            KOSstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))

        ElseIf editPOS1.Text = "RB A" Then


            ' "(none)" holds no " [" marker, so it is tested first and copied as is rather than
            ' cut.
            If editNAME1.SelectedItem = "(none)" Then

                RBstarter1.Text = "(none)"

            Else

                RBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))

                ' The new name is compared with the group's other starter labels, and a match
                ' resets that slot's picker to "(none)". Slot 1 keeps the player and the other
                ' slot is emptied.
                If RBstarter1.Text = RBstarter2.Text Then


                    editNAME2.SelectedItem = "(none)"

                End If
            End If

        ElseIf editPOS1.Text = "WR A" Then


            If editNAME1.SelectedItem = "(none)" Then

                WRstarter1.Text = "(none)"

            Else

                WRstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))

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

                ' Each test compares only with slot 1, so the order in which slots 3, 4, 2 and 5
                ' are checked does not change the result.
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
        ' Runs after every selection, including when editPOS1 matches no branch, so the ratings
        ' follow the current starters.
        CalcRatings()
    End Sub

    Private Sub accentG_TextChanged(sender As Object, e As EventArgs) Handles accentG.TextChanged
        ' An empty box counts as 0 and does not keep the previous component.
        If accentG.Text = "" Then
            namebackaccentG = 0

        Else
            ' CInt accepts only numeric text. An empty box is handled above. Text that is not a
            ' whole number leaves the stored component as it was.
            Dim parsed As Integer
            If Integer.TryParse(accentG.Text, parsed) Then
                If parsed > 255 Then

                    ' Assigning 255 turns into the text "255". Because the text changes, this handler
                    ' runs again and stores 255. Values outside 0 to 255 are clamped here, because
                    ' Color.FromArgb accepts only 0 to 255 for each component.
                    accentG.Text = 255

                ElseIf parsed < 0 Then

                    accentG.Text = 0

                End If

                ' After a clamp, the nested handler call has already stored the limit, and this
                ' line reads the same clamped text again.
                namebackaccentG = CInt(accentG.Text)
            End If
        End If

        ' The red and blue components come from fields that their own handlers keep, so one
        ' changed box gives a full colour. accentSTARTERS copies the result so the depth view
        ' matches.
        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        accentSTARTERS.BackColor = Accent.BackColor
        Accent.Refresh()

    End Sub

    Private Sub accentB_TextChanged(sender As Object, e As EventArgs) Handles accentB.TextChanged
        If accentB.Text = "" Then
            namebackaccentB = 0

        Else
            ' Val reads the leading number and ignores the rest, so "300x" counts as 300 and text
            ' with no number counts as 0.
            If Val(accentB.Text) > 255 Then

                accentB.Text = 255

            End If

            ' Math.Max clamps negatives to 0 for storage only, so "-5" stays in the box while 0 is
            ' stored. CInt rounds fractions, for example 12.6 becomes 13.
            namebackaccentB = CInt(Math.Max(0, Val(accentB.Text)))
        End If

        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        accentSTARTERS.BackColor = Accent.BackColor
        Accent.Refresh()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' SelectedIndex must be a valid item index, so each upper bound limits the random pick for
        ' its list.
        offpstyle.SelectedIndex = Dice.Next(0, 5)
        defpstyle.SelectedIndex = Dice.Next(0, 2)
        blitzstyle.SelectedIndex = Dice.Next(0, 3)

    End Sub


    ''' <summary>
    ''' Copies the team name and the chosen colours from the editing controls to the depth-chart
    ''' labels, then calls Cleardepth.
    ''' </summary>
    Sub TransferToDepth()

        nameSTARTERS.Text = Teamname.Text
        nameSTARTERS.ForeColor = teamcolors.ForeColor
        nameSTARTERS.BackColor = teamcolors.BackColor
        accentSTARTERS.BackColor = Accent.BackColor
        QBstarter1.BackColor = homeplayer.BackColor

        Cleardepth()


    End Sub

    Private Sub ThirdFore_Click(sender As Object, e As EventArgs) Handles ThirdFore.Click
        ' On Cancel the colour is left as it is.
        If ColorDialog8.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' All three fields are set before any box is written, because each box's TextChanged
        ' handler writes all three stored fields back into the boxes. If G were still the old
        ' value when R's handler ran, it would overwrite the new G box.
        thirdforeactiver = ColorDialog8.Color.R
        thirdforeactiveg = ColorDialog8.Color.G
        thirdforeactiveb = ColorDialog8.Color.B

        ' Writing a box raises its TextChanged handler, which reads the text, stores it and
        ' repaints thirdplayer, so these lines also refresh the preview.
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb

        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)

    End Sub

    Private Sub ThirdBack_Click(sender As Object, e As EventArgs) Handles ThirdBack.Click
        If ColorDialog9.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' As with the foreground, all three back components are stored before the boxes change, so
        ' that ThirdbackR's handler writes current values into its two neighbours.
        thirdbackactiveR = ColorDialog9.Color.R
        thirdbackactiveG = ColorDialog9.Color.G
        thirdbackactiveB = ColorDialog9.Color.B

        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB

        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)

    End Sub

    ''' <summary>
    ''' Parses like accentG: text that is not a whole number leaves the stored red unchanged, and
    ''' out-of-range numbers are clamped by rewriting the box, which runs this handler again.
    ''' </summary>
    Private Sub thirdforer_TextChanged(sender As Object, e As EventArgs) Handles thirdforer.TextChanged
        If thirdforer.Text = "" Then
            thirdforeactiver = 0

        Else
            Dim parsed As Integer
            If Integer.TryParse(thirdforer.Text, parsed) Then
                If parsed > 255 Then

                    thirdforer.Text = 255

                ElseIf parsed < 0 Then

                    thirdforer.Text = 0

                End If

                thirdforeactiver = CInt(thirdforer.Text)
            End If
        End If
        ' Writing all three stored values back keeps the boxes and fields in step. Text that
        ' failed to parse is replaced by the last stored red, for example "1a" turns back into
        ' "120" when 120 was stored.
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb
        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        thirdplayer.Refresh()
    End Sub
    Private Sub thirdforeG_TextChanged(sender As Object, e As EventArgs) Handles thirdforeG.TextChanged
        If thirdforeG.Text = "" Then
            thirdforeactiveg = 0

        Else
            ' Uses Val rather than TryParse, so a partly numeric entry such as "40x" stores 40 and
            ' is then rewritten to "40" below.
            If Val(thirdforeG.Text) > 255 Then

                thirdforeG.Text = 255

            End If

            thirdforeactiveg = CInt(Math.Max(0, Val(thirdforeG.Text)))
        End If
        thirdforer.Text = thirdforeactiver
            thirdforeG.Text = thirdforeactiveg
            ThirdforeB.Text = thirdforeactiveb
            thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        thirdplayer.Refresh()
    End Sub
    Private Sub ThirdforeB_TextChanged(sender As Object, e As EventArgs) Handles ThirdforeB.TextChanged
        If ThirdforeB.Text = "" Then
            thirdforeactiveb = 0

        Else
            ' Same clamping as green: above 255 the box is rewritten, and the nested call stores
            ' 255.
            If Val(ThirdforeB.Text) > 255 Then

                ThirdforeB.Text = 255

            End If

            thirdforeactiveb = CInt(Math.Max(0, Val(ThirdforeB.Text)))
        End If
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb
        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        thirdplayer.Refresh()
    End Sub

    ''' <summary>
    ''' Back-colour red follows the Val-based path of the green and blue foreground handlers, and
    ''' then writes the stored back colour into all three boxes.
    ''' </summary>
    Private Sub ThirdbackR_TextChanged(sender As Object, e As EventArgs) Handles ThirdbackR.TextChanged
        If ThirdbackR.Text = "" Then
            thirdbackactiveR = 0

        Else
            If Val(ThirdbackR.Text) > 255 Then

                ThirdbackR.Text = 255

            End If

            thirdbackactiveR = CInt(Math.Max(0, Val(ThirdbackR.Text)))
        End If

        ' ThirdbackG and ThirdbackB receive their stored values here, so a dialog pick or a red
        ' edit leaves all three boxes matching the colour on thirdplayer.
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
        thirdplayer.Refresh()
    End Sub

End Class
