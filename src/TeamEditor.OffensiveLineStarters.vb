Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the five offensive-line depth slots for editing. Each slot lists every lineman whose
    ''' name has two or more characters, showing run and pass blocking as 1, 0 or -1, with (none) at
    ''' the end. Each slot then preselects the lineman whose name equals that slot's starter text.
    ''' </summary>
    Private Sub OLstarter1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OLstarter1.DoubleClick
        ' Cleardepth runs before every other step in this handler, so for each control this
        ' handler assigns below, the value set here is the one left after it returns.
        Cleardepth()
        ' All five slots in this view are offensive line, whatever positions they showed before.
        editPOS1.Text = "OL"
        editPOS2.Text = "OL"
        editPOS3.Text = "OL"
        editPOS4.Text = "OL"
        editPOS5.Text = "OL"
        ' The lists are emptied before filling, so a second double-click does not stack a second
        ' copy of every lineman and of (none).
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()
        editNAME5.Items.Clear()

        ' The eight names are read once here and serve only as the Case values in the five slot
        ' blocks. The labels, both when added and when selected, read OLnname.Text directly.
        Dim oLx, oLy, oLz, oLa, oLb, oLc, oLd, oLe As String
        ' Names are captured even when they are shorter than two characters. An empty or
        ' one-letter name therefore still takes part in the Case matching of the slot blocks,
        ' although it never gets a list entry.
        oLx = OL1name.Text
        oLy = OL2name.Text
        oLz = OL3name.Text
        oLa = OL4name.Text
        oLb = OL5name.Text
        oLc = OL6name.Text
        oLd = OL7name.Text
        oLe = OL8name.Text
        ' pointvalue holds the run rating and pbvalue the pass rating of whichever lineman is
        ' being handled. Every block shares them, but each block sets both before building its
        ' label, so no earlier lineman's value carries into a later label.
        Dim pointvalue As Integer = 0
        ' Both start at 0, but that start value never reaches a label. Every Select Case that
        ' assigns them ends in Case Else, so each path sets 1, 0 or -1 before the value is used.
        Dim pbvalue As Integer = 0
        ' All five starter labels take roadplayer's colors, not only the one that was
        ' double-clicked.
        Me.OLstarter1.ForeColor = roadplayer.ForeColor
        ' Only ForeColor and BackColor are copied. This handler reads roadplayer and never changes
        ' it, so its current colors act as the source for all five starter labels.
        Me.OLstarter1.BackColor = roadplayer.BackColor
        Me.OLstarter2.ForeColor = roadplayer.ForeColor
        Me.OLstarter2.BackColor = roadplayer.BackColor
        Me.OLstarter3.ForeColor = roadplayer.ForeColor
        Me.OLstarter3.BackColor = roadplayer.BackColor
        Me.OLstarter4.ForeColor = roadplayer.ForeColor
        Me.OLstarter4.BackColor = roadplayer.BackColor
        Me.OLstarter5.ForeColor = roadplayer.ForeColor
        Me.OLstarter5.BackColor = roadplayer.BackColor

        ' Names shorter than two characters, empty ones included, are not added to any list. A
        ' list can therefore hold fewer than eight linemen, and an entry's index does not map to a
        ' roster number.
        If OL1name.Text.Length > 1 Then

            ' The rating comes from the list position: index 0 gives 1, index 1 gives 0, and
            ' anything else gives -1. That includes -1 when nothing is selected and any index of 2
            ' or more. This mapping is repeated for pass and for every lineman in both halves of
            ' the handler, and all copies must stay identical so the list entries and the
            ' preselected labels agree.
            Select Case OL1run.SelectedIndex
                ' Case 0 is the first item of OL1run. The rating depends only on where the
                ' selection sits in that list, not on the item's text.
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL1pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                ' Case Else also covers an OL1pass with nothing selected, where SelectedIndex is
                ' -1. A lineman with no pass setting is therefore listed with -1 as his pass
                ' value.
                Case Else : pbvalue = -1
            End Select

            ' Worked example: run index 0 and pass index 2 give " [1/-1 (R/P)]" after the name,
            ' and run index 1 with no pass selection gives " [0/-1 (R/P)]". Each lineman goes into
            ' all five lists in roster order, so every slot offers the same choices. Nothing here
            ' keeps one lineman from being picked in more than one slot.
            editNAME1.Items.Add(OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            ' Every list gets the identical string in the same order. An entry's index in one
            ' slot's list therefore refers to the same lineman as that index in the other four.
            editNAME2.Items.Add(OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' Each lineman block reads only its own name, run and pass controls. A copy that pointed
        ' at another lineman's lists would show that player's ratings under this name.
        If OL2name.Text.Length > 1 Then

            Select Case OL2run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            ' If lineman 1 is skipped for a one-letter name such as "A" and lineman 2 is "Bo",
            ' this entry lands at index 0 in all five lists. If both qualify, it lands at index 1.
            editNAME1.Items.Add(OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' Length > 1 lets a two-letter name such as "Ed" through and stops a single letter such as
        ' "E".
        If OL3name.Text.Length > 1 Then

            Select Case OL3run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            editNAME1.Items.Add(OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' Only the name length decides whether lineman 4 is listed, not his run or pass
        ' selections. A lineman with nothing selected in either box still appears, rated -1/-1.
        If OL4name.Text.Length > 1 Then

            Select Case OL4run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            editNAME1.Items.Add(OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' Each lineman needs his own add block here, his own captured name and his own Case branch
        ' in every one of the five slot blocks. A new lineman added to only some of these places
        ' would be listed but never preselected, or preselected but never listed.
        If OL5name.Text.Length > 1 Then

            Select Case OL5run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            editNAME1.Items.Add(OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' Only the length is tested, not the content. A name of two spaces has length 2 and is
        ' listed like any other name.
        If OL6name.Text.Length > 1 Then

            Select Case OL6run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            editNAME1.Items.Add(OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        If OL7name.Text.Length > 1 Then

            Select Case OL7run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            ' The & operator turns each Integer rating into its plain text, so a negative value
            ' keeps its sign. For example, run index 3 and pass index 1 give " [-1/0 (R/P)]".
            editNAME1.Items.Add(OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' When all eight linemen qualify, each list ends with nine entries: the linemen at indexes
        ' 0 to 7 and (none) at index 8.
        If OL8name.Text.Length > 1 Then

            Select Case OL8run.SelectedIndex
                Case 0 : pointvalue = 1
                Case 1 : pointvalue = 0
                Case Else : pointvalue = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0 : pbvalue = 1
                Case 1 : pbvalue = 0
                Case Else : pbvalue = -1
            End Select

            editNAME1.Items.Add(OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME2.Items.Add(OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME3.Items.Add(OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME4.Items.Add(OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")
            editNAME5.Items.Add(OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]")

        End If

        ' (none) goes in after all linemen and is added even when no lineman qualified. Every list
        ' therefore ends with it, and the Case Else selections below can always find it.
        editNAME1.Items.Add("(none)")
        ' Every lineman entry carries the bracketed suffix, so no lineman label can equal the bare
        ' "(none)" string. The fallback selections can therefore land only on this entry.
        editNAME2.Items.Add("(none)")
        editNAME3.Items.Add("(none)")
        editNAME4.Items.Add("(none)")
        editNAME5.Items.Add("(none)")


        ' Select Case checks the starter text against each captured name in order and stops at the
        ' first equal one. So when two linemen share a name, the slot is matched to the
        ' lower-numbered lineman and shows that player's ratings. Case Else is reached only when
        ' the starter text equals none of the eight captured names.
        Select Case OLstarter1.Text
            ' The starter text must equal the plain name exactly. A starter showing a full list
            ' label such as "Name [1/0 (R/P)]" equals no captured name and falls through to Case
            ' Else.
            Case oLx
                ' The ratings are computed again here rather than reused from the list-building
                ' pass. By this point pointvalue and pbvalue hold the values of the last lineman
                ' that qualified, not the values of the lineman this branch matched.
                Select Case OL1run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL1pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                ' The label rebuilt here must match the entry added to the list above character
                ' for character, because SelectedItem looks the item up by equality. Any change to
                ' the label format in the Items.Add lines has to be copied into every branch of
                ' all five slot blocks. Otherwise the rebuilt text no longer names an item in the
                ' list.
                editNAME1.SelectedItem = OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            ' Each branch pairs one captured name with the same lineman's controls, here oLy with
            ' OL2name, OL2run and OL2pass. If a branch mixes them, the slot gets a label that is
            ' not in its list, or one that carries another player's ratings.
            Case oLy
                Select Case OL2run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL2pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME1.SelectedItem = OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            ' For example, if OL3name and OL8name both equal OLstarter1.Text, this branch runs and
            ' the oLe branch is never reached, so slot 1 opens on lineman 3's entry.
            Case oLz
                Select Case OL3run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL3pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME1.SelectedItem = OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLa
                Select Case OL4run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL4pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                ' Setting SelectedItem does not add anything to the list. If the string matches no
                ' entry, the selection can stay at -1, and the check after End Select handles that
                ' case.
                editNAME1.SelectedItem = OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLb
                Select Case OL5run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL5pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME1.SelectedItem = OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLc
                Select Case OL6run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL6pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME1.SelectedItem = OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLd
                Select Case OL7run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL7pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME1.SelectedItem = OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLe
                Select Case OL8run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL8pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                ' Lineman 8 is tested last, so this branch runs only when the starter text differs
                ' from every one of oLx through oLd.
                editNAME1.SelectedItem = OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"

            ' A starter whose text equals no captured name opens the slot on (none) rather than on
            ' a lineman.
            Case Else : If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
        End Select
        ' A matched branch can still leave nothing selected. A lineman whose name is shorter than
        ' two characters is captured and can match the starter text, yet his label was never
        ' added, so the rebuilt label finds no item. This line catches that case and selects
        ' (none), which every list contains.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"

        ' Slot 2 follows the same rules as slot 1. The first equal name wins, and the rebuilt
        ' label must equal the entry that was added. Each slot block sets only its own editNAME,
        ' so the order of the five blocks does not change the result.
        Select Case OLstarter2.Text
            Case oLx
                ' pointvalue and pbvalue still hold whatever slot 1's matched branch left in them.
                ' Each slot 2 branch therefore sets both again from its own lineman's controls
                ' before building the label.
                Select Case OL1run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL1pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select

                ' All five lists were filled with the same entries, so this string is found in
                ' editNAME2 exactly as the slot 1 string was found in editNAME1.
                editNAME2.SelectedItem = OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLy
                Select Case OL2run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL2pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLz
                Select Case OL3run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL3pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLa
                Select Case OL4run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL4pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLb
                Select Case OL5run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL5pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLc
                Select Case OL6run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL6pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLd
                Select Case OL7run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL7pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLe
                Select Case OL8run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL8pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME2.SelectedItem = OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case Else : If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
        End Select
        ' When no name matches, Case Else has already chosen (none), SelectedIndex is no longer
        ' -1, and this line does nothing. It acts only after a matched branch whose label was
        ' never listed.
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"

        ' Slot 3 repeats the slot 1 rules against OLstarter3.Text and sets only editNAME3.
        Select Case OLstarter3.Text
            Case oLx
                ' Slot 3 can match the same lineman as slot 1 or slot 2. For example, if
                ' OLstarter1 and OLstarter3 show the same name, both lists open on that lineman's
                ' entry.
                Select Case OL1run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL1pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select

                editNAME3.SelectedItem = OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLy
                Select Case OL2run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL2pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLz
                Select Case OL3run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL3pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLa
                Select Case OL4run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL4pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLb
                Select Case OL5run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL5pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLc
                Select Case OL6run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL6pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLd
                Select Case OL7run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL7pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLe
                Select Case OL8run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL8pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME3.SelectedItem = OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case Else : If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
        End Select
        ' For example, take OL5name "X", too short to be listed, with OLstarter3 also "X" and no
        ' earlier name equal to "X". Case oLb matches, its label "X [...]" is not in editNAME3,
        ' and this line selects (none).
        If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"

        ' Slot 4 repeats the slot 1 rules against OLstarter4.Text and sets only editNAME4.
        Select Case OLstarter4.Text
            Case oLx
                Select Case OL1run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL1pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select

                editNAME4.SelectedItem = OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLy
                Select Case OL2run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL2pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLz
                Select Case OL3run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL3pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLa
                Select Case OL4run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL4pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLb
                Select Case OL5run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL5pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLc
                Select Case OL6run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL6pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLd
                Select Case OL7run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL7pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLe
                Select Case OL8run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL8pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME4.SelectedItem = OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case Else : If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
        End Select
        ' After this line editNAME4 always has a selection, because (none) is an entry in every
        ' list and the assignment finds it.
        If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"

        ' Slot 5 repeats the slot 1 rules against OLstarter5.Text and sets only editNAME5.
        Select Case OLstarter5.Text
            Case oLx
                Select Case OL1run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL1pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select

                editNAME5.SelectedItem = OL1name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLy
                Select Case OL2run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL2pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL2name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLz
                Select Case OL3run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL3pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL3name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLa
                Select Case OL4run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL4pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL4name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLb
                Select Case OL5run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL5pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL5name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLc
                Select Case OL6run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL6pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL6name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLd
                Select Case OL7run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL7pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL7name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case oLe
                Select Case OL8run.SelectedIndex
                    Case 0 : pointvalue = 1
                    Case 1 : pointvalue = 0
                    Case Else : pointvalue = -1
                End Select
                Select Case OL8pass.SelectedIndex
                    Case 0 : pbvalue = 1
                    Case 1 : pbvalue = 0
                    Case Else : pbvalue = -1
                End Select
                editNAME5.SelectedItem = OL8name.Text & " [" & pointvalue & "/" & pbvalue & " (R/P)]"
            Case Else : If editNAME5.Items.Count > 0 Then editNAME5.SelectedItem = "(none)"
        End Select
        ' Slot 5 gets the same guarantee. Once this line has run, all five lists have a selected
        ' entry before any of them is made visible.
        If editNAME5.SelectedIndex = -1 Then editNAME5.SelectedItem = "(none)"

        ' The slot editors are shown only after their lists and selections are in place, so they
        ' first appear already filled.
        editNAME1.Visible = True
        ' Each position box is shown together with its name list, so a slot never appears with
        ' only one of the two.
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True
        editNAME4.Visible = True
        editPOS4.Visible = True
        editNAME5.Visible = True
        ' This handler only fills and shows the slot editors. It does not copy any selection back
        ' into OLstarter1 through OLstarter5.
        editPOS5.Visible = True

    End Sub

End Class
