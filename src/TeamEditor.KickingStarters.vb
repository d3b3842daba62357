' Edits the kicking-unit starters and the third starter slot of other position groups on the team
' form. Double-clicking the kicker, punter or kickoff-specialist starter label calls Cleardepth,
' sets editPOS1 to K, P or KOS, and refills editNAME1 with one "name [stats]" entry per usable
' kicking roster row. It then preselects the current starter and shows the editor. editPOS1.Text
' is the shared state that tells the editNAME3 handler which group's labels to write. That handler
' recovers the bare name by cutting each entry at " [".
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only for WR A, DB, LB, DL or OL in editPOS1; for K, P, KOS or anything else it changes
    ''' nothing. Picking "(none)" empties slot 3, and picking a player fills slot 3 and resets any
    ''' other slot's combo that already shows the same name.
    ''' </summary>
    Private Sub editNAME3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME3.SelectedIndexChanged
        If editPOS1.Text = "WR A" Then
            If editNAME3.SelectedItem = "(none)" Then
                WRstarter3.Text = "(none)"
            Else
                ' Keeps only the text before " [", so "Lee [88 OVR]" stores "Lee". An item without
                ' " [" makes IndexOf return -1, and Substring then throws
                ' ArgumentOutOfRangeException.
                WRstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))
                ' Wide receivers are checked against slots 1 and 2 only, so a clash is cleared in
                ' the other combo rather than in slot 3.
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
                ' DB, LB and DL compare slot 3 with slots 1, 2 and 4, so a name can stay in only
                ' one of those four slots.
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
                ' The offensive line has five slots, so slot 3 is compared with 1, 2, 4 and 5.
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
    End Sub

    ''' <summary>
    ''' Fills editNAME1 with kickers whose name and long value are longer than one character. Each
    ''' entry shows the short, mid and long ratings and the long value; for example "Lee [90/80/70
    ''' 55LG ]".
    ''' </summary>
    Private Sub Kstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "K"
        editNAME1.Items.Clear()
        Dim lowerLimit_part1 As String = ""
        ' The roster names are snapshotted here and compared with the starter label when choosing
        ' the preselection.
        Dim K1name1 As String = K1name.Text
        Dim K2name1 As String = K2name.Text
        Dim K3name1 As String = K3name.Text
        Dim K4name1 As String = K4name.Text
        Dim K5name1 As String = K5name.Text


        ' Copies roadplayer's colours onto the clicked label so it shows as the slot being edited.
        Kstarter1.ForeColor = roadplayer.ForeColor
        Kstarter1.BackColor = roadplayer.BackColor


        ' Uses And, so both lengths are always evaluated. A one-character or empty name, or a long
        ' value of one character, leaves that row out of the list.
        If K1name.Text.Length > 1 And K1lg.Text.Length > 1 Then
            editNAME1.Items.Add(K1name.Text & " [" & K1short.Text & "/" & K1mid.Text & "/" & K1long.Text & " " & K1lg.Text & "LG ]")
        End If

        If K2name.Text.Length > 1 And K2lg.Text.Length > 1 Then
            editNAME1.Items.Add(K2name.Text & " [" & K2short.Text & "/" & K2mid.Text & "/" & K2long.Text & " " & K2lg.Text & "LG ]")
        End If

        If K3name.Text.Length > 1 And K3lg.Text.Length > 1 Then
            editNAME1.Items.Add(K3name.Text & " [" & K3short.Text & "/" & K3mid.Text & "/" & K3long.Text & " " & K3lg.Text & "LG ]")
        End If

        If K4name.Text.Length > 1 And K4lg.Text.Length > 1 Then
            editNAME1.Items.Add(K4name.Text & " [" & K4short.Text & "/" & K4mid.Text & "/" & K4long.Text & " " & K4lg.Text & "LG ]")
        End If

        If K5name.Text.Length > 1 And K5lg.Text.Length > 1 Then
            editNAME1.Items.Add(K5name.Text & " [" & K5short.Text & "/" & K5mid.Text & "/" & K5long.Text & " " & K5lg.Text & "LG ]")
        End If

        ' The first matching roster row wins, so duplicate names select row 1 over row 5. The
        ' rebuilt string must equal the added entry character for character for the selection to
        ' land. A name match whose long value is too short falls through to the next row.
        If Kstarter1.Text = K1name1 And K1lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K1name.Text & " [" & K1short.Text & "/" & K1mid.Text & "/" & K1long.Text & " " & K1lg.Text & "LG ]"
        ElseIf Kstarter1.Text = K2name1 And K2lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K2name.Text & " [" & K2short.Text & "/" & K2mid.Text & "/" & K2long.Text & " " & K2lg.Text & "LG ]"
        ElseIf Kstarter1.Text = K3name1 And K3lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K3name.Text & " [" & K3short.Text & "/" & K3mid.Text & "/" & K3long.Text & " " & K3lg.Text & "LG ]"
        ElseIf Kstarter1.Text = K4name1 And K4lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K4name.Text & " [" & K4short.Text & "/" & K4mid.Text & "/" & K4long.Text & " " & K4lg.Text & "LG ]"
        ElseIf Kstarter1.Text = K5name1 And K5lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K5name.Text & " [" & K5short.Text & "/" & K5mid.Text & "/" & K5long.Text & " " & K5lg.Text & "LG ]"
        Else
            ' When the starter matches no row, the first entry is chosen; an empty list leaves
            ' nothing selected.
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0
            End If
        End If
        ' Catches selections that missed. For example, an empty starter label matches an empty
        ' K1name with a two-digit long value, but no entry was added for that row, so the
        ' SelectedItem assignment leaves the index at -1 and the first entry is chosen here.
        If editNAME1.SelectedIndex < 0 AndAlso editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0

        ' The editor is shown only after the list and selection are in place.
        editNAME1.Visible = True
        editPOS1.Visible = True

    End Sub

    ''' <summary>
    ''' Punters are listed by name length alone, with the punt combo's current choice in brackets. A
    ''' Nothing SelectedItem concatenates as empty, giving "Lee []".
    ''' </summary>
    Private Sub Pstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "P"
        editNAME1.Items.Clear()
        Dim lowerLimit_part1 As String = ""
        Dim K1name1 As String = K1name.Text
        Dim K2name1 As String = K2name.Text
        Dim K3name1 As String = K3name.Text
        Dim K4name1 As String = K4name.Text
        Dim K5name1 As String = K5name.Text


        Pstarter1.ForeColor = roadplayer.ForeColor
        Pstarter1.BackColor = roadplayer.BackColor

        If K1name.Text.Length > 1 Then
            editNAME1.Items.Add(K1name.Text & " [" & K1punt.SelectedItem & "]")
        End If

        If K2name.Text.Length > 1 Then
            editNAME1.Items.Add(K2name.Text & " [" & K2punt.SelectedItem & "]")
        End If

        If K3name.Text.Length > 1 Then
            editNAME1.Items.Add(K3name.Text & " [" & K3punt.SelectedItem & "]")
        End If

        If K4name.Text.Length > 1 Then
            editNAME1.Items.Add(K4name.Text & " [" & K4punt.SelectedItem & "]")
        End If

        If K5name.Text.Length > 1 Then
            editNAME1.Items.Add(K5name.Text & " [" & K5punt.SelectedItem & "]")
        End If

        ' There is no stat condition, so any name match rebuilds the same string that was added;
        ' only names of one character or fewer were skipped.
        If Pstarter1.Text = K1name1 Then
            editNAME1.SelectedItem = K1name.Text & " [" & K1punt.SelectedItem & "]"
        ElseIf Pstarter1.Text = K2name1 Then
            editNAME1.SelectedItem = K2name.Text & " [" & K2punt.SelectedItem & "]"
        ElseIf Pstarter1.Text = K3name1 Then
            editNAME1.SelectedItem = K3name.Text & " [" & K3punt.SelectedItem & "]"
        ElseIf Pstarter1.Text = K4name1 Then
            editNAME1.SelectedItem = K4name.Text & " [" & K4punt.SelectedItem & "]"
        ElseIf Pstarter1.Text = K5name1 Then
            editNAME1.SelectedItem = K5name.Text & " [" & K5punt.SelectedItem & "]"
        Else
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0
            End If
        End If
        ' Recovers when the matched row was skipped, for example an empty starter equal to an
        ' empty name, by falling back to the first entry.
        If editNAME1.SelectedIndex < 0 AndAlso editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0

        editNAME1.Visible = True
        editPOS1.Visible = True

    End Sub

    ''' <summary>
    ''' Kickoff specialists are listed with their touchback value as a percentage, for example "Lee
    ''' [65% TB]".
    ''' </summary>
    Private Sub KOSstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KOSstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "KOS"
        editNAME1.Items.Clear()
        Dim lowerLimit_part1 As String = ""
        Dim K1name1 As String = K1name.Text
        Dim K2name1 As String = K2name.Text
        Dim K3name1 As String = K3name.Text
        Dim K4name1 As String = K4name.Text
        Dim K5name1 As String = K5name.Text


        KOSstarter1.ForeColor = roadplayer.ForeColor
        KOSstarter1.BackColor = roadplayer.BackColor


        ' The touchback text needs only one character, unlike the kicker's long value, which needs
        ' two; the name still needs two.
        If K1name.Text.Length > 1 And K1tb.Text.Length > 0 Then
            editNAME1.Items.Add(K1name.Text & " [" & K1tb.Text & "% TB]")
        End If

        If K2name.Text.Length > 1 And K2tb.Text.Length > 0 Then
            editNAME1.Items.Add(K2name.Text & " [" & K2tb.Text & "% TB]")
        End If

        If K3name.Text.Length > 1 And K3tb.Text.Length > 0 Then
            editNAME1.Items.Add(K3name.Text & " [" & K3tb.Text & "% TB]")
        End If

        If K4name.Text.Length > 1 And K4tb.Text.Length > 0 Then
            editNAME1.Items.Add(K4name.Text & " [" & K4tb.Text & "% TB]")
        End If

        If K5name.Text.Length > 1 And K5tb.Text.Length > 0 Then
            editNAME1.Items.Add(K5name.Text & " [" & K5tb.Text & "% TB]")
        End If

        ' The match checks names only. A starter whose row had an empty touchback text rebuilds an
        ' entry that was never added, and the fallback below then picks the first entry.
        If KOSstarter1.Text = K1name1 Then
            editNAME1.SelectedItem = K1name.Text & " [" & K1tb.Text & "% TB]"
        ElseIf KOSstarter1.Text = K2name1 Then
            editNAME1.SelectedItem = K2name.Text & " [" & K2tb.Text & "% TB]"
        ElseIf KOSstarter1.Text = K3name1 Then
            editNAME1.SelectedItem = K3name.Text & " [" & K3tb.Text & "% TB]"
        ElseIf KOSstarter1.Text = K4name1 Then
            editNAME1.SelectedItem = K4name.Text & " [" & K4tb.Text & "% TB]"
        ElseIf KOSstarter1.Text = K5name1 Then
            editNAME1.SelectedItem = K5name.Text & " [" & K5tb.Text & "% TB]"
        Else
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0
            End If
        End If
        ' Guarantees a selection whenever at least one kicking player qualified.
        If editNAME1.SelectedIndex < 0 AndAlso editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0

        editNAME1.Visible = True
        editPOS1.Visible = True

    End Sub


End Class
