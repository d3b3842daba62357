' Double-clicking a starter label opens the shared editNAME/editPOS combo editors for that spot.
' They are filled from the roster rows as "name [ratings]" strings, and the player the label
' currently shows is preselected. Each handler first calls Cleardepth, writes a position code into
' editPOS1 (and into editPOS2 to editPOS4 for DB), rebuilds the item lists, and copies
' roadplayer's colours onto the starter labels it covers. The code left in editPOS1 is the shared
' state that later tells editNAME4's change handler which group of starter labels to write to.
' That handler strips the bracketed ratings from the chosen item, stores the bare name in the
' fourth starter label, clears any other slot holding the same name, and then calls CalcRatings.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Builds a single-slot punter editor from the five K rows. A row is listed only when its name
    ''' has at least two characters and its K?p box is not empty, e.g. "Lee [68]" with the K?Prating
    ''' text in brackets.
    ''' </summary>
    Private Sub Pstarter1_DoubleClick(sender As Object, e As EventArgs) Handles Pstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "P"
        editNAME1.Items.Clear()
        Dim curs = ""
        ' The names are captured before the list is built so the label can be matched against each
        ' row below.
        Dim k1 = K1name.Text
        Dim k2 = K2name.Text
        Dim k3 = K3name.Text
        Dim k4 = K4name.Text
        Dim k5 = K5name.Text
        Pstarter1.ForeColor = roadplayer.ForeColor
        Pstarter1.BackColor = roadplayer.BackColor
        ' A one-character name fails the Length > 1 test, so that row never appears even when K?p
        ' is filled.
        If K1name.Text.Length > 1 And K1p.Text.Length > 0 Then editNAME1.Items.Add(K1name.Text + " [" + K1Prating.Text + "]")
        If K2name.Text.Length > 1 And K2p.Text.Length > 0 Then editNAME1.Items.Add(K2name.Text + " [" + K2Prating.Text + "]")
        If K3name.Text.Length > 1 And K3p.Text.Length > 0 Then editNAME1.Items.Add(K3name.Text + " [" + K3Prating.Text + "]")
        If K4name.Text.Length > 1 And K4p.Text.Length > 0 Then editNAME1.Items.Add(K4name.Text + " [" + K4Prating.Text + "]")
        If K5name.Text.Length > 1 And K5p.Text.Length > 0 Then editNAME1.Items.Add(K5name.Text + " [" + K5Prating.Text + "]")
        ' The ElseIf chain compares the label text with the captured names, and the first match
        ' wins, so with duplicate names row 1 is chosen over row 5. The selected string is rebuilt
        ' exactly as it was added, brackets included, so that it equals the list entry.
        If Pstarter1.Text = k1 Then
            editNAME1.SelectedItem = K1name.Text + " [" + K1Prating.Text + "]"
        ElseIf Pstarter1.Text = k2 Then
            editNAME1.SelectedItem = K2name.Text + " [" + K2Prating.Text + "]"
        ElseIf Pstarter1.Text = k3 Then
            editNAME1.SelectedItem = K3name.Text + " [" + K3Prating.Text + "]"
        ElseIf Pstarter1.Text = k4 Then
            editNAME1.SelectedItem = K4name.Text + " [" + K4Prating.Text + "]"
        ElseIf Pstarter1.Text = k5 Then
            editNAME1.SelectedItem = K5name.Text + " [" + K5Prating.Text + "]"
        Else
            ' With no matching name, e.g. an empty label, the first listed player is preselected.
            ' With an empty list the combo is left without a selection.
            If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
        End If
        ' The editors are shown only after the list and its selection are in place.
        editNAME1.Visible = True : editPOS1.Visible = True


    End Sub

    ''' <summary>
    ''' Same flow as the punter editor, but rows are filtered on K?tb instead of K?p, and items read
    ''' like "Lee [55% TB]".
    ''' </summary>
    Private Sub KOSstarter1_DoubleClick(sender As Object, e As EventArgs) Handles KOSstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "KOS"
        editNAME1.Items.Clear()
        Dim curs = ""
        Dim k1 = K1name.Text
        Dim k2 = K2name.Text
        Dim k3 = K3name.Text
        Dim k4 = K4name.Text
        Dim k5 = K5name.Text
        KOSstarter1.ForeColor = roadplayer.ForeColor
        KOSstarter1.BackColor = roadplayer.BackColor
        If K1name.Text.Length > 1 And K1tb.Text.Length > 0 Then editNAME1.Items.Add(K1name.Text + " [" + K1tb.Text + "% TB]")
        If K2name.Text.Length > 1 And K2tb.Text.Length > 0 Then editNAME1.Items.Add(K2name.Text + " [" + K2tb.Text + "% TB]")
        If K3name.Text.Length > 1 And K3tb.Text.Length > 0 Then editNAME1.Items.Add(K3name.Text + " [" + K3tb.Text + "% TB]")
        If K4name.Text.Length > 1 And K4tb.Text.Length > 0 Then editNAME1.Items.Add(K4name.Text + " [" + K4tb.Text + "% TB]")
        If K5name.Text.Length > 1 And K5tb.Text.Length > 0 Then editNAME1.Items.Add(K5name.Text + " [" + K5tb.Text + "% TB]")
        ' The rebuilt string must carry the same "% TB]" suffix as the items added above to select
        ' one of them.
        If KOSstarter1.Text = k1 Then
            editNAME1.SelectedItem = K1name.Text + " [" + K1tb.Text + "% TB]"
        ElseIf KOSstarter1.Text = k2 Then
            editNAME1.SelectedItem = K2name.Text + " [" + K2tb.Text + "% TB]"
        ElseIf KOSstarter1.Text = k3 Then
            editNAME1.SelectedItem = K3name.Text + " [" + K3tb.Text + "% TB]"
        ElseIf KOSstarter1.Text = k4 Then
            editNAME1.SelectedItem = K4name.Text + " [" + K4tb.Text + "% TB]"
        ElseIf KOSstarter1.Text = k5 Then
            editNAME1.SelectedItem = K5name.Text + " [" + K5tb.Text + "% TB]"
        Else
            If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
        End If

        editNAME1.Visible = True : editPOS1.Visible = True
    End Sub


    ''' <summary>
    ''' Opens all four DB slots together, each combo holding the same list built from the six DB
    ''' rows, e.g. "Ray [3P 1R 2B ]" from the INT, TFL and SK rating boxes. Unlike the kicker
    ''' editors, only the name-length test decides whether a row is listed.
    ''' </summary>
    Private Sub DBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles DBstarter1.DoubleClick
        Cleardepth()
        ' editPOS1 is set to "DB" before any selection is made below, so editNAME4's
        ' SelectedIndexChanged, raised while slot 4 is preselected, writes to DBstarter4 and not
        ' to another group.
        editPOS1.Text = "DB" : editPOS2.Text = "DB" : editPOS3.Text = "DB" : editPOS4.Text = "DB"
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()

        Dim k1 = DB1name.Text
        Dim k2 = DB2name.Text
        Dim k3 = DB3name.Text
        Dim k4 = DB4name.Text
        Dim k5 = DB5name.Text
        Dim k6 = DB6name.Text
        ' All four DB labels take roadplayer's colours, whichever one was double-clicked.
        DBstarter1.ForeColor = roadplayer.ForeColor
        DBstarter1.BackColor = roadplayer.BackColor
        DBstarter2.ForeColor = roadplayer.ForeColor
        DBstarter2.BackColor = roadplayer.BackColor
        DBstarter3.ForeColor = roadplayer.ForeColor
        DBstarter3.BackColor = roadplayer.BackColor
        DBstarter4.ForeColor = roadplayer.ForeColor
        DBstarter4.BackColor = roadplayer.BackColor
        If DB1name.Text.Length > 1 Then
            editNAME1.Items.Add(DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]")
            editNAME2.Items.Add(DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]")
            editNAME3.Items.Add(DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]")
            editNAME4.Items.Add(DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]")
        End If
        If DB2name.Text.Length > 1 Then
            editNAME1.Items.Add(DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]")
            editNAME2.Items.Add(DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]")
            editNAME3.Items.Add(DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]")
            editNAME4.Items.Add(DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]")
        End If
        If DB3name.Text.Length > 1 Then
            editNAME1.Items.Add(DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]")
            editNAME2.Items.Add(DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]")
            editNAME3.Items.Add(DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]")
            editNAME4.Items.Add(DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]")
        End If
        If DB4name.Text.Length > 1 Then
            editNAME1.Items.Add(DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]")
            editNAME2.Items.Add(DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]")
            editNAME3.Items.Add(DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]")
            editNAME4.Items.Add(DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]")
        End If
        If DB5name.Text.Length > 1 Then
            editNAME1.Items.Add(DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]")
            editNAME2.Items.Add(DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]")
            editNAME3.Items.Add(DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]")
            editNAME4.Items.Add(DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]")
        End If
        If DB6name.Text.Length > 1 Then
            editNAME1.Items.Add(DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]")
            editNAME2.Items.Add(DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]")
            editNAME3.Items.Add(DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]")
            editNAME4.Items.Add(DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]")
        End If
        ' "(none)" is appended last in every list so a slot can be left empty. For example, with
        ' only DB1 to DB3 named, each combo holds four entries with "(none)" at index 3.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")
        editNAME3.Items.Add("(none)")
        editNAME4.Items.Add("(none)")
        ' Slot 1 is matched against the six captured names in order, and the first hit selects
        ' that row's rebuilt string.
        If DBstarter1.Text = k1 Then
            editNAME1.SelectedItem = DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]"
        ElseIf DBstarter1.Text = k2 Then
            editNAME1.SelectedItem = DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]"
        ElseIf DBstarter1.Text = k3 Then
            editNAME1.SelectedItem = DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]"
        ElseIf DBstarter1.Text = k4 Then
            editNAME1.SelectedItem = DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]"
        ElseIf DBstarter1.Text = k5 Then
            editNAME1.SelectedItem = DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]"
        ElseIf DBstarter1.Text = k6 Then
            editNAME1.SelectedItem = DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]"
        Else
            If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
        End If
        ' Any combo still without a selection after the chain above is put on "(none)", so slot 1
        ' always opens with an entry chosen.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"

        ' Slots 2 to 4 repeat the lookup against their own labels. The slots are resolved
        ' independently, so two labels showing the same name both preselect that player here.
        If DBstarter2.Text = k1 Then
            editNAME2.SelectedItem = DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]"
        ElseIf DBstarter2.Text = k2 Then
            editNAME2.SelectedItem = DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]"
        ElseIf DBstarter2.Text = k3 Then
            editNAME2.SelectedItem = DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]"
        ElseIf DBstarter2.Text = k4 Then
            editNAME2.SelectedItem = DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]"
        ElseIf DBstarter2.Text = k5 Then
            editNAME2.SelectedItem = DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]"
        ElseIf DBstarter2.Text = k6 Then
            editNAME2.SelectedItem = DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]"
        Else
            If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
        End If
        ' Same fallback for slot 2.
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        If DBstarter3.Text = k1 Then
            editNAME3.SelectedItem = DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]"
        ElseIf DBstarter3.Text = k2 Then
            editNAME3.SelectedItem = DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]"
        ElseIf DBstarter3.Text = k3 Then
            editNAME3.SelectedItem = DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]"
        ElseIf DBstarter3.Text = k4 Then
            editNAME3.SelectedItem = DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]"
        ElseIf DBstarter3.Text = k5 Then
            editNAME3.SelectedItem = DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]"
        ElseIf DBstarter3.Text = k6 Then
            editNAME3.SelectedItem = DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]"
        Else
            If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
        End If
        ' Same fallback for slot 3.
        If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
        ' Selecting in editNAME4 raises its SelectedIndexChanged handler below. That handler
        ' rewrites DBstarter4, can reset other slots holding the same name, and runs CalcRatings.
        If DBstarter4.Text = k1 Then
            editNAME4.SelectedItem = DB1name.Text + " [" + DB1INTrating.Text + "P " + DB1TFLrating.Text + "R " + DB1SKrating.Text + "B ]"
        ElseIf DBstarter4.Text = k2 Then
            editNAME4.SelectedItem = DB2name.Text + " [" + DB2INTrating.Text + "P " + DB2TFLrating.Text + "R " + DB2SKrating.Text + "B ]"
        ElseIf DBstarter4.Text = k3 Then
            editNAME4.SelectedItem = DB3name.Text + " [" + DB3INTrating.Text + "P " + DB3TFLrating.Text + "R " + DB3SKrating.Text + "B ]"
        ElseIf DBstarter4.Text = k4 Then
            editNAME4.SelectedItem = DB4name.Text + " [" + DB4INTrating.Text + "P " + DB4TFLrating.Text + "R " + DB4SKrating.Text + "B ]"
        ElseIf DBstarter4.Text = k5 Then
            editNAME4.SelectedItem = DB5name.Text + " [" + DB5INTrating.Text + "P " + DB5TFLrating.Text + "R " + DB5SKrating.Text + "B ]"
        ElseIf DBstarter4.Text = k6 Then
            editNAME4.SelectedItem = DB6name.Text + " [" + DB6INTrating.Text + "P " + DB6TFLrating.Text + "R " + DB6SKrating.Text + "B ]"
        Else
            If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
        End If
        ' Same fallback for slot 4.
        If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"

        ' All four slot editors are shown together, whichever DB label was double-clicked.
        editNAME1.Visible = True : editPOS1.Visible = True
        editNAME2.Visible = True : editPOS2.Visible = True
        editNAME3.Visible = True : editPOS3.Visible = True
        editNAME4.Visible = True : editPOS4.Visible = True
    End Sub

    ''' <summary>
    ''' Each of the other three DB labels opens the same four-slot editor. sender and e are passed
    ''' as Nothing, and the DB1 handler never reads them.
    ''' </summary>
    Private Sub DBstarter2_DoubleClick(sender As Object, e As EventArgs) Handles DBstarter2.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub DBstarter3_DoubleClick(sender As Object, e As EventArgs) Handles DBstarter3.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub DBstarter4_DoubleClick(sender As Object, e As EventArgs) Handles DBstarter4.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Writes the slot-4 choice back to the starter group named by editPOS1, which was set by
    ''' whichever double-click handler last ran. For any other code no label is changed and only
    ''' CalcRatings runs.
    ''' </summary>
    Private Sub editNAME4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editNAME4.SelectedIndexChanged
        If editPOS1.Text = "DB" Then
            ' Picking "(none)" stores that text on the label itself, so it never takes part in the
            ' name match below.
            If editNAME4.SelectedItem = "(none)" Then
                DBstarter4.Text = "(none)"
            Else
                ' The stored name is everything before the first " [", e.g. "Ray [3P 1R 2B ]"
                ' becomes "Ray". The list entries built above all contain " [", so the cut always
                ' finds it.
                DBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                ' Keeps a player in one slot only. If slot 4 now matches the name in slot 3, 1 or
                ' 2, checked in that order, that slot's combo is switched to "(none)".
                If DBstarter4.Text = DBstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If DBstarter4.Text = DBstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If DBstarter4.Text = DBstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "LB" Then
            If editNAME4.SelectedItem = "(none)" Then
                LBstarter4.Text = "(none)"
            Else
                ' The name is cut at the first " [", exactly as for DB.
                LBstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If LBstarter4.Text = LBstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If LBstarter4.Text = LBstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If LBstarter4.Text = LBstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "DL" Then
            If editNAME4.SelectedItem = "(none)" Then
                DLstarter4.Text = "(none)"
            Else
                DLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If DLstarter4.Text = DLstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If DLstarter4.Text = DLstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If DLstarter4.Text = DLstarter2.Text Then editNAME2.SelectedItem = "(none)"
            End If
        ElseIf editPOS1.Text = "OL" Then
            If editNAME4.SelectedItem = "(none)" Then
                OLstarter4.Text = "(none)"
            Else
                OLstarter4.Text = editNAME4.SelectedItem.substring(0, editNAME4.SelectedItem.indexof(" ["))
                If OLstarter4.Text = OLstarter3.Text Then editNAME3.SelectedItem = "(none)"
                If OLstarter4.Text = OLstarter1.Text Then editNAME1.SelectedItem = "(none)"
                If OLstarter4.Text = OLstarter2.Text Then editNAME2.SelectedItem = "(none)"
                If OLstarter4.Text = OLstarter5.Text Then editNAME5.SelectedItem = "(none)"
            End If
        End If
        ' This runs after every change to slot 4, including "(none)" picks and unlisted position
        ' codes, so the recalculation sees the label just written.
        CalcRatings()
    End Sub

End Class
