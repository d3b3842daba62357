Imports System.Data.OleDb
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles a double-click on the first starter box, but refills and preselects all five
    ''' offensive-line pickers. The eight roster slots come from vraw or hraw, chosen by saveisV.
    ''' </summary>
    Private Sub OLstarter1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles OLstarter1.DoubleClick
        ' Cleardepth runs before anything else here. This method then sets the five labels, the
        ' five item lists, the selections, the starter box colours and the visibility, so the
        ' final state of these comes from the steps below.
        Cleardepth()
        ' All five position labels read "OL" because every picker in this view offers the same
        ' lineman list.
        Me.editPOS1.Text = "OL"
        ' The labels are set before either branch runs. They read "OL" even when every roster slot
        ' is empty and each picker ends up offering only "(none)".
        Me.editPOS2.Text = "OL"
        Me.editPOS3.Text = "OL"
        Me.editPOS4.Text = "OL"
        Me.editPOS5.Text = "OL"
        ' Clearing first means repeated double-clicks rebuild the lists instead of appending
        ' duplicates.
        Me.editNAME1.Items.Clear()
        ' With the lists emptied, each picker's order is fixed by this call alone: the non-empty
        ' slots in slot order, then "(none)". All five pickers therefore have the same item at
        ' each index.
        Me.editNAME2.Items.Clear()
        Me.editNAME3.Items.Clear()
        Me.editNAME4.Items.Clear()
        Me.editNAME5.Items.Clear()

        ' saveisV picks which raw array supplies the roster and colours. Both branches use the
        ' same offsets and differ only in the array they read. A layout change must be made in
        ' both branches.
        If saveisV = True Then
            ' OL1 to OL8 hold the eight roster names in slot order. They are compared with the
            ' five starter boxes below, so a slot added or moved here must also be added to every
            ' match chain.
            Dim OL1 As String = vraw(469)
            ' The names are copied into locals once, but the add blocks and the selection text
            ' read the array again by index. Both must use the same offsets, or a starter can
            ' match one slot and build its selection text from another.
            Dim OL2 As String = vraw(474)
            Dim OL3 As String = vraw(479)
            Dim OL4 As String = vraw(484)
            Dim OL5 As String = vraw(489)
            Dim OL6 As String = vraw(494)
            Dim OL7 As String = vraw(499)
            Dim OL8 As String = vraw(504)
            ' In each selection chain, run and pas are assigned just before the text is built. The
            ' preselected text therefore uses the ratings of the slot that matched, never values
            ' left over from the add blocks or from another box's chain.
            Dim run As Integer = 0
            Dim pas As Integer = 0
            ' FromArgb takes red, green and blue: the foreground comes from entries 10 to 12 and
            ' the background from 7 to 9. All five starter boxes share one colour pair. Each entry
            ' is converted to Integer and must be 0 to 255, or FromArgb throws ArgumentException.
            Me.OLstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            ' Three-argument FromArgb gives an opaque colour with alpha 255. The array entries
            ' reach it through implicit conversion, which needs Option Strict off. If a conversion
            ' throws partway, the boxes coloured so far keep their new colours, the rest keep
            ' their old ones, and the lists stay empty.
            Me.OLstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            Me.OLstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            ' Boxes two to five read the same six entries as box one. Giving one box its own
            ' colour means changing its pair of lines in both branches.
            Me.OLstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            Me.OLstarter3.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            Me.OLstarter3.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            Me.OLstarter4.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            Me.OLstarter4.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            Me.OLstarter5.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            Me.OLstarter5.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' A name shorter than two characters counts as an empty slot and gets no list entry.
            ' Reading Length requires the entry to be non-Nothing. Each lineman takes five entries
            ' starting at 469: name, run rating, pass rating, then two that this method does not
            ' read. Slot k (1 to 8) has its name at 469 + 5*(k-1). For example, slot 3 has its
            ' name at 479 and its ratings at 480 and 481.
            If vraw(469).Length > 1 Then '1st
                ' Assigning to an Integer converts the rating string. Non-numeric text throws
                ' InvalidCastException and too large a number throws OverflowException, even
                ' though the list text below uses the raw string.
                run = vraw(470)
                ' pas is converted after run and before any Add. If entry 470 converts but 471
                ' throws, no item for slot 1 has been added to any picker yet.
                pas = vraw(471)
                ' All five pickers get the same entries in the same order. A name "Name" with
                ' ratings "80" and "72" becomes "Name [80/72 (R/P)]". Nothing here stops one
                ' lineman from being chosen in more than one picker.
                editNAME1.Items.Add(vraw(469) + " [" + vraw(470) + "/" + vraw(471) + " (R/P)]")
                ' Each concatenation makes a new string. SelectedItem finds items by equality, and
                ' String equality compares contents, so a separately built string with the same
                ' characters still selects the stored item.
                editNAME2.Items.Add(vraw(469) + " [" + vraw(470) + "/" + vraw(471) + " (R/P)]")
                editNAME3.Items.Add(vraw(469) + " [" + vraw(470) + "/" + vraw(471) + " (R/P)]")
                editNAME4.Items.Add(vraw(469) + " [" + vraw(470) + "/" + vraw(471) + " (R/P)]")
                editNAME5.Items.Add(vraw(469) + " [" + vraw(470) + "/" + vraw(471) + " (R/P)]")
            End If
            ' Slot 2 has its name at 474 and its ratings at 475 and 476, and entries 477 and 478
            ' are not read. Each slot is tested on its own, so an empty slot 1 does not stop slot
            ' 2 from being listed. It only moves slot 2 to index 0.
            If vraw(474).Length > 1 Then '2nd
                run = vraw(475)
                pas = vraw(476)
                editNAME1.Items.Add(vraw(474) + " [" + vraw(475) + "/" + vraw(476) + " (R/P)]")
                editNAME2.Items.Add(vraw(474) + " [" + vraw(475) + "/" + vraw(476) + " (R/P)]")
                editNAME3.Items.Add(vraw(474) + " [" + vraw(475) + "/" + vraw(476) + " (R/P)]")
                editNAME4.Items.Add(vraw(474) + " [" + vraw(475) + "/" + vraw(476) + " (R/P)]")
                editNAME5.Items.Add(vraw(474) + " [" + vraw(475) + "/" + vraw(476) + " (R/P)]")
            End If
            ' Slot 3 uses 479, 480 and 481. A slot's list index equals the number of non-empty
            ' slots before it. With slot 1 filled and slot 2 empty, slot 3 lands at index 1.
            If vraw(479).Length > 1 Then '3rd
                run = vraw(480)
                pas = vraw(481)
                editNAME1.Items.Add(vraw(479) + " [" + vraw(480) + "/" + vraw(481) + " (R/P)]")
                editNAME2.Items.Add(vraw(479) + " [" + vraw(480) + "/" + vraw(481) + " (R/P)]")
                editNAME3.Items.Add(vraw(479) + " [" + vraw(480) + "/" + vraw(481) + " (R/P)]")
                editNAME4.Items.Add(vraw(479) + " [" + vraw(480) + "/" + vraw(481) + " (R/P)]")
                editNAME5.Items.Add(vraw(479) + " [" + vraw(480) + "/" + vraw(481) + " (R/P)]")
            End If
            ' Slot 4 uses 484, 485 and 486. A name of exactly two characters passes the Length > 1
            ' test, and so does one made of two spaces. A one-character or empty name does not
            ' pass.
            If vraw(484).Length > 1 Then '4th
                run = vraw(485)
                pas = vraw(486)
                editNAME1.Items.Add(vraw(484) + " [" + vraw(485) + "/" + vraw(486) + " (R/P)]")
                editNAME2.Items.Add(vraw(484) + " [" + vraw(485) + "/" + vraw(486) + " (R/P)]")
                editNAME3.Items.Add(vraw(484) + " [" + vraw(485) + "/" + vraw(486) + " (R/P)]")
                editNAME4.Items.Add(vraw(484) + " [" + vraw(485) + "/" + vraw(486) + " (R/P)]")
                editNAME5.Items.Add(vraw(484) + " [" + vraw(485) + "/" + vraw(486) + " (R/P)]")
            End If
            ' Slot 5 uses 489, 490 and 491. The test looks only at the name, so a slot with a
            ' valid name but blank ratings still reaches the conversions. Converting an empty
            ' string to Integer throws InvalidCastException.
            If vraw(489).Length > 1 Then '5th
                run = vraw(490)
                pas = vraw(491)
                editNAME1.Items.Add(vraw(489) + " [" + vraw(490) + "/" + vraw(491) + " (R/P)]")
                editNAME2.Items.Add(vraw(489) + " [" + vraw(490) + "/" + vraw(491) + " (R/P)]")
                editNAME3.Items.Add(vraw(489) + " [" + vraw(490) + "/" + vraw(491) + " (R/P)]")
                editNAME4.Items.Add(vraw(489) + " [" + vraw(490) + "/" + vraw(491) + " (R/P)]")
                editNAME5.Items.Add(vraw(489) + " [" + vraw(490) + "/" + vraw(491) + " (R/P)]")
            End If
            ' Slot 6 uses 494, 495 and 496. When a slot's name is too short, the whole block is
            ' skipped, so its rating entries are never converted and may hold any text.
            If vraw(494).Length > 1 Then '6th
                run = vraw(495)
                pas = vraw(496)
                editNAME1.Items.Add(vraw(494) + " [" + vraw(495) + "/" + vraw(496) + " (R/P)]")
                editNAME2.Items.Add(vraw(494) + " [" + vraw(495) + "/" + vraw(496) + " (R/P)]")
                editNAME3.Items.Add(vraw(494) + " [" + vraw(495) + "/" + vraw(496) + " (R/P)]")
                editNAME4.Items.Add(vraw(494) + " [" + vraw(495) + "/" + vraw(496) + " (R/P)]")
                editNAME5.Items.Add(vraw(494) + " [" + vraw(495) + "/" + vraw(496) + " (R/P)]")
            End If
            ' Slot 7 uses 499, 500 and 501, following the same five-entry stride as the slots
            ' before it.
            If vraw(499).Length > 1 Then '7th
                run = vraw(500)
                pas = vraw(501)
                editNAME1.Items.Add(vraw(499) + " [" + vraw(500) + "/" + vraw(501) + " (R/P)]")
                editNAME2.Items.Add(vraw(499) + " [" + vraw(500) + "/" + vraw(501) + " (R/P)]")
                editNAME3.Items.Add(vraw(499) + " [" + vraw(500) + "/" + vraw(501) + " (R/P)]")
                editNAME4.Items.Add(vraw(499) + " [" + vraw(500) + "/" + vraw(501) + " (R/P)]")
                editNAME5.Items.Add(vraw(499) + " [" + vraw(500) + "/" + vraw(501) + " (R/P)]")
            End If
            ' Slot 8 uses 504, 505 and 506. Index 506 is the highest read in this method, so vraw
            ' must reach it. With all eight slots filled, each picker ends with nine items and
            ' "(none)" at index 8.
            If vraw(504).Length > 1 Then '8th
                run = vraw(505)
                pas = vraw(506)
                editNAME1.Items.Add(vraw(504) + " [" + vraw(505) + "/" + vraw(506) + " (R/P)]")
                editNAME2.Items.Add(vraw(504) + " [" + vraw(505) + "/" + vraw(506) + " (R/P)]")
                editNAME3.Items.Add(vraw(504) + " [" + vraw(505) + "/" + vraw(506) + " (R/P)]")
                editNAME4.Items.Add(vraw(504) + " [" + vraw(505) + "/" + vraw(506) + " (R/P)]")
                editNAME5.Items.Add(vraw(504) + " [" + vraw(505) + "/" + vraw(506) + " (R/P)]")
            End If
            ' "(none)" goes after the roster entries. It is present even when all eight slots are
            ' empty, and it is the fallback selection for a starter not found in any slot.
            editNAME1.Items.Add("(none)")
            ' "(none)" is added after the roster, so its index equals the number of listed slots.
            ' With slots 1, 2 and 4 filled, indexes 0 to 2 hold those slots and "(none)" sits at
            ' index 3.
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")
            editNAME5.Items.Add("(none)")
            ' Each starter box is matched by name against slots OL1 to OL8 in order, and the first
            ' equal slot wins. Two linemen with the same name therefore always resolve to the
            ' earlier slot. The <> "" test stops a blank starter box from matching an empty roster
            ' slot. A starter whose name has one character can match a slot here, but that slot
            ' was never added to the list, so no item gets selected.
            If OLstarter1.Text = OL1 And OLstarter1.Text <> "" Then
                ' The box holds only a bare name, while list items carry a rating suffix. This
                ' branch rebuilds the suffix from the same slot's entries so the two can meet. The
                ' name test uses VB string =, which follows Option Compare. Under the binary
                ' default, "abc" and "ABC" differ.
                run = vraw(470)
                ' Both ratings are converted again here. Only these fresh values feed the
                ' selection text, whatever the add blocks assigned earlier.
                pas = vraw(471)
                ' Setting SelectedItem only works when this rebuilt text exactly equals an added
                ' item. The list items use the raw rating strings, but this text goes through
                ' Integer and back. A rating stored as "075" comes back as "75", and then the
                ' starter is not preselected.
                Me.editNAME1.SelectedItem = vraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL2 And OLstarter1.Text <> "" Then
                ' Every slot name was read through Length in the add blocks, so OL2 here, like the
                ' other slot locals, is not Nothing. The comparison always sees real text.
                run = vraw(475)
                pas = vraw(476)
                ' For example, if box 1 holds the slot 2 name and entries 475 and 476 hold "81"
                ' and "64", run becomes 81 and pas 64. The text sought is that name followed by "
                ' [81/64 (R/P)]".
                Me.editNAME1.SelectedItem = vraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL3 And OLstarter1.Text <> "" Then
                ' If the same name sits in slots 2 and 3, a box holding it stops at the slot 2
                ' branch. Slot 3's ratings never reach this picker's selection.
                run = vraw(480)
                pas = vraw(481)
                ' Rounding also breaks the round trip. A rating "80.6" converts to 81, so the
                ' rebuilt "[81/..." no longer equals the listed "[80.6/..." and no item is
                ' selected.
                Me.editNAME1.SelectedItem = vraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL4 And OLstarter1.Text <> "" Then
                run = vraw(485)
                pas = vraw(486)
                ' Surrounding spaces are lost the same way. A rating " 80" converts to 80 and
                ' comes back as "80", so the text differs from the listed item.
                Me.editNAME1.SelectedItem = vraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL5 And OLstarter1.Text <> "" Then
                run = vraw(490)
                pas = vraw(491)
                ' A slot 5 match reads 490 and 491 for the suffix, the same entries its add block
                ' put into the list text.
                Me.editNAME1.SelectedItem = vraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL6 And OLstarter1.Text <> "" Then
                run = vraw(495)
                pas = vraw(496)
                ' A slot 6 match reads 495 and 496. The pattern is name index plus one for run and
                ' plus two for pass.
                Me.editNAME1.SelectedItem = vraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL7 And OLstarter1.Text <> "" Then
                run = vraw(500)
                pas = vraw(501)
                ' A slot 7 match reads 500 and 501 and builds from the name at 499.
                Me.editNAME1.SelectedItem = vraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL8 And OLstarter1.Text <> "" Then
                run = vraw(505)
                pas = vraw(506)
                ' Slot 8 is the last name tested. A box that matches none of the eight goes to the
                ' fallback below.
                Me.editNAME1.SelectedItem = vraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                ' The list always has at least the "(none)" entry at this point, so this selection
                ' has an item to land on.
                If Me.editNAME1.Items.Count > 0 Then
                    ' Only a blank box, or a name found in no slot, reaches this point. A name
                    ' that matches a slot but whose rebuilt text misses the list ends in its own
                    ' branch, so it does not fall back to "(none)".
                    Me.editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' The second box is matched on its own, with the same order and blank guard. If two
            ' boxes hold the same name, both pickers select that lineman.
            If OLstarter2.Text = OL1 And OLstarter2.Text <> "" Then
                ' Box 2's chain assigns run and pas afresh, so values from box 1's match do not
                ' carry into this text.
                run = vraw(470)
                pas = vraw(471)
                Me.editNAME2.SelectedItem = vraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL2 And OLstarter2.Text <> "" Then
                run = vraw(475)
                pas = vraw(476)
                Me.editNAME2.SelectedItem = vraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL3 And OLstarter2.Text <> "" Then
                run = vraw(480)
                pas = vraw(481)
                Me.editNAME2.SelectedItem = vraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL4 And OLstarter2.Text <> "" Then
                run = vraw(485)
                pas = vraw(486)
                Me.editNAME2.SelectedItem = vraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL5 And OLstarter2.Text <> "" Then
                run = vraw(490)
                pas = vraw(491)
                Me.editNAME2.SelectedItem = vraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL6 And OLstarter2.Text <> "" Then
                run = vraw(495)
                pas = vraw(496)
                Me.editNAME2.SelectedItem = vraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL7 And OLstarter2.Text <> "" Then
                run = vraw(500)
                pas = vraw(501)
                Me.editNAME2.SelectedItem = vraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL8 And OLstarter2.Text <> "" Then
                run = vraw(505)
                pas = vraw(506)
                Me.editNAME2.SelectedItem = vraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME2.Items.Count > 0 Then
                    ' Each picker has its own item list. Selecting "(none)" here does not change
                    ' the selection of any other picker.
                    Me.editNAME2.SelectedItem = "(none)"
                End If
            End If

            ' The third box follows the same first-match order over slots 1 to 8.
            If OLstarter3.Text = OL1 And OLstarter3.Text <> "" Then
                ' Box 3 reads the same slot entries as boxes 1 and 2. Only the picker that
                ' receives the selection differs.
                run = vraw(470)
                pas = vraw(471)
                Me.editNAME3.SelectedItem = vraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL2 And OLstarter3.Text <> "" Then
                run = vraw(475)
                pas = vraw(476)
                Me.editNAME3.SelectedItem = vraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL3 And OLstarter3.Text <> "" Then
                run = vraw(480)
                pas = vraw(481)
                Me.editNAME3.SelectedItem = vraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL4 And OLstarter3.Text <> "" Then
                run = vraw(485)
                pas = vraw(486)
                Me.editNAME3.SelectedItem = vraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL5 And OLstarter3.Text <> "" Then
                run = vraw(490)
                pas = vraw(491)
                Me.editNAME3.SelectedItem = vraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL6 And OLstarter3.Text <> "" Then
                run = vraw(495)
                pas = vraw(496)
                Me.editNAME3.SelectedItem = vraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL7 And OLstarter3.Text <> "" Then
                run = vraw(500)
                pas = vraw(501)
                Me.editNAME3.SelectedItem = vraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL8 And OLstarter3.Text <> "" Then
                run = vraw(505)
                pas = vraw(506)
                Me.editNAME3.SelectedItem = vraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME3.Items.Count > 0 Then
                    ' An unmatched third box falls back to "(none)" in exactly the same way as the
                    ' other boxes.
                    Me.editNAME3.SelectedItem = "(none)"
                End If
            End If

            ' The fourth box follows the same first-match order over slots 1 to 8.
            If OLstarter4.Text = OL1 And OLstarter4.Text <> "" Then
                ' For example, box 4 matching slot 4 reads 485 and 486. With "70" and "90" stored
                ' there, it seeks the slot 4 name followed by " [70/90 (R/P)]".
                run = vraw(470)
                pas = vraw(471)
                Me.editNAME4.SelectedItem = vraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL2 And OLstarter4.Text <> "" Then
                run = vraw(475)
                pas = vraw(476)
                Me.editNAME4.SelectedItem = vraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL3 And OLstarter4.Text <> "" Then
                run = vraw(480)
                pas = vraw(481)
                Me.editNAME4.SelectedItem = vraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL4 And OLstarter4.Text <> "" Then
                run = vraw(485)
                pas = vraw(486)
                Me.editNAME4.SelectedItem = vraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL5 And OLstarter4.Text <> "" Then
                run = vraw(490)
                pas = vraw(491)
                Me.editNAME4.SelectedItem = vraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL6 And OLstarter4.Text <> "" Then
                run = vraw(495)
                pas = vraw(496)
                Me.editNAME4.SelectedItem = vraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL7 And OLstarter4.Text <> "" Then
                run = vraw(500)
                pas = vraw(501)
                Me.editNAME4.SelectedItem = vraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL8 And OLstarter4.Text <> "" Then
                run = vraw(505)
                pas = vraw(506)
                Me.editNAME4.SelectedItem = vraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME4.Items.Count > 0 Then
                    ' A blank fourth box always lands here, because the <> "" guard fails on every
                    ' branch above.
                    Me.editNAME4.SelectedItem = "(none)"
                End If
            End If

            ' The fifth box follows the same first-match order over slots 1 to 8.
            If OLstarter5.Text = OL1 And OLstarter5.Text <> "" Then
                ' Box 5 is the last chain in this branch. After it, each of the five pickers has a
                ' selection or was left with none.
                run = vraw(470)
                pas = vraw(471)
                Me.editNAME5.SelectedItem = vraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL2 And OLstarter5.Text <> "" Then
                run = vraw(475)
                pas = vraw(476)
                Me.editNAME5.SelectedItem = vraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL3 And OLstarter5.Text <> "" Then
                run = vraw(480)
                pas = vraw(481)
                Me.editNAME5.SelectedItem = vraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL4 And OLstarter5.Text <> "" Then
                run = vraw(485)
                pas = vraw(486)
                Me.editNAME5.SelectedItem = vraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL5 And OLstarter5.Text <> "" Then
                run = vraw(490)
                pas = vraw(491)
                Me.editNAME5.SelectedItem = vraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL6 And OLstarter5.Text <> "" Then
                run = vraw(495)
                pas = vraw(496)
                Me.editNAME5.SelectedItem = vraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL7 And OLstarter5.Text <> "" Then
                run = vraw(500)
                pas = vraw(501)
                Me.editNAME5.SelectedItem = vraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL8 And OLstarter5.Text <> "" Then
                run = vraw(505)
                pas = vraw(506)
                Me.editNAME5.SelectedItem = vraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME5.Items.Count > 0 Then
                    ' This is the last fallback in the vraw branch. Control then skips the hraw
                    ' branch and goes to the visibility steps.
                    Me.editNAME5.SelectedItem = "(none)"
                End If
            End If

        Else
            ' Same layout as the branch above, read from hraw. Names are at 469 + 5*(k-1) for
            ' slots 1 to 8, and the run and pass ratings are in the next two entries.
            Dim OL1 As String = hraw(469)
            ' hraw must meet the same preconditions as vraw: it must reach index 506, and the
            ' names at 469, 474 and so on up to 504 must not be Nothing.
            Dim OL2 As String = hraw(474)
            Dim OL3 As String = hraw(479)
            Dim OL4 As String = hraw(484)
            Dim OL5 As String = hraw(489)
            Dim OL6 As String = hraw(494)
            Dim OL7 As String = hraw(499)
            Dim OL8 As String = hraw(504)
            ' These locals are declared inside the Else block, so they are separate variables from
            ' the identically named ones in the other branch. Nothing is shared between the
            ' branches.
            Dim run As Integer = 0
            Dim pas As Integer = 0
            ' Same colour entries as the other branch: foreground from 10 to 12, background from 7
            ' to 9, each 0 to 255.
            Me.OLstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            ' If a colour conversion throws partway, the earlier boxes keep their new colours. The
            ' pickers are already empty and stay hidden unless they were visible before.
            Me.OLstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            Me.OLstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Me.OLstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            Me.OLstarter3.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Me.OLstarter3.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            Me.OLstarter4.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Me.OLstarter4.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            Me.OLstarter5.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Me.OLstarter5.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            ' Same rules as the other branch: names under two characters are skipped, and the
            ' rating assignments need numeric text.
            If hraw(469).Length > 1 Then '1st
                ' Both ratings are converted before any Add. A bad rating therefore stops the
                ' method with no entry for this slot in any picker.
                run = hraw(470)
                pas = hraw(471)
                editNAME1.Items.Add(hraw(469) + " [" + hraw(470) + "/" + hraw(471) + " (R/P)]")
                editNAME2.Items.Add(hraw(469) + " [" + hraw(470) + "/" + hraw(471) + " (R/P)]")
                editNAME3.Items.Add(hraw(469) + " [" + hraw(470) + "/" + hraw(471) + " (R/P)]")
                editNAME4.Items.Add(hraw(469) + " [" + hraw(470) + "/" + hraw(471) + " (R/P)]")
                editNAME5.Items.Add(hraw(469) + " [" + hraw(470) + "/" + hraw(471) + " (R/P)]")
            End If
            ' Slot 2 of hraw uses 474, 475 and 476. Its list index is 0 if slot 1 is empty and 1
            ' otherwise.
            If hraw(474).Length > 1 Then '2nd
                run = hraw(475)
                pas = hraw(476)
                editNAME1.Items.Add(hraw(474) + " [" + hraw(475) + "/" + hraw(476) + " (R/P)]")
                editNAME2.Items.Add(hraw(474) + " [" + hraw(475) + "/" + hraw(476) + " (R/P)]")
                editNAME3.Items.Add(hraw(474) + " [" + hraw(475) + "/" + hraw(476) + " (R/P)]")
                editNAME4.Items.Add(hraw(474) + " [" + hraw(475) + "/" + hraw(476) + " (R/P)]")
                editNAME5.Items.Add(hraw(474) + " [" + hraw(475) + "/" + hraw(476) + " (R/P)]")
            End If
            ' Slot 3 uses 479, 480 and 481. A two-character name passes, and a one-character name
            ' is skipped.
            If hraw(479).Length > 1 Then '3rd
                run = hraw(480)
                pas = hraw(481)
                editNAME1.Items.Add(hraw(479) + " [" + hraw(480) + "/" + hraw(481) + " (R/P)]")
                editNAME2.Items.Add(hraw(479) + " [" + hraw(480) + "/" + hraw(481) + " (R/P)]")
                editNAME3.Items.Add(hraw(479) + " [" + hraw(480) + "/" + hraw(481) + " (R/P)]")
                editNAME4.Items.Add(hraw(479) + " [" + hraw(480) + "/" + hraw(481) + " (R/P)]")
                editNAME5.Items.Add(hraw(479) + " [" + hraw(480) + "/" + hraw(481) + " (R/P)]")
            End If
            ' Slot 4 uses 484, 485 and 486. A skipped slot's ratings are never converted.
            If hraw(484).Length > 1 Then '4th
                run = hraw(485)
                pas = hraw(486)
                editNAME1.Items.Add(hraw(484) + " [" + hraw(485) + "/" + hraw(486) + " (R/P)]")
                editNAME2.Items.Add(hraw(484) + " [" + hraw(485) + "/" + hraw(486) + " (R/P)]")
                editNAME3.Items.Add(hraw(484) + " [" + hraw(485) + "/" + hraw(486) + " (R/P)]")
                editNAME4.Items.Add(hraw(484) + " [" + hraw(485) + "/" + hraw(486) + " (R/P)]")
                editNAME5.Items.Add(hraw(484) + " [" + hraw(485) + "/" + hraw(486) + " (R/P)]")
            End If
            ' Slot 5 uses 489, 490 and 491. A blank rating on a listed name throws during the
            ' conversion.
            If hraw(489).Length > 1 Then '5th
                run = hraw(490)
                pas = hraw(491)
                editNAME1.Items.Add(hraw(489) + " [" + hraw(490) + "/" + hraw(491) + " (R/P)]")
                editNAME2.Items.Add(hraw(489) + " [" + hraw(490) + "/" + hraw(491) + " (R/P)]")
                editNAME3.Items.Add(hraw(489) + " [" + hraw(490) + "/" + hraw(491) + " (R/P)]")
                editNAME4.Items.Add(hraw(489) + " [" + hraw(490) + "/" + hraw(491) + " (R/P)]")
                editNAME5.Items.Add(hraw(489) + " [" + hraw(490) + "/" + hraw(491) + " (R/P)]")
            End If
            ' Slot 6 uses 494, 495 and 496, with the same five-entry stride.
            If hraw(494).Length > 1 Then '6th
                run = hraw(495)
                pas = hraw(496)
                editNAME1.Items.Add(hraw(494) + " [" + hraw(495) + "/" + hraw(496) + " (R/P)]")
                editNAME2.Items.Add(hraw(494) + " [" + hraw(495) + "/" + hraw(496) + " (R/P)]")
                editNAME3.Items.Add(hraw(494) + " [" + hraw(495) + "/" + hraw(496) + " (R/P)]")
                editNAME4.Items.Add(hraw(494) + " [" + hraw(495) + "/" + hraw(496) + " (R/P)]")
                editNAME5.Items.Add(hraw(494) + " [" + hraw(495) + "/" + hraw(496) + " (R/P)]")
            End If
            ' Slot 7 uses 499, 500 and 501.
            If hraw(499).Length > 1 Then '7th
                run = hraw(500)
                pas = hraw(501)
                editNAME1.Items.Add(hraw(499) + " [" + hraw(500) + "/" + hraw(501) + " (R/P)]")
                editNAME2.Items.Add(hraw(499) + " [" + hraw(500) + "/" + hraw(501) + " (R/P)]")
                editNAME3.Items.Add(hraw(499) + " [" + hraw(500) + "/" + hraw(501) + " (R/P)]")
                editNAME4.Items.Add(hraw(499) + " [" + hraw(500) + "/" + hraw(501) + " (R/P)]")
                editNAME5.Items.Add(hraw(499) + " [" + hraw(500) + "/" + hraw(501) + " (R/P)]")
            End If
            ' Slot 8 uses 504, 505 and 506. Index 506 is the highest read from hraw.
            If hraw(504).Length > 1 Then '8th
                run = hraw(505)
                pas = hraw(506)
                editNAME1.Items.Add(hraw(504) + " [" + hraw(505) + "/" + hraw(506) + " (R/P)]")
                editNAME2.Items.Add(hraw(504) + " [" + hraw(505) + "/" + hraw(506) + " (R/P)]")
                editNAME3.Items.Add(hraw(504) + " [" + hraw(505) + "/" + hraw(506) + " (R/P)]")
                editNAME4.Items.Add(hraw(504) + " [" + hraw(505) + "/" + hraw(506) + " (R/P)]")
                editNAME5.Items.Add(hraw(504) + " [" + hraw(505) + "/" + hraw(506) + " (R/P)]")
            End If
            ' "(none)" goes last here too, so it is always listed and is the fallback for an
            ' unmatched starter.
            editNAME1.Items.Add("(none)")
            ' "(none)" ends up at the index equal to the number of listed slots, the same as in
            ' the vraw branch.
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")
            editNAME5.Items.Add("(none)")

            ' Same first-match order and blank guard as the other branch. The selection text is
            ' rebuilt through Integer, so it must equal the raw-string list text exactly to take
            ' effect.
            If OLstarter1.Text = OL1 And OLstarter1.Text <> "" Then
                ' For example, with box 1 matching slot 1 and entries 470 and 471 holding "75" and
                ' "68", the text sought is the slot 1 name followed by " [75/68 (R/P)]".
                run = hraw(470)
                pas = hraw(471)
                Me.editNAME1.SelectedItem = hraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL2 And OLstarter1.Text <> "" Then
                run = hraw(475)
                pas = hraw(476)
                Me.editNAME1.SelectedItem = hraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL3 And OLstarter1.Text <> "" Then
                run = hraw(480)
                pas = hraw(481)
                Me.editNAME1.SelectedItem = hraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL4 And OLstarter1.Text <> "" Then
                run = hraw(485)
                pas = hraw(486)
                Me.editNAME1.SelectedItem = hraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL5 And OLstarter1.Text <> "" Then
                run = hraw(490)
                pas = hraw(491)
                Me.editNAME1.SelectedItem = hraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL6 And OLstarter1.Text <> "" Then
                run = hraw(495)
                pas = hraw(496)
                Me.editNAME1.SelectedItem = hraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL7 And OLstarter1.Text <> "" Then
                run = hraw(500)
                pas = hraw(501)
                Me.editNAME1.SelectedItem = hraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter1.Text = OL8 And OLstarter1.Text <> "" Then
                run = hraw(505)
                pas = hraw(506)
                Me.editNAME1.SelectedItem = hraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                ' "(none)" was just added, so the list is not empty here.
                If Me.editNAME1.Items.Count > 0 Then
                    ' A name that matches a slot but whose rebuilt text is not in the list does
                    ' not come here. That picker is left with no selection instead of "(none)".
                    Me.editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' Box 2 is matched on its own against slots 1 to 8 in order, with the same blank
            ' guard, and run and pas are reassigned before use.
            If OLstarter2.Text = OL1 And OLstarter2.Text <> "" Then
                run = hraw(470)
                pas = hraw(471)
                Me.editNAME2.SelectedItem = hraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL2 And OLstarter2.Text <> "" Then
                run = hraw(475)
                pas = hraw(476)
                Me.editNAME2.SelectedItem = hraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL3 And OLstarter2.Text <> "" Then
                run = hraw(480)
                pas = hraw(481)
                Me.editNAME2.SelectedItem = hraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL4 And OLstarter2.Text <> "" Then
                run = hraw(485)
                pas = hraw(486)
                Me.editNAME2.SelectedItem = hraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL5 And OLstarter2.Text <> "" Then
                run = hraw(490)
                pas = hraw(491)
                Me.editNAME2.SelectedItem = hraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL6 And OLstarter2.Text <> "" Then
                run = hraw(495)
                pas = hraw(496)
                Me.editNAME2.SelectedItem = hraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL7 And OLstarter2.Text <> "" Then
                run = hraw(500)
                pas = hraw(501)
                Me.editNAME2.SelectedItem = hraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter2.Text = OL8 And OLstarter2.Text <> "" Then
                run = hraw(505)
                pas = hraw(506)
                Me.editNAME2.SelectedItem = hraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME2.Items.Count > 0 Then
                    ' Selecting "(none)" in picker 2 does not change picker 1.
                    Me.editNAME2.SelectedItem = "(none)"
                End If
            End If

            ' Box 3 is matched the same way. A name that appears in two slots resolves to the
            ' earlier one.
            If OLstarter3.Text = OL1 And OLstarter3.Text <> "" Then
                run = hraw(470)
                pas = hraw(471)
                Me.editNAME3.SelectedItem = hraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL2 And OLstarter3.Text <> "" Then
                run = hraw(475)
                pas = hraw(476)
                Me.editNAME3.SelectedItem = hraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL3 And OLstarter3.Text <> "" Then
                run = hraw(480)
                pas = hraw(481)
                Me.editNAME3.SelectedItem = hraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL4 And OLstarter3.Text <> "" Then
                run = hraw(485)
                pas = hraw(486)
                Me.editNAME3.SelectedItem = hraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL5 And OLstarter3.Text <> "" Then
                run = hraw(490)
                pas = hraw(491)
                Me.editNAME3.SelectedItem = hraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL6 And OLstarter3.Text <> "" Then
                run = hraw(495)
                pas = hraw(496)
                Me.editNAME3.SelectedItem = hraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL7 And OLstarter3.Text <> "" Then
                run = hraw(500)
                pas = hraw(501)
                Me.editNAME3.SelectedItem = hraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter3.Text = OL8 And OLstarter3.Text <> "" Then
                run = hraw(505)
                pas = hraw(506)
                Me.editNAME3.SelectedItem = hraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME3.Items.Count > 0 Then
                    ' A blank third box always reaches this fallback.
                    Me.editNAME3.SelectedItem = "(none)"
                End If
            End If

            ' Box 4 is matched on its own. Its run and pas come only from the slot it matches.
            If OLstarter4.Text = OL1 And OLstarter4.Text <> "" Then
                run = hraw(470)
                pas = hraw(471)
                Me.editNAME4.SelectedItem = hraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL2 And OLstarter4.Text <> "" Then
                run = hraw(475)
                pas = hraw(476)
                Me.editNAME4.SelectedItem = hraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL3 And OLstarter4.Text <> "" Then
                run = hraw(480)
                pas = hraw(481)
                Me.editNAME4.SelectedItem = hraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL4 And OLstarter4.Text <> "" Then
                run = hraw(485)
                pas = hraw(486)
                Me.editNAME4.SelectedItem = hraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL5 And OLstarter4.Text <> "" Then
                run = hraw(490)
                pas = hraw(491)
                Me.editNAME4.SelectedItem = hraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL6 And OLstarter4.Text <> "" Then
                run = hraw(495)
                pas = hraw(496)
                Me.editNAME4.SelectedItem = hraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL7 And OLstarter4.Text <> "" Then
                run = hraw(500)
                pas = hraw(501)
                Me.editNAME4.SelectedItem = hraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter4.Text = OL8 And OLstarter4.Text <> "" Then
                run = hraw(505)
                pas = hraw(506)
                Me.editNAME4.SelectedItem = hraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME4.Items.Count > 0 Then
                    ' An unmatched fourth box gets "(none)".
                    Me.editNAME4.SelectedItem = "(none)"
                End If
            End If

            ' Box 5 is the last chain in the hraw branch. After it, control joins the vraw path at
            ' the visibility steps.
            If OLstarter5.Text = OL1 And OLstarter5.Text <> "" Then
                run = hraw(470)
                pas = hraw(471)
                Me.editNAME5.SelectedItem = hraw(469) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL2 And OLstarter5.Text <> "" Then
                run = hraw(475)
                pas = hraw(476)
                Me.editNAME5.SelectedItem = hraw(474) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL3 And OLstarter5.Text <> "" Then
                run = hraw(480)
                pas = hraw(481)
                Me.editNAME5.SelectedItem = hraw(479) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL4 And OLstarter5.Text <> "" Then
                run = hraw(485)
                pas = hraw(486)
                Me.editNAME5.SelectedItem = hraw(484) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL5 And OLstarter5.Text <> "" Then
                run = hraw(490)
                pas = hraw(491)
                Me.editNAME5.SelectedItem = hraw(489) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL6 And OLstarter5.Text <> "" Then
                run = hraw(495)
                pas = hraw(496)
                Me.editNAME5.SelectedItem = hraw(494) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL7 And OLstarter5.Text <> "" Then
                run = hraw(500)
                pas = hraw(501)
                Me.editNAME5.SelectedItem = hraw(499) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            ElseIf OLstarter5.Text = OL8 And OLstarter5.Text <> "" Then
                run = hraw(505)
                pas = hraw(506)
                Me.editNAME5.SelectedItem = hraw(504) + " [" + CStr(run) + "/" + CStr(pas) + " (R/P)]"
            Else
                If Me.editNAME5.Items.Count > 0 Then
                    ' This is the last fallback in the hraw branch.
                    Me.editNAME5.SelectedItem = "(none)"
                End If
            End If
        End If

        ' The pickers and labels become visible only after both branches have filled and
        ' preselected them.
        Me.editNAME1.Visible = True
        ' Each picker is shown together with its label. This step runs only if every conversion
        ' above succeeded, so a throw leaves these controls as they were.
        Me.editPOS1.Visible = True
        Me.editNAME2.Visible = True
        Me.editPOS2.Visible = True
        Me.editNAME3.Visible = True
        Me.editPOS3.Visible = True
        Me.editNAME4.Visible = True
        Me.editPOS4.Visible = True
        Me.editNAME5.Visible = True
        Me.editPOS5.Visible = True
    End Sub

End Class
