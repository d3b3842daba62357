' Partial code of a Windows Forms team editor. It fills the depth chart's first starter slots from
' the first name picker, keeps accent and third-player colours in line with their text boxes, and
' picks random play styles. TransferToDepth copies the team name and colours to the depth chart,
' then calls Cleardepth to hide the pickers and reset the label colours. The colour handlers keep
' each RGB component in a form field. Every rebuilt Color is made from all three stored fields, so
' a component not being edited keeps its last value.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the five name and position picker pairs and repaints every starter label in the
    ''' colours homeplayer has at the time of the call, so a colour change on homeplayer shows on
    ''' the depth chart only after this runs again.
    ''' </summary>
    Public Sub Cleardepth()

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

        QBstarter1.BackColor = homeplayer.BackColor
        RBstarter1.BackColor = homeplayer.BackColor
        WRstarter1.BackColor = homeplayer.BackColor
        OLstarter1.BackColor = homeplayer.BackColor
        DBstarter1.BackColor = homeplayer.BackColor
        LBstarter1.BackColor = homeplayer.BackColor
        DLstarter1.BackColor = homeplayer.BackColor
        Kstarter1.BackColor = homeplayer.BackColor
        Pstarter1.BackColor = homeplayer.BackColor
        KOSstarter1.BackColor = homeplayer.BackColor
        KRstarter1.BackColor = homeplayer.BackColor
        PRstarter1.BackColor = homeplayer.BackColor
        RBstarter2.BackColor = homeplayer.BackColor
        WRstarter2.BackColor = homeplayer.BackColor
        OLstarter2.BackColor = homeplayer.BackColor
        DBstarter2.BackColor = homeplayer.BackColor
        LBstarter2.BackColor = homeplayer.BackColor
        DLstarter2.BackColor = homeplayer.BackColor
        KRstarter2.BackColor = homeplayer.BackColor
        PRstarter2.BackColor = homeplayer.BackColor
        WRstarter3.BackColor = homeplayer.BackColor
        OLstarter3.BackColor = homeplayer.BackColor
        DBstarter3.BackColor = homeplayer.BackColor
        LBstarter3.BackColor = homeplayer.BackColor
        DLstarter3.BackColor = homeplayer.BackColor
        OLstarter4.BackColor = homeplayer.BackColor
        DBstarter4.BackColor = homeplayer.BackColor
        LBstarter4.BackColor = homeplayer.BackColor
        DLstarter4.BackColor = homeplayer.BackColor
        OLstarter5.BackColor = homeplayer.BackColor

        QBstarter1.ForeColor = homeplayer.ForeColor
        RBstarter1.ForeColor = homeplayer.ForeColor
        WRstarter1.ForeColor = homeplayer.ForeColor
        OLstarter1.ForeColor = homeplayer.ForeColor
        DBstarter1.ForeColor = homeplayer.ForeColor
        LBstarter1.ForeColor = homeplayer.ForeColor
        DLstarter1.ForeColor = homeplayer.ForeColor
        Kstarter1.ForeColor = homeplayer.ForeColor
        Pstarter1.ForeColor = homeplayer.ForeColor
        KOSstarter1.ForeColor = homeplayer.ForeColor
        KRstarter1.ForeColor = homeplayer.ForeColor
        PRstarter1.ForeColor = homeplayer.ForeColor
        RBstarter2.ForeColor = homeplayer.ForeColor
        WRstarter2.ForeColor = homeplayer.ForeColor
        OLstarter2.ForeColor = homeplayer.ForeColor
        DBstarter2.ForeColor = homeplayer.ForeColor
        LBstarter2.ForeColor = homeplayer.ForeColor
        DLstarter2.ForeColor = homeplayer.ForeColor
        KRstarter2.ForeColor = homeplayer.ForeColor
        PRstarter2.ForeColor = homeplayer.ForeColor
        WRstarter3.ForeColor = homeplayer.ForeColor
        OLstarter3.ForeColor = homeplayer.ForeColor
        DBstarter3.ForeColor = homeplayer.ForeColor
        LBstarter3.ForeColor = homeplayer.ForeColor
        DLstarter3.ForeColor = homeplayer.ForeColor
        OLstarter4.ForeColor = homeplayer.ForeColor
        DBstarter4.ForeColor = homeplayer.ForeColor
        LBstarter4.ForeColor = homeplayer.ForeColor
        DLstarter4.ForeColor = homeplayer.ForeColor
        OLstarter5.ForeColor = homeplayer.ForeColor
    End Sub
    ''' <summary>
    ''' editPOS1's text chooses which slot-1 label receives the picked name, and only exact matches
    ''' such as "RB A" or "OL" do anything. The shown name is the item text up to " [", so "John
    ''' Smith [85]" becomes "John Smith". For QB, K, P and KOS there is no "(none)" branch, so the
    ''' item must contain " [". Otherwise IndexOf gives -1 and Substring throws.
    ''' </summary>
    Private Sub editNAME1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME1.SelectedIndexChanged

        If editPOS1.Text = "QB" Then

            QBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "K" Then
            Kstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "P" Then
            Pstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))

        ElseIf editPOS1.Text = "KOS" Then
            KOSstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
        ElseIf editPOS1.Text = "RB A" Then
            ' "(none)" has no " [", so it is copied as it is, not cut.
            If editNAME1.SelectedItem = "(none)" Then
                RBstarter1.Text = "(none)"
            Else
                RBstarter1.Text = editNAME1.SelectedItem.substring(0, editNAME1.SelectedItem.indexof(" ["))
                ' Duplicates are found by comparing label text only. If the new slot-1 player
                ' already fills slot 2, picker 2 is set to "(none)", so one name never starts
                ' twice at a position. Two different players with the same name also count as a
                ' match.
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
                ' Offensive line has five slots, so slots 2 through 5 are each checked on their
                ' own. Each match resets only its own picker.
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
        ' Ratings are recalculated after every selection, even when editPOS1 matched no position
        ' and nothing changed.
        CalcRatings()
    End Sub
    Private Sub accentG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accentG.TextChanged
        If accentG.Text = "" Then
            ' An empty box counts as 0, so clearing the field gives a valid colour and does not
            ' throw.
            namebackaccentG = 0
        Else
            ' Val reads pasted letters as 0, and CInt rounds fractions to even, so "2.5" gives 2
            ' and "3.5" gives 4. Both bounds are clamped here, since Color.FromArgb accepts only 0
            ' to 255 per component.
            If Val(accentG.Text) > 255 Then
                ' Setting Text to a new value raises TextChanged again, and that inner pass sees
                ' "255". For example, typing "300" ends with the box showing 255 and the field
                ' holding 255.
                accentG.Text = 255
            End If
            namebackaccentG = CInt(Math.Max(0, Val(accentG.Text)))
        End If
        ' Red comes from namebackaccentR as stored by earlier edits, and green and blue come from
        ' their fields. Only the component being edited is read fresh.
        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        Accent.Refresh()
        ' Copied so the depth chart's accent strip matches the editor swatch without a separate
        ' update.
        accentSTARTERS.BackColor = Accent.BackColor
    End Sub

    ''' <summary>
    ''' Same clamping and rounding as the green handler, applied to the blue component.
    ''' </summary>
    Private Sub accentB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accentB.TextChanged
        If accentB.Text = "" Then
            namebackaccentB = 0
        Else
            If Val(accentB.Text) > 255 Then
                accentB.Text = 255
            End If
            namebackaccentB = CInt(Math.Max(0, Val(accentB.Text)))
        End If
        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        Accent.Refresh()
        accentSTARTERS.BackColor = Accent.BackColor
    End Sub

    ''' <summary>
    ''' The upper bounds 5, 2 and 3 must stay within the item counts of offpstyle, defpstyle and
    ''' blitzstyle, because SelectedIndex rejects an index past the last item.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        offpstyle.SelectedIndex = Dice.Next(0, 5)
        defpstyle.SelectedIndex = Dice.Next(0, 2)
        blitzstyle.SelectedIndex = Dice.Next(0, 3)
    End Sub
    ''' <summary>
    ''' Brings the depth chart header in line with the editor's current name, team colours and
    ''' accent. Call it whenever those may have changed before the depth chart is shown.
    ''' </summary>
    Public Sub TransferToDepth()
        nameSTARTERS.Text = Teamname.Text
        nameSTARTERS.ForeColor = teamcolors.ForeColor
        nameSTARTERS.BackColor = teamcolors.BackColor
        accentSTARTERS.BackColor = Accent.BackColor

        QBstarter1.BackColor = homeplayer.BackColor

        ' Runs last so the starter labels are recoloured from homeplayer and no picker stays
        ' visible from an earlier edit.
        Cleardepth()

    End Sub
    Private Sub ThirdFore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdFore.Click
        ' On Cancel the colour is left as it is.
        If ColorDialog8.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The three fields are stored before any text box is written. Writing thirdforer.Text
        ' raises thirdforer_TextChanged, which rebuilds the colour from thirdforeactiveg and
        ' thirdforeactiveb, so those must already hold the new values.
        thirdforeactiver = ColorDialog8.Color.R
        thirdforeactiveg = ColorDialog8.Color.G
        thirdforeactiveb = ColorDialog8.Color.B
        thirdforer.Text = thirdforeactiver
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb
        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
    End Sub

    ''' <summary>
    ''' Mirrors the dialog colour into the background fields and text boxes, then applies it
    ''' straight to thirdplayer. On Cancel nothing changes.
    ''' </summary>
    Private Sub ThirdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdBack.Click
        If ColorDialog9.ShowDialog() <> DialogResult.OK Then Exit Sub
        thirdbackactiveR = ColorDialog9.Color.R
        thirdbackactiveG = ColorDialog9.Color.G
        thirdbackactiveB = ColorDialog9.Color.B
        ThirdbackR.Text = thirdbackactiveR
        ThirdbackG.Text = thirdbackactiveG
        ThirdbackB.Text = thirdbackactiveB
        thirdplayer.BackColor = Color.FromArgb(thirdbackactiveR, thirdbackactiveG, thirdbackactiveB)
    End Sub

    ''' <summary>
    ''' Edits to the red foreground box are normalised and shown on thirdplayer at once. Green and
    ''' blue come from the stored fields.
    ''' </summary>
    Private Sub thirdforer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thirdforer.TextChanged
        If thirdforer.Text = "" Then
            thirdforeactiver = 0
        Else


            ' Values above 255 are cut to 255, and Math.Max below lifts negatives to 0. For
            ' example, "-7" gives 0, "abc" reads as 0, and "12abc" reads as 12.
            If Val(thirdforer.Text) > 255 Then
                thirdforer.Text = 255
            End If
            thirdforeactiver = CInt(Math.Max(0, Val(thirdforer.Text)))
        End If

        ' The cleaned value is written back, so the box shows what is actually used ("-7" turns
        ' into "0"). The nested TextChanged this raises writes the same text again, so the updates
        ' settle after that pass.
        thirdforer.Text = thirdforeactiver
        ' The green and blue boxes are rewritten from their fields, so they always show the values
        ' that build the colour.
        thirdforeG.Text = thirdforeactiveg
        ThirdforeB.Text = thirdforeactiveb

        thirdplayer.ForeColor = Color.FromArgb(thirdforeactiver, thirdforeactiveg, thirdforeactiveb)
        ' Refresh repaints the label right away rather than waiting for the next paint cycle.
        thirdplayer.Refresh()

    End Sub

End Class
