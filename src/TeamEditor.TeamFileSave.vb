Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the picked preset helmet. The list text without spaces is the resource name, e.g.
    ''' "Denver 2" gives Denver2. With Flipper at 0 the home helmet mirrors it (the "R" picture).
    ''' </summary>
    Private Sub VhelmetPL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VhelmetPL.SelectedIndexChanged
        ' When nothing is selected, SelectedItem is Nothing and the ToString call below would
        ' throw, so the handler returns and leaves both pictures as they were.
        If VhelmetPL.SelectedItem Is Nothing Then Exit Sub
        ' Spaces are stripped to form the resource key, and the save handler applies the same
        ' Replace when it writes "My.Resources." plus the name, so the shown picture and the
        ' stored key come from one transform.
        Dim vname As String = VhelmetPL.SelectedItem.ToString().Replace(" ", "")
        ' ResourceManager.GetObject returns Nothing when no resource has that name, so an
        ' unmatched list entry clears the picture instead of raising an error.
        PictureBox1.Image = My.Resources.ResourceManager.GetObject(vname)
        ' At any Flipper index other than 0 the home picture is left untouched, so the two boxes
        ' can show different helmets.
        If Flipper.SelectedIndex = 0 Then PictureBox2.Image = My.Resources.ResourceManager.GetObject(vname & "R")
        ' Refresh repaints both boxes at once instead of waiting for the next paint message.
        PictureBox1.Refresh()
        PictureBox2.Refresh()
    End Sub

    ''' <summary>
    ''' The home twin: the home picture is the "R" resource; with Flipper at 1 the visitor helmet
    ''' mirrors it.
    ''' </summary>
    Private Sub HhelmetPL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HhelmetPL.SelectedIndexChanged
        If HhelmetPL.SelectedItem Is Nothing Then Exit Sub
        Dim hname As String = HhelmetPL.SelectedItem.ToString().Replace(" ", "")
        ' The home box always gets the "R" variant, whatever Flipper shows; for example, "Denver
        ' 2" loads Denver2R.
        PictureBox2.Image = My.Resources.ResourceManager.GetObject(hname & "R")
        ' With Flipper at 1 the visitor side is the copy, so it takes the plain resource of the
        ' home pick. At index 0 the visitor picture stays as it was.
        If Flipper.SelectedIndex = 1 Then PictureBox1.Image = My.Resources.ResourceManager.GetObject(hname)
        PictureBox1.Refresh()
        PictureBox2.Refresh()
    End Sub

    ''' <summary>
    ''' The six-element arrays are passed in roster order 1 to 6, and Frontdepth pairs them by
    ''' index, so element j of the name, pass, run and blitz arrays must describe the same player.
    ''' </summary>
    Private Sub DBstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBstarter1.DoubleClick
        Frontdepth("DB", {DB1name, DB2name, DB3name, DB4name, DB5name, DB6name}, {DB1pass, DB2pass, DB3pass, DB4pass, DB5pass, DB6pass},
                   {DB1run, DB2run, DB3run, DB4run, DB5run, DB6run}, {DB1blitz, DB2blitz, DB3blitz, DB4blitz, DB5blitz, DB6blitz},
                   {DBstarter1, DBstarter2, DBstarter3, DBstarter4})
    End Sub

    ''' <summary>
    ''' Same call shape for linebackers. The starter array still has four labels, and Frontdepth
    ''' uses the fourth label's visibility to decide whether the fourth picker appears.
    ''' </summary>
    Private Sub LBstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBstarter1.DoubleClick
        Frontdepth("LB", {LB1name, LB2name, LB3name, LB4name, LB5name, LB6name}, {LB1pass, LB2pass, LB3pass, LB4pass, LB5pass, LB6pass},
                   {LB1run, LB2run, LB3run, LB4run, LB5run, LB6run}, {LB1blitz, LB2blitz, LB3blitz, LB4blitz, LB5blitz, LB6blitz},
                   {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
    End Sub

    ''' <summary>
    ''' Defensive-line twin of the LB handler, with the same six-row and four-starter layout.
    ''' </summary>
    Private Sub DLstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLstarter1.DoubleClick
        Frontdepth("DL", {DL1name, DL2name, DL3name, DL4name, DL5name, DL6name}, {DL1pass, DL2pass, DL3pass, DL4pass, DL5pass, DL6pass},
                   {DL1run, DL2run, DL3run, DL4run, DL5run, DL6run}, {DL1blitz, DL2blitz, DL3blitz, DL4blitz, DL5blitz, DL6blitz},
                   {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
    End Sub

    ''' <summary>
    ''' Fills the four pickers with the unit's players named with two or more characters, as
    ''' "Name [passP runR blitzB ]", then "(none)", and preselects each starter (first matching
    ''' slot wins, no match gives "(none)"). The fourth picker shows for DB always, for LB and DL
    ''' only while the fourth starter label is visible.
    ''' </summary>
    Private Sub Frontdepth(ByVal pos As String, ByVal names() As TextBox, ByVal pass() As ComboBox, ByVal run() As ComboBox, ByVal blitz() As ComboBox, ByVal starters() As Label)
        Cleardepth()
        ' Picker i and position label i both belong to starter i, so the three arrays must keep
        ' the same order.
        Dim pickers() As ComboBox = {editNAME1, editNAME2, editNAME3, editNAME4}
        Dim posl() As Label = {editPOS1, editPOS2, editPOS3, editPOS4}
        ' Both arrays hold six items, indices 0 to 5, one per roster row passed in.
        Dim orig(5) As String
        Dim entry(5) As String
        For i As Integer = 0 To 3
            posl(i).Text = pos
            pickers(i).Items.Clear()
            ' Each starter label takes on roadplayer's foreground and background colours before
            ' the pickers are filled.
            starters(i).ForeColor = roadplayer.ForeColor
            starters(i).BackColor = roadplayer.BackColor
        Next
        For j As Integer = 0 To 5
            ' The plain name is kept apart from the bracketed entry, so the starter match below
            ' compares label text with the name alone.
            orig(j) = names(j).Text
            ' For example, name "Jones" with pass 80, run 75 and blitz 70 gives "Jones [80P 75R
            ' 70B ]". An unselected rating box adds an empty piece, as in "Jones [P 75R 70B ]".
            entry(j) = names(j).Text & " [" & pass(j).SelectedItem & "P " & run(j).SelectedItem & "R " & blitz(j).SelectedItem & "B ]"
            ' A name of zero or one character adds nothing, so a blank row never appears. Every
            ' kept row is added to all four pickers in roster order.
            If names(j).Text.Length > 1 Then
                For Each p As ComboBox In pickers
                    p.Items.Add(entry(j))
                Next
            End If
        Next
        ' "(none)" is added after all the players, so it is always the last item in each picker.
        For Each p As ComboBox In pickers
            p.Items.Add("(none)")
        Next
        For i As Integer = 0 To 3
            Dim pick As String = "(none)"
            For j As Integer = 0 To 5
                ' The length test repeats the filter above, so a starter can only preselect an
                ' entry that was actually added. If two rows share a name, the first wins because
                ' of Exit For.
                If starters(i).Text = orig(j) AndAlso names(j).Text.Length > 1 Then
                    pick = entry(j)
                    Exit For
                End If
            Next
            ' pick is always a string that was added to this picker, either a player entry or
            ' "(none)", so the assignment selects an existing item.
            pickers(i).SelectedItem = pick
        Next
        For i As Integer = 0 To 2
            ' The first three pickers and labels are always made visible. Only the fourth depends
            ' on the position.
            pickers(i).Visible = True
            posl(i).Visible = True
        Next
        If pos = "DB" Or starters(3).Visible Then
            editNAME4.Visible = True
            editPOS4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' SAVE: writes every field in the order Teameditor_Load reads them, each followed by a comma.
    ''' Helmets are stored as "flip", "My.Resources." plus the resource name (home adds "R"), or
    ''' the picture's file name beside the team file.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveFileDialog1.Filter = "PELNORIX Team files (*.pelnorix)|*.pelnorix"
        ' The team name is offered as the file name.
        SaveFileDialog1.FileName = Teamname.Text
        ' Any result other than OK, such as Cancel, leaves the handler before any field is
        ' gathered or any file is touched.
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        ' The list order is the file layout. Adding, removing or moving a single Add shifts every
        ' later field for the reader.
        Dim f As New List(Of String)
        f.AddRange({Teamname.Text, namebackR.Text, namebackG.Text, namebackB.Text, nameforeR.Text, nameforeG.Text, nameforeB.Text,
                    roadbackr.Text, roadbackg.Text, roadbackb.Text, roadforer.Text, roadforeg.Text, roadforeb.Text,
                    Homebackr.Text, Homebackg.Text, Homebackb.Text, Homeforer.Text, Homeforeg.Text, Homeforeb.Text})
        ' An unchecked Check3rd replaces only the first third-colour field with "X". The other
        ' five are still written, so the field count does not change.
        f.AddRange({If(Check3rd.Checked, ThirdbackR.Text, "X"), ThirdbackG.Text, ThirdbackB.Text, thirdforer.Text, thirdforeG.Text, ThirdforeB.Text})
        ' Flipper index 1 stores "flip" for the visitor helmet. Otherwise a preset stores its
        ' resource key, and anything else stores the loaded picture's file name without its
        ' folder.
        If Flipper.SelectedIndex = 1 Then
            f.Add("flip")
        ElseIf vPreloadhelmet Then
            f.Add("My.Resources." & VhelmetPL.SelectedItem.ToString().Replace(" ", ""))
        Else
            f.Add(IO.Path.GetFileName(vhelmetload))
        End If
        ' At index 0 the home side is "flip", and at index 1 the visitor side is, so at those
        ' indices exactly one helmet is "flip". At any other index both helmets are written out.
        If Flipper.SelectedIndex = 0 Then
            f.Add("flip")
        ElseIf hPreloadhelmet Then
            f.Add("My.Resources." & HhelmetPL.SelectedItem.ToString().Replace(" ", "") & "R")
        Else
            f.Add(IO.Path.GetFileName(hhelmetload))
        End If
        ' The team abbreviation follows the two helmet fields.
        f.Add(Teamabb.Text)
        ' Each inner array is one player row, written in the order listed. QB rows have 8 fields,
        ' RB and WR rows 11, KR rows 5, K rows 9, DB rows 9, and LB and DL rows 7, which makes 378
        ' fields for this loop.
        For Each q In {New Object() {QB1name, QB1pass, QB1Aud, QB1run, QB1car, QB1mob, QB1notes, QB1exp},
                       New Object() {QB2name, QB2pass, QB2Aud, QB2run, QB2car, QB2mob, QB2notes, QB2exp},
                       New Object() {QB3name, QB3pass, QB3Aud, QB3run, QB3car, QB3mob, QB3notes, QB3exp},
                       New Object() {QB4name, QB4pass, QB4Aud, QB4run, QB4car, QB4mob, QB4notes, QB4exp},
                       New Object() {RB1name, RB1run, RB1fml, RB1style, RB1car, RB1recrat, RB1rec, RB1kr, RB1pr, RB1notes, RB1exp},
                       New Object() {RB2name, RB2run, RB2fml, RB2style, RB2car, RB2recrat, RB2rec, RB2kr, RB2pr, RB2notes, RB2exp},
                       New Object() {RB3name, RB3run, RB3fml, RB3style, RB3car, RB3recrat, RB3rec, RB3kr, RB3pr, RB3notes, RB3exp},
                       New Object() {RB4name, RB4run, RB4fml, RB4style, RB4car, RB4recrat, RB4rec, RB4kr, RB4pr, RB4notes, RB4exp},
                       New Object() {RB5name, RB5run, RB5fml, RB5style, RB5car, RB5recrat, RB5rec, RB5kr, RB5pr, RB5notes, RB5exp},
                       New Object() {WR1name, WR1run, WR1fml, WR1style, WR1car, WR1recrat, WR1rec, WR1kr, WR1pr, WR1notes, WR1exp},
                       New Object() {WR2name, WR2run, WR2fml, WR2style, WR2car, WR2recrat, WR2rec, WR2kr, WR2pr, WR2notes, WR2exp},
                       New Object() {WR3name, WR3run, WR3fml, WR3style, WR3car, WR3recrat, WR3rec, WR3kr, WR3pr, WR3notes, WR3exp},
                       New Object() {WR4name, WR4run, WR4fml, WR4style, WR4car, WR4recrat, WR4rec, WR4kr, WR4pr, WR4notes, WR4exp},
                       New Object() {WR5name, WR5run, WR5fml, WR5style, WR5car, WR5recrat, WR5rec, WR5kr, WR5pr, WR5notes, WR5exp},
                       New Object() {WR6name, WR6run, WR6fml, WR6style, WR6car, WR6recrat, WR6rec, WR6kr, WR6pr, WR6notes, WR6exp},
                       New Object() {WR7name, WR7run, WR7fml, WR7style, WR7car, WR7recrat, WR7rec, WR7kr, WR7pr, WR7notes, WR7exp},
                       New Object() {WR8name, WR8run, WR8fml, WR8style, WR8car, WR8recrat, WR8rec, WR8kr, WR8pr, WR8notes, WR8exp},
                       New Object() {KR1name, KR1kr, KR1pr, KR1notes, KR1exp}, New Object() {KR2name, KR2kr, KR2pr, KR2notes, KR2exp},
                       New Object() {KR3name, KR3kr, KR3pr, KR3notes, KR3exp}, New Object() {KR4name, KR4kr, KR4pr, KR4notes, KR4exp},
                       New Object() {K1name, K1punt, K1short, K1mid, K1long, K1lg, K1tb, K1notes, K1exp},
                       New Object() {K2name, K2punt, K2short, K2mid, K2long, K2lg, K2tb, K2notes, K2exp},
                       New Object() {K3name, K3punt, K3short, K3mid, K3long, K3lg, K3tb, K3notes, K3exp},
                       New Object() {K4name, K4punt, K4short, K4mid, K4long, K4lg, K4tb, K4notes, K4exp},
                       New Object() {K5name, K5punt, K5short, K5mid, K5long, K5lg, K5tb, K5notes, K5exp},
                       New Object() {DB1name, DB1pass, DB1run, DB1blitz, DB1tkl, DB1kr, DB1pr, DB1notes, DB1exp},
                       New Object() {DB2name, DB2pass, DB2run, DB2blitz, DB2tkl, DB2kr, DB2pr, DB2notes, DB2exp},
                       New Object() {DB3name, DB3pass, DB3run, DB3blitz, DB3tkl, DB3kr, DB3pr, DB3notes, DB3exp},
                       New Object() {DB4name, DB4pass, DB4run, DB4blitz, DB4tkl, DB4kr, DB4pr, DB4notes, DB4exp},
                       New Object() {DB5name, DB5pass, DB5run, DB5blitz, DB5tkl, DB5kr, DB5pr, DB5notes, DB5exp},
                       New Object() {DB6name, DB6pass, DB6run, DB6blitz, DB6tkl, DB6kr, DB6pr, DB6notes, DB6exp},
                       New Object() {LB1name, LB1pass, LB1run, LB1blitz, LB1tkl, LB1notes, LB1exp},
                       New Object() {LB2name, LB2pass, LB2run, LB2blitz, LB2tkl, LB2notes, LB2exp},
                       New Object() {LB3name, LB3pass, LB3run, LB3blitz, LB3tkl, LB3notes, LB3exp},
                       New Object() {LB4name, LB4pass, LB4run, LB4blitz, LB4tkl, LB4notes, LB4exp},
                       New Object() {LB5name, LB5pass, LB5run, LB5blitz, LB5tkl, LB5notes, LB5exp},
                       New Object() {LB6name, LB6pass, LB6run, LB6blitz, LB6tkl, LB6notes, LB6exp},
                       New Object() {DL1name, DL1pass, DL1run, DL1blitz, DL1tkl, DL1notes, DL1exp},
                       New Object() {DL2name, DL2pass, DL2run, DL2blitz, DL2TKL, DL2notes, DL2exp},
                       New Object() {DL3name, DL3pass, DL3run, DL3blitz, DL3tkl, DL3notes, DL3exp},
                       New Object() {DL4name, DL4pass, DL4run, DL4blitz, DL4tkl, DL4notes, DL4exp},
                       New Object() {DL5name, DL5pass, DL5run, DL5blitz, DL5tkl, DL5notes, DL5exp},
                       New Object() {DL6name, DL6pass, DL6run, DL6blitz, DL6tkl, DL6notes, DL6exp}}
            ' Each element of the row is treated as a Control and written according to its type,
            ' so one loop handles text boxes, combo boxes and check boxes alike.
            For Each c As Control In q
                ' Combo boxes give their picked item, the mobility box 1 or 0, text boxes their text.
                If TypeOf c Is ComboBox Then
                    ' Concatenating with "" turns a missing selection into an empty string, so an
                    ' unselected box still writes its field and the count stays fixed.
                    f.Add(CType(c, ComboBox).SelectedItem & "")
                ElseIf TypeOf c Is CheckBox Then
                    f.Add(If(CType(c, CheckBox).Checked, "1", "0"))
                Else
                    ' Controls that are neither combo boxes nor check boxes write their Text.
                    f.Add(c.Text)
                End If
            Next
        Next
        ' Offense style index i is stored as 2 - i, blitz style by name.
        f.AddRange({Coachname.Text, CStr(2 - offpstyle.SelectedIndex), defpstyle.SelectedItem & "", If(blitzstyle.SelectedIndex = 1, "Mid", If(blitzstyle.SelectedIndex = 2, "Low", "High"))})
        ' Twenty-four starter names are written as label text. The last is DLstarter4 when
        ' defpstyle index is 1 and LBstarter4 otherwise, so only one fourth-defender name is kept.
        f.AddRange({QBstarter1.Text, RBstarter1.Text, RBstarter2.Text, WRstarter1.Text, WRstarter2.Text, WRstarter3.Text, Pstarter1.Text, Kstarter1.Text,
                    KOSstarter1.Text, KRstarter1.Text, KRstarter2.Text, PRstarter1.Text, PRstarter2.Text, DBstarter1.Text, DBstarter2.Text, DBstarter3.Text,
                    DBstarter4.Text, LBstarter1.Text, LBstarter2.Text, LBstarter3.Text, DLstarter1.Text, DLstarter2.Text, DLstarter3.Text,
                    If(defpstyle.SelectedIndex = 1, DLstarter4.Text, LBstarter4.Text)})
        ' City, stadium, attendance and capacity are written as typed, with no numeric check.
        f.AddRange({citynameload.Text, Stadiumnameload.Text, Attendance.Text, Capacity.Text})
        ' January carries the roof: 1000 for a dome, 2000 added for a retractable roof.
        If isadome.Checked Then
            ' A dome writes 1000 in place of the January value, so JANTedit is not stored at all
            ' in that case.
            f.Add("1000")
        ElseIf isretractable.Checked Then
            ' For example, a January value of 40 is stored as 2040. CInt throws
            ' InvalidCastException on empty or non-numeric text, and the save then stops before
            ' the file is written.
            f.Add(CStr(CInt(JANTedit.Text) + 2000))
        Else
            ' With neither roof box checked, the January value is written as typed.
            f.Add(JANTedit.Text)
        End If
        ' February to December come next, then the twelve JANRedit to DECRedit values, the two
        ' check boxes as "1" or "0", the PenPG item, TextBox59 and the three accent colour parts.
        f.AddRange({FEBTedit.Text, MARTedit.Text, APRTedit.Text, MAYTedit.Text, JUNTedit.Text, JULTedit.Text, AUGTedit.Text, SEPTedit.Text, OCTTedit.Text, NOVTedit.Text, DECTedit.Text,
                    JANRedit.Text, FEBRedit.Text, MARRedit.Text, APRRedit.Text, MAYRedit.Text, JUNRedit.Text, JULRedit.Text, AUGRedit.Text, SEPRedit.Text, OCTRedit.Text, NOVRedit.Text, DECRedit.Text,
                    If(windy.Checked, "1", "0"), If(CheckBox3.Checked, "1", "0"), PenPG.SelectedItem & "", TextBox59.Text, accentR.Text, accentG.Text, accentB.Text})
        ' Linemen: rating index i is stored as 1 - i.
        For Each o In {New Object() {OL1name, OL1run, OL1pass, OL1notes, OL1exp}, New Object() {OL2name, OL2run, OL2pass, OL2notes, OL2exp},
                       New Object() {OL3name, OL3run, OL3pass, OL3notes, OL3exp}, New Object() {OL4name, OL4run, OL4pass, OL4notes, OL4exp},
                       New Object() {OL5name, OL5run, OL5pass, OL5notes, OL5exp}, New Object() {OL6name, OL6run, OL6pass, OL6notes, OL6exp},
                       New Object() {OL7name, OL7run, OL7pass, OL7notes, OL7exp}, New Object() {OL8name, OL8run, OL8pass, OL8notes, OL8exp}}
            ' For example, index 0 is stored as 1, index 1 as 0, index 2 as -1, and no selection
            ' (-1) as 2.
            f.AddRange({CStr(o(0).Text), CStr(1 - o(1).SelectedIndex), CStr(1 - o(2).SelectedIndex), CStr(o(3).Text), CStr(o(4).Text)})
        Next
        ' Level is stored by its index and SeasonLength by its item text.
        f.AddRange({OLstarter1.Text, OLstarter2.Text, OLstarter3.Text, OLstarter4.Text, OLstarter5.Text, CStr(Level.SelectedIndex), SeasonLength.SelectedItem & ""})

        ' WriteAllText creates or overwrites the chosen file in one call, and only after every
        ' field is collected, so an exception earlier in the handler leaves any existing file
        ' unchanged.
        IO.File.WriteAllText(SaveFileDialog1.FileName, TeamLine(f.ToArray()))
    End Sub
End Class
