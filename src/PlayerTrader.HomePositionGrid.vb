Option Explicit On

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds hdatagrid for the position chosen in hpositions. It sets which rating columns are
    ''' visible, loads that position's records from hraw and restyles the columns. It then marks the
    ''' players already placed in v1player to v4player.
    ''' </summary>
    Private Sub hpositions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles hpositions.SelectedIndexChanged
        ' Name, notes and experience show for every position; the rating columns are switched per
        ' position below.
        Playername.Visible = True : hplayernotes.Visible = True : hplayerexperience.Visible = True

        ' With no team loaded, the grid is neither cleared nor refilled, and column visibility
        ' stays as it was. Only the strike-through pass at the end runs, over whatever rows are
        ' still in the grid.
        If hteam.Text <> "" Then
            ' hraw(1) picks one of two layouts. When it holds "F~A~F", players are grouped in
            ' sections that end at marker strings ("--RB--", "--WR--" and so on, through
            ' "--END--"). Each section is read up to its marker, so section sizes can vary.
            ' Otherwise every position sits at fixed indices with a fixed number of records.
            If hraw(1) = "F~A~F" Then
                ' When hraw(1) holds "F~A~F", each position has its own branch: QB, then RB and WR
                ' together, then OL, K/P, KR/PR and DB, and a last branch for LB and DL. Every
                ' branch sets which rating columns are visible, clears the rows and sets the notes
                ' width. It then finds its section in hraw and adds one row per named record.
                ' Finally it colours all 26 columns from hdatagrid's current colours.
                If hpositions.SelectedItem = "QB" Then
                    ' For QB the visible rating columns are Audible, carries, run, Mobile and
                    ' pass. KR, PR, recrating, Recs and both blocking columns are hidden, as are
                    ' the defensive and kicking columns hidden on the lines below.
                    hplayerAudible.Visible = True : hplayercarries.Visible = True : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = True : hplayerMobile.Visible = True : hplayerpass.Visible = True : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    ' hplayertackles is set only in the two QB branches and no other branch
                    ' touches it. After any QB pass it therefore stays hidden for every position.
                    hplayertackles.Visible = False
                    hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' The rows are cleared first, so rows left from the previously shown position
                    ' never mix with this one. The notes width is not restored afterwards. It
                    ' stays until another branch sets its own value.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 303
                    ' The QB section comes first and has no leading marker: its records start at
                    ' index 4 and run up to "--RB--".
                    Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                    ' For a file just written by hFAFcreate_Click, "--RB--" sits at index 4,
                    ' straight after "--QB--" at 3. This loop then stops at once and the grid
                    ' stays empty, and the same happens in every later section. If "--RB--" never
                    ' lands on a record start, hcnt keeps growing by 8 until the array access
                    ' fails, and this method does not catch that.
                    Do While hdone = False
                        ' The end marker is only tested at the start of each record, so every
                        ' section must hold a whole number of records. A QB record is 8 entries:
                        ' with two QBs the records sit at 4 and 12, and "--RB--" must be at 20.
                        ' One extra entry would make the cursor step over the marker.
                        If hraw(hcnt) = "--RB--" Then
                            ' Setting the flag ends the loop on the marker without reading
                            ' anything past it. hcnt is local, so each other position finds its
                            ' own start with a separate scan.
                            hdone = True
                        Else
                            ' An empty name marks an unused slot. No row is added, but the cursor
                            ' still moves a full record, so later records stay aligned.
                            If hraw(hcnt) <> "" Then
                                ' Entry 5 of a QB record is held as 1 or 0. It is shown as "Yes"
                                ' or "No", then written back as a number right after the row is
                                ' added. A value in neither form is shown unchanged.
                                If hraw(hcnt + 5) = "1" Or hraw(hcnt + 5) = "Yes" Then : hraw(hcnt + 5) = "Yes"
                                ElseIf hraw(hcnt + 5) = "0" Or hraw(hcnt + 5) = "No" Then : hraw(hcnt + 5) = "No"
                                End If
                                ' 26 cells, one per grid column 0 to 25. Entries 1 and 2 go to
                                ' columns 14 and 15, and entries 3 and 4 go to columns 17 and 16,
                                ' in that crossed order. As in every position, the record's last
                                ' two entries go to columns 24 and 25.
                                Dim hrow() As String = {hraw(hcnt), "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 4), hraw(hcnt + 3), "", "", "", hraw(hcnt + 5), "", "", hraw(hcnt + 6), hraw(hcnt + 7)}
                                ' Rows.Add fills the new row's cells from the array in column
                                ' order. The position of each element, not a column name, decides
                                ' where an entry is shown.
                                hdatagrid.Rows.Add(hrow)
                                ' Anything other than "Yes" is written back as 0. An entry that
                                ' was none of 1, 0, "Yes" or "No" therefore becomes 0 after being
                                ' shown once.
                                If hraw(hcnt + 5) = "Yes" Then : hraw(hcnt + 5) = 1
                                Else : hraw(hcnt + 5) = 0
                                End If
                            End If
                            ' This 8 must equal the width the QB row array reads, entries 0 to 7.
                            ' If one changes without the other, every later record in the section
                            ' is misaligned.
                            hcnt += 8
                        End If
                    Loop
                    ' The selection colours are set equal to the normal colours, so selecting a
                    ' cell shows no highlight.
                    For i = 0 To 25
                        ' The colours come from hdatagrid's BackgroundColor and ForeColor.
                        ' hload_Click and hFAFcreate_Click set those before calling this method,
                        ' so the cells follow the loaded file's colours.
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        ' In the sectioned layout, header alignment is set here and in the KR/PR,
                        ' DB, LB and DL branches. RB, WR, OL and K/P do not set it, so they keep
                        ' whatever an earlier pass left on the header cells.
                        hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        ' EnableHeadersVisualStyles must be False, or the system theme draws the
                        ' headers and the Silver background is not used.
                        hdatagrid.EnableHeadersVisualStyles = False : hdatagrid.ColumnHeadersDefaultCellStyle.BackColor = Color.Silver
                    Next
                ElseIf hpositions.SelectedItem = "RB" Or hpositions.SelectedItem = "WR" Then
                    ' RB and WR share one visibility set. Carries, KR, PR, recrating, Recs, run,
                    ' fml and style are shown. Audible, pass, Mobile and the blocking, defensive
                    ' and kicking columns are hidden. The two positions differ only in notes width
                    ' and section markers.
                    hplayerAudible.Visible = False : hplayercarries.Visible = True : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = True : hplayerRecs.Visible = True : hplayerrun.Visible = True : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    hplayerfml.Visible = True : hplayerstyle.Visible = True
                    ' This single clear covers both the RB and WR sub-branches below.
                    hdatagrid.Rows.Clear()
                    ' RB reads the entries between "--RB--" and "--WR--", and WR reads those
                    ' between "--WR--" and "--OL--". Both build rows with the same 11-entry
                    ' mapping.
                    If hpositions.SelectedItem = "RB" Then
                        ' In this layout RB and WR both use 174. The fixed layout gives RB 191 and
                        ' WR 174.
                        hdatagrid.Columns("hplayerNotes").Width = 174
                        ' The marker search starts at 4, the first entry after the "--QB--" marker
                        ' that hFAFcreate_Click writes at index 3, so it passes over the whole QB
                        ' section first.
                        Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                        ' This scan tests every entry from index 4 on, so "--RB--" must be present
                        ' in hraw, or the index runs past the end of the array. A data entry whose
                        ' text equals the marker would also be taken as the section start.
                        Do Until hraw(hcnt) = "--RB--" : hcnt += 1 : Loop
                        ' Step past the marker to the first record of the section.
                        hcnt += 1
                        ' This is the same record loop as the QB one, but it ends at "--WR--" and
                        ' advances 11 entries per record.
                        Do While hdone = False
                            If hraw(hcnt) = "--WR--" Then
                                hdone = True
                            Else
                                If hraw(hcnt) <> "" Then
                                    ' RB and WR records are 11 entries. Entry 3 goes to column 1,
                                    ' entry 4 to 16, and entries 1 and 2 to 17 and 18. Entries 6
                                    ' and 5 go to 19 and 20, crossed, and entries 7 to 10 to
                                    ' columns 22 to 25.
                                    Dim hrow() As String = {hraw(hcnt), hraw(hcnt + 3), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 4), hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 6), hraw(hcnt + 5), "", hraw(hcnt + 7), hraw(hcnt + 8), hraw(hcnt + 9), hraw(hcnt + 10)}
                                    ' Example: a record starting at 50 puts hraw(50) in column 0
                                    ' and hraw(53) in column 1. hraw(54) goes to column 16,
                                    ' hraw(51) and hraw(52) to 17 and 18, and hraw(56) and
                                    ' hraw(55) to 19 and 20. hraw(57) to hraw(60) fill columns 22
                                    ' to 25, and columns 2 to 15 and 21 stay blank.
                                    hdatagrid.Rows.Add(hrow)
                                End If
                                ' Example: with "--RB--" at 20, records begin at 21, 32 and 43.
                                ' With three running backs, "--WR--" must sit at 54, which is 21 +
                                ' 3 × 11.
                                hcnt += 11
                            End If
                        Loop

                        ' This loop sets only cell colours. EnableHeadersVisualStyles and the
                        ' Silver header background are set only by the QB branches, so here they
                        ' are whatever an earlier QB pass left.
                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next

                    Else

                        ' WR uses the same notes width as RB in this layout.
                        hdatagrid.Columns("hplayerNotes").Width = 174
                        Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                        ' This scan again starts at 4 and passes through the QB and RB sections.
                        ' An entry there whose text is exactly "--WR--" would be taken as the
                        ' start of the WR section.
                        Do Until hraw(hcnt) = "--WR--" : hcnt += 1 : Loop
                        hcnt += 1
                        Do While hdone = False
                            ' WR is closed by "--OL--", the marker hFAFcreate_Click writes right
                            ' after "--WR--".
                            If hraw(hcnt) = "--OL--" Then
                                hdone = True
                            Else
                                If hraw(hcnt) <> "" Then
                                    ' Same 11-entry mapping as the RB rows above and the
                                    ' fixed-layout RB and WR rows below; a change to one array
                                    ' belongs in all of them.
                                    Dim hrow() As String = {hraw(hcnt), hraw(hcnt + 3), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 4), hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 6), hraw(hcnt + 5), "", hraw(hcnt + 7), hraw(hcnt + 8), hraw(hcnt + 9), hraw(hcnt + 10)}
                                    hdatagrid.Rows.Add(hrow)
                                End If
                                hcnt += 11
                            End If
                        Loop


                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next
                    End If

                ElseIf hpositions.SelectedItem = "OL" Then
                    ' OL shows only passblock and runblock among the rating columns. Carries, run,
                    ' KR, PR and every defensive and kicking column are hidden.
                    hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = True : hplayerrunblock.Visible = True
                    hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' 336 is the OL notes width in both layouts.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 336
                    Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                    ' Like every section scan, this needs "--OL--" to be present. The OL section
                    ' runs until "--K/P--".
                    Do Until hraw(hcnt) = "--OL--" : hcnt += 1 : Loop
                    hcnt += 1
                    Do While hdone = False
                        ' OL is closed by "--K/P--", so in this layout the K/P marker must come
                        ' directly after the OL records.
                        If hraw(hcnt) = "--K/P--" Then
                            hdone = True
                        Else
                            ' Only records with a name have entries 1 and 2 rewritten. An unused
                            ' slot keeps whatever raw text it had.
                            If hraw(hcnt) <> "" Then
                                ' Entries 1 and 2 of an OL record are held as 1, 0 or -1 and shown
                                ' as "Positive", "Neutral" or "Negative". A value in none of these
                                ' forms is shown as it is.
                                If hraw(hcnt + 1) = "1" Or hraw(hcnt + 1) = "Positive" Then : hraw(hcnt + 1) = "Positive"
                                ElseIf hraw(hcnt + 1) = "0" Or hraw(hcnt + 1) = "Neutral" Then : hraw(hcnt + 1) = "Neutral"
                                ElseIf hraw(hcnt + 1) = "-1" Or hraw(hcnt + 1) = "Negative" Then : hraw(hcnt + 1) = "Negative"
                                End If
                                ' Entry 2 goes through the same three-way mapping. Example: a
                                ' record with "-1" at entry 1 and "0" at entry 2 shows "Negative"
                                ' in column 9 and "Neutral" in column 13.
                                If hraw(hcnt + 2) = "1" Or hraw(hcnt + 2) = "Positive" Then : hraw(hcnt + 2) = "Positive"
                                ElseIf hraw(hcnt + 2) = "0" Or hraw(hcnt + 2) = "Neutral" Then : hraw(hcnt + 2) = "Neutral"
                                ElseIf hraw(hcnt + 2) = "-1" Or hraw(hcnt + 2) = "Negative" Then : hraw(hcnt + 2) = "Negative"
                                End If
                                ' OL records are 5 entries: entry 1 goes to column 9, entry 2 to
                                ' column 13, and entries 3 and 4 to columns 24 and 25.
                                Dim hrow() As String = {hraw(hcnt), "", "", "", "", "", "", "", "", hraw(hcnt + 1), "", "", "", hraw(hcnt + 2), "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 3), hraw(hcnt + 4)}
                                ' hrow was built while hraw held the words. The cells keep
                                ' "Positive", "Neutral" or "Negative" even after the entries are
                                ' changed back below.
                                hdatagrid.Rows.Add(hrow)
                                ' After the row is added, the entries go back to 1, 0 or -1, so
                                ' hraw holds the numeric coding again. A value matching no form is
                                ' left unchanged.
                                If hraw(hcnt + 1) = "1" Or hraw(hcnt + 1) = "Positive" Then : hraw(hcnt + 1) = 1
                                ElseIf hraw(hcnt + 1) = "0" Or hraw(hcnt + 1) = "Neutral" Then : hraw(hcnt + 1) = 0
                                ElseIf hraw(hcnt + 1) = "-1" Or hraw(hcnt + 1) = "Negative" Then : hraw(hcnt + 1) = -1
                                End If
                                ' Entry 2 is turned back into a number the same way. After a pass,
                                ' both entries read 1, 0 or -1 again whenever they started in one
                                ' of the six known forms.
                                If hraw(hcnt + 2) = "1" Or hraw(hcnt + 2) = "Positive" Then : hraw(hcnt + 2) = 1
                                ElseIf hraw(hcnt + 2) = "0" Or hraw(hcnt + 2) = "Neutral" Then : hraw(hcnt + 2) = 0
                                ElseIf hraw(hcnt + 2) = "-1" Or hraw(hcnt + 2) = "Negative" Then : hraw(hcnt + 2) = -1
                                End If
                            End If
                            ' Example: "--OL--" at 60 puts records at 61 and 66. With two linemen,
                            ' "--K/P--" must be at 71.
                            hcnt += 5
                        End If
                    Loop
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                    Next


                ElseIf hpositions.SelectedItem = "K/P" Then
                    ' K/P shows the six kicking columns, Punt, shortfg, midfg, long, longfg and
                    ' TB, and hides every other rating column.
                    hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                    hplayerPunt.Visible = True : hplayershortfg.Visible = True : hplayermidfg.Visible = True : hplayerlong.Visible = True : hplayerlongfg.Visible = True : hplayerTB.Visible = True
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' K/P uses 248 here and 265 in the fixed layout.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 248
                    Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                    ' The scan starts at 4 and passes through the QB, RB, WR and OL sections
                    ' before it reaches "--K/P--".
                    Do Until hraw(hcnt) = "--K/P--" : hcnt += 1 : Loop
                    hcnt += 1
                    Do While hdone = False
                        ' The K/P section ends at "--KR/PR--". In a file from hFAFcreate_Click,
                        ' K/P therefore comes before KR/PR. The fixed team layout is the other way
                        ' round, with KR/PR at 203 and K/P at 223.
                        If hraw(hcnt) = "--KR/PR--" Then
                            hdone = True
                        Else
                            If hraw(hcnt) <> "" Then
                                ' K/P records are 9 entries: entries 1 to 6 fill columns 3 to 8,
                                ' and entries 7 and 8 fill columns 24 and 25.
                                Dim hrow() As String = {hraw(hcnt), "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 3), hraw(hcnt + 4), hraw(hcnt + 5), hraw(hcnt + 6), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 7), hraw(hcnt + 8)}
                                ' The name goes to column 0. Columns 1, 2 and 9 to 23 stay blank,
                                ' so only the kicking columns and the last two cells carry data.
                                hdatagrid.Rows.Add(hrow)
                            End If
                            ' Example: "--K/P--" at 80 gives records at 81 and 90. With two
                            ' kickers, "--KR/PR--" must be at 99.
                            hcnt += 9
                        End If
                    Loop
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                    Next

                ElseIf hpositions.SelectedItem = "KR/PR" Then
                    ' KR/PR shows only the KR and PR rating columns. Every other rating column is
                    ' hidden.
                    hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' KR/PR uses 488 here and 505 in the fixed layout.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 488
                    Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                    Do Until hraw(hcnt) = "--KR/PR--" : hcnt += 1 : Loop
                    hcnt += 1
                    Do While hdone = False
                        ' The KR/PR section is closed by "--DB--", the next marker
                        ' hFAFcreate_Click writes.
                        If hraw(hcnt) = "--DB--" Then
                            hdone = True
                        Else
                            If hraw(hcnt) <> "" Then
                                ' KR/PR records are 5 entries, with entries 1 to 4 in columns 22
                                ' to 25.
                                Dim hrow() As String = {hraw(hcnt), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 3), hraw(hcnt + 4)}
                                ' Only the name and four entries are shown, so columns 1 to 21
                                ' stay blank.
                                hdatagrid.Rows.Add(hrow)
                            End If
                            ' Example: "--KR/PR--" at 100 gives records at 101 and 106. With two
                            ' returners, "--DB--" sits at 111.
                            hcnt += 5
                        End If
                    Loop

                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Next

                ElseIf hpositions.SelectedItem = "DB" Then
                    ' DB shows KR and PR together with rund, passd and blitz. The LB and DL branch
                    ' below shows only the three defensive columns.
                    hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    hplayerrund.Visible = True : hplayerpassd.Visible = True : hplayerblitz.Visible = True
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    'Hide
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' 346 is the DB notes width in both layouts.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 346
                    Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                    Do Until hraw(hcnt) = "--DB--" : hcnt += 1 : Loop
                    hcnt += 1
                    Do While hdone = False
                        ' The DB section ends at "--LB--".
                        If hraw(hcnt) = "--LB--" Then
                            hdone = True
                        Else
                            If hraw(hcnt) <> "" Then
                                ' DB records are 9 entries. Entry 4 goes to column 2, entries 1 to
                                ' 3 to columns 10 to 12, and entries 5 to 8 to columns 22 to 25.
                                Dim hrow() As String = {hraw(hcnt), "", hraw(hcnt + 4), "", "", "", "", "", "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 3), "", "", "", "", "", "", "", "", "", hraw(hcnt + 5), hraw(hcnt + 6), hraw(hcnt + 7), hraw(hcnt + 8)}
                                ' Example: a record starting at 120 puts hraw(124) in column 2 and
                                ' hraw(121) to hraw(123) in columns 10 to 12. hraw(125) to
                                ' hraw(128) go to columns 22 to 25.
                                hdatagrid.Rows.Add(hrow)
                            End If
                            ' Nine entries per DB record, entries 0 to 8 as read in the row above.
                            hcnt += 9
                        End If
                    Loop

                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Next
                Else

                    ' LB and DL share this visibility: only rund, passd and blitz among the rating
                    ' columns. This last branch takes every item not matched above, and any item
                    ' other than "LB" is read as DL.
                    hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                    hplayerrund.Visible = True : hplayerpassd.Visible = True : hplayerblitz.Visible = True
                    hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                    hplayerfml.Visible = False : hplayerstyle.Visible = False
                    ' 414 is the LB and DL notes width in both layouts.
                    hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 414
                    If hpositions.SelectedItem = "LB" Then
                        If hteam.Text <> "" Then
                            Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                            ' The scan starts at 4 and passes every earlier section before it
                            ' reaches "--LB--".
                            Do Until hraw(hcnt) = "--LB--" : hcnt += 1 : Loop
                            hcnt += 1
                            Do While hdone = False
                                ' The LB section ends at "--DL--".
                                If hraw(hcnt) = "--DL--" Then
                                    hdone = True
                                Else
                                    If hraw(hcnt) <> "" Then
                                        ' LB and DL records are 7 entries, placed like DB rows but
                                        ' with columns 22 and 23 left blank and entries 5 and 6 in
                                        ' columns 24 and 25.
                                        Dim hrow() As String = {hraw(hcnt), "", hraw(hcnt + 4), "", "", "", "", "", "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 3), "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 5), hraw(hcnt + 6)}
                                        hdatagrid.Rows.Add(hrow)
                                    End If
                                    ' Example: "--LB--" at 150 gives records at 151 and 158. With
                                    ' two linebackers, "--DL--" must be at 165.
                                    hcnt += 7
                                End If
                            Loop


                            For i = 0 To 25
                                hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                                hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                            Next
                        End If
                    Else
                        If hteam.Text <> "" Then
                            Dim hdone As Boolean = False : Dim hcnt As Integer = 4
                            ' This scan covers the longest stretch, from index 4 through every
                            ' earlier section, before it reaches "--DL--".
                            Do Until hraw(hcnt) = "--DL--" : hcnt += 1 : Loop
                            hcnt += 1
                            Do While hdone = False
                                ' DL is the last section, closed by "--END--" instead of another
                                ' position's marker.
                                If hraw(hcnt) = "--END--" Then
                                    hdone = True
                                Else
                                    If hraw(hcnt) <> "" Then
                                        Dim hrow() As String = {hraw(hcnt), "", hraw(hcnt + 4), "", "", "", "", "", "", "", hraw(hcnt + 1), hraw(hcnt + 2), hraw(hcnt + 3), "", "", "", "", "", "", "", "", "", "", "", hraw(hcnt + 5), hraw(hcnt + 6)}
                                        hdatagrid.Rows.Add(hrow)
                                    End If
                                    ' Example: "--DL--" at 200 with three linemen gives records at
                                    ' 201, 208 and 215. "--END--" must then sit at 222.
                                    hcnt += 7
                                End If
                            Loop


                            For i = 0 To 25
                                hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                                hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                            Next
                        End If
                    End If
                End If
            ElseIf hpositions.SelectedItem = "QB" Then
                ' The fixed layout uses the same QB visibility flags as the sectioned one.
                hplayerAudible.Visible = True : hplayercarries.Visible = True : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = True : hplayerMobile.Visible = True : hplayerpass.Visible = True : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayertackles.Visible = False
                hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                ' The two layouts use different notes-column widths for the same position, for
                ' example 303 against 320 for QB and 174 against 191 for RB. Each layout keeps its
                ' own value.
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 320
                ' Four QB records of 8 entries start at 28, 36, 44 and 52, so entry 5 of each sits
                ' at 33, 41, 49 and 57. The block ends at 59, and RB starts at 60.
                If hteam.Text <> "" Then
                    ' Same 1/0 to "Yes"/"No" round trip as in the sectioned layout, done here by
                    ' fixed index for each QB.
                    If hraw(33) = "1" Or hraw(33) = "Yes" Then : hraw(33) = "Yes"
                    ElseIf hraw(33) = "0" Or hraw(33) = "No" Then : hraw(33) = "No"
                    End If
                    ' 41 is entry 5 of the second QB record, which starts at 36.
                    If hraw(41) = "1" Or hraw(41) = "Yes" Then : hraw(41) = "Yes"
                    ElseIf hraw(41) = "0" Or hraw(41) = "No" Then : hraw(41) = "No"
                    End If
                    If hraw(49) = "1" Or hraw(49) = "Yes" Then : hraw(49) = "Yes"
                    ElseIf hraw(49) = "0" Or hraw(49) = "No" Then : hraw(49) = "No"
                    End If
                    If hraw(57) = "1" Or hraw(57) = "Yes" Then : hraw(57) = "Yes"
                    ElseIf hraw(57) = "0" Or hraw(57) = "No" Then : hraw(57) = "No"
                    End If
                    ' This layout has no empty-name check, so all four slots always get a row,
                    ' even when blank.
                    Dim hrow() As String = {hraw(28), "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(29), hraw(30), hraw(32), hraw(31), "", "", "", hraw(33), "", "", hraw(34), hraw(35)}
                    ' The first QB record runs from 28 to 35. 29 and 30 go to columns 14 and 15,
                    ' 32 and 31 to 16 and 17, 33 to 21, and 34 and 35 to 24 and 25. Column 24 is
                    ' the cell the double-click handlers copy into the notes slots.
                    hdatagrid.Rows.Add(hrow)
                    ' hrow is pointed at a new array. The row already added keeps the values it
                    ' was given.
                    hrow = {hraw(36), "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(37), hraw(38), hraw(40), hraw(39), "", "", "", hraw(41), "", "", hraw(42), hraw(43)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(44), "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(45), hraw(46), hraw(48), hraw(47), "", "", "", hraw(49), "", "", hraw(50), hraw(51)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(52), "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(53), hraw(54), hraw(56), hraw(55), "", "", "", hraw(57), "", "", hraw(58), hraw(59)}
                    hdatagrid.Rows.Add(hrow)
                    ' Assigning 1 or 0 to a String element stores "1" or "0", so the next pass
                    ' finds the numeric form again.
                    If hraw(33) = "Yes" Then : hraw(33) = 1
                    Else : hraw(33) = 0
                    End If
                    If hraw(41) = "Yes" Then : hraw(41) = 1
                    Else : hraw(41) = 0
                    End If
                    If hraw(49) = "Yes" Then : hraw(49) = 1
                    Else : hraw(49) = 0
                    End If
                    If hraw(57) = "Yes" Then : hraw(57) = 1
                    Else : hraw(57) = 0
                    End If
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        hdatagrid.EnableHeadersVisualStyles = False : hdatagrid.ColumnHeadersDefaultCellStyle.BackColor = Color.Silver
                    Next
                End If
            ElseIf hpositions.SelectedItem = "RB" Or hpositions.SelectedItem = "WR" Then
                ' RB and WR get the same visibility set as in the sectioned layout.
                hplayerAudible.Visible = False : hplayercarries.Visible = True : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = True : hplayerRecs.Visible = True : hplayerrun.Visible = True : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = True : hplayerstyle.Visible = True
                hdatagrid.Rows.Clear()
                If hpositions.SelectedItem = "RB" Then
                    ' RB uses 191 in this layout, while WR below uses 174.
                    hdatagrid.Columns("hplayerNotes").Width = 191
                    If hteam.Text <> "" Then
                        ' Five RB records of 11 entries start at 60, 71, 82, 93 and 104, ending at
                        ' 114. The field order matches the sectioned RB rows.
                        Dim hrow() As String = {hraw(60), hraw(63), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(64), hraw(61), hraw(62), hraw(66), hraw(65), "", hraw(67), hraw(68), hraw(69), hraw(70)}
                        ' The first RB record runs from 60 to 70. 63 goes to column 1, 64 to 16,
                        ' 61 and 62 to 17 and 18, 66 and 65 to 19 and 20, and 67 to 70 to columns
                        ' 22 to 25.
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(71), hraw(74), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(75), hraw(72), hraw(73), hraw(77), hraw(76), "", hraw(78), hraw(79), hraw(80), hraw(81)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(82), hraw(85), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(86), hraw(83), hraw(84), hraw(88), hraw(87), "", hraw(89), hraw(90), hraw(91), hraw(92)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(93), hraw(96), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(97), hraw(94), hraw(95), hraw(99), hraw(98), "", hraw(100), hraw(101), hraw(102), hraw(103)}
                        hdatagrid.Rows.Add(hrow)
                        ' The fifth record runs from 104 to 114. The WR block begins at the next
                        ' index, 115.
                        hrow = {hraw(104), hraw(107), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(108), hraw(105), hraw(106), hraw(110), hraw(109), "", hraw(111), hraw(112), hraw(113), hraw(114)}
                        hdatagrid.Rows.Add(hrow)
                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next
                    End If
                Else
                    If hteam.Text <> "" Then
                        ' Here the width is set only when a team name exists. The RB branch sets
                        ' its width before that check.
                        hdatagrid.Columns("hplayerNotes").Width = 174
                        ' Eight WR records of 11 entries run from 115 to 202: 115 + 8 × 11 = 203,
                        ' where KR/PR begins.
                        Dim hrow() As String = {hraw(115), hraw(118), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(119), hraw(116), hraw(117), hraw(121), hraw(120), "", hraw(122), hraw(123), hraw(124), hraw(125)}
                        ' The first WR record runs from 115 to 125 and uses the same entry order
                        ' as the RB records.
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(126), hraw(129), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(130), hraw(127), hraw(128), hraw(132), hraw(131), "", hraw(133), hraw(134), hraw(135), hraw(136)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(137), hraw(140), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(141), hraw(138), hraw(139), hraw(143), hraw(142), "", hraw(144), hraw(145), hraw(146), hraw(147)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(148), hraw(151), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(152), hraw(149), hraw(150), hraw(154), hraw(153), "", hraw(155), hraw(156), hraw(157), hraw(158)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(159), hraw(162), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(163), hraw(160), hraw(161), hraw(165), hraw(164), "", hraw(166), hraw(167), hraw(168), hraw(169)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(170), hraw(173), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(174), hraw(171), hraw(172), hraw(176), hraw(175), "", hraw(177), hraw(178), hraw(179), hraw(180)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(181), hraw(184), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(185), hraw(182), hraw(183), hraw(187), hraw(186), "", hraw(188), hraw(189), hraw(190), hraw(191)}
                        hdatagrid.Rows.Add(hrow)
                        ' The eighth and last WR record runs from 192 to 202.
                        hrow = {hraw(192), hraw(195), "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(196), hraw(193), hraw(194), hraw(198), hraw(197), "", hraw(199), hraw(200), hraw(201), hraw(202)}
                        hdatagrid.Rows.Add(hrow)
                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next
                    End If
                End If
            ElseIf hpositions.SelectedItem = "OL" Then
                ' OL gets the same visibility set as in the sectioned layout.
                hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = True : hplayerrunblock.Visible = True
                hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                ' The notes width is set before the team-name check, as in RB, so it changes even
                ' with no team loaded.
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 336
                If hteam.Text <> "" Then
                    ' The For header steps by 4 and the body adds 1, so each pass handles two
                    ' entries and then moves on 5. Trace: i is 470 then 471, Next makes it 475,
                    ' then 476, and so on up to 505 and 506. Next then gives 510, which ends the
                    ' loop. Entries 1 and 2 of all eight OL records are covered.
                    For i = 470 To 506 Step 4
                        If hraw(i) = "1" Or hraw(i) = "Positive" Then : hraw(i) = "Positive"
                        ElseIf hraw(i) = "0" Or hraw(i) = "Neutral" Then : hraw(i) = "Neutral"
                        ElseIf hraw(i) = "-1" Or hraw(i) = "Negative" Then : hraw(i) = "Negative"
                        End If
                        ' Changing the loop variable inside the body is allowed in a Visual Basic
                        ' For loop. Next adds the step to the changed value.
                        i += 1
                        If hraw(i) = "1" Or hraw(i) = "Positive" Then : hraw(i) = "Positive"
                        ElseIf hraw(i) = "0" Or hraw(i) = "Neutral" Then : hraw(i) = "Neutral"
                        ElseIf hraw(i) = "-1" Or hraw(i) = "Negative" Then : hraw(i) = "Negative"
                        End If
                    Next
                    ' Eight OL records of 5 entries run from 469 to 508. This block does not
                    ' follow on from DL, which ends at 405.
                    Dim hrow() As String = {hraw(469), "", "", "", "", "", "", "", "", hraw(470), "", "", "", hraw(471), "", "", "", "", "", "", "", "", "", "", hraw(472), hraw(473)}
                    ' The first OL record runs from 469 to 473. 470 goes to column 9, 471 to 13,
                    ' and 472 and 473 to columns 24 and 25.
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(474), "", "", "", "", "", "", "", "", hraw(475), "", "", "", hraw(476), "", "", "", "", "", "", "", "", "", "", hraw(477), hraw(478)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(479), "", "", "", "", "", "", "", "", hraw(480), "", "", "", hraw(481), "", "", "", "", "", "", "", "", "", "", hraw(482), hraw(483)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(484), "", "", "", "", "", "", "", "", hraw(485), "", "", "", hraw(486), "", "", "", "", "", "", "", "", "", "", hraw(487), hraw(488)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(489), "", "", "", "", "", "", "", "", hraw(490), "", "", "", hraw(491), "", "", "", "", "", "", "", "", "", "", hraw(492), hraw(493)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(494), "", "", "", "", "", "", "", "", hraw(495), "", "", "", hraw(496), "", "", "", "", "", "", "", "", "", "", hraw(497), hraw(498)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(499), "", "", "", "", "", "", "", "", hraw(500), "", "", "", hraw(501), "", "", "", "", "", "", "", "", "", "", hraw(502), hraw(503)}
                    hdatagrid.Rows.Add(hrow)
                    ' The eighth record runs from 504 to 508, the last index this method reads.
                    hrow = {hraw(504), "", "", "", "", "", "", "", "", hraw(505), "", "", "", hraw(506), "", "", "", "", "", "", "", "", "", "", hraw(507), hraw(508)}
                    hdatagrid.Rows.Add(hrow)
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                    Next

                    ' This uses the same 5-entry stepping as the first loop. It turns the words
                    ' back into 1, 0 or -1 once all eight rows have been added.
                    For i = 470 To 506 Step 4
                        If hraw(i) = "1" Or hraw(i) = "Positive" Then : hraw(i) = 1
                        ElseIf hraw(i) = "0" Or hraw(i) = "Neutral" Then : hraw(i) = 0
                        ElseIf hraw(i) = "-1" Or hraw(i) = "Negative" Then : hraw(i) = -1
                        End If
                        i += 1
                        If hraw(i) = "1" Or hraw(i) = "Positive" Then : hraw(i) = 1
                        ElseIf hraw(i) = "0" Or hraw(i) = "Neutral" Then : hraw(i) = 0
                        ElseIf hraw(i) = "-1" Or hraw(i) = "Negative" Then : hraw(i) = -1
                        End If
                    Next
                End If
            ElseIf hpositions.SelectedItem = "KR/PR" Then
                hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                ' KR/PR uses 505 here and 488 in the sectioned layout.
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 505
                If hteam.Text <> "" Then

                    ' Four KR/PR records of 5 entries run from 203 to 222, and K/P starts at 223.
                    Dim hrow() As String = {hraw(203), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(204), hraw(205), hraw(206), hraw(207)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(208), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(209), hraw(210), hraw(211), hraw(212)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(213), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(214), hraw(215), hraw(216), hraw(217)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(218), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(219), hraw(220), hraw(221), hraw(222)}
                    ' The fourth record runs from 218 to 222 and ends the KR/PR block.
                    hdatagrid.Rows.Add(hrow)

                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        hdatagrid.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Next
                End If
            ElseIf hpositions.SelectedItem = "K/P" Then
                ' K/P shows the same kicking columns as in the sectioned layout.
                hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayerrund.Visible = False : hplayerpassd.Visible = False : hplayerblitz.Visible = False
                hplayerPunt.Visible = True : hplayershortfg.Visible = True : hplayermidfg.Visible = True : hplayerlong.Visible = True : hplayerlongfg.Visible = True : hplayerTB.Visible = True
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 265
                If hteam.Text <> "" Then
                    ' Five K/P records of 9 entries run from 223 to 267, and DB starts at 268.
                    Dim hrow() As String = {hraw(223), "", "", hraw(224), hraw(225), hraw(226), hraw(227), hraw(228), hraw(229), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(230), hraw(231)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(232), "", "", hraw(233), hraw(234), hraw(235), hraw(236), hraw(237), hraw(238), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(239), hraw(240)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(241), "", "", hraw(242), hraw(243), hraw(244), hraw(245), hraw(246), hraw(247), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(248), hraw(249)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(250), "", "", hraw(251), hraw(252), hraw(253), hraw(254), hraw(255), hraw(256), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(257), hraw(258)}
                    hdatagrid.Rows.Add(hrow)
                    ' The fifth record runs from 259 to 267, directly before the DB block at 268.
                    hrow = {hraw(259), "", "", hraw(260), hraw(261), hraw(262), hraw(263), hraw(264), hraw(265), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", hraw(266), hraw(267)}
                    hdatagrid.Rows.Add(hrow)
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                    Next
                End If
            ElseIf hpositions.SelectedItem = "DB" Then
                hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = True : hplayerPR.Visible = True : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayerrund.Visible = True : hplayerpassd.Visible = True : hplayerblitz.Visible = True
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 346
                If hteam.Text <> "" Then
                    ' Six DB records of 9 entries run from 268 to 321, and LB starts at 322.
                    Dim hrow() As String = {hraw(268), "", hraw(272), "", "", "", "", "", "", "", hraw(269), hraw(270), hraw(271), "", "", "", "", "", "", "", "", "", hraw(273), hraw(274), hraw(275), hraw(276)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(277), "", hraw(281), "", "", "", "", "", "", "", hraw(278), hraw(279), hraw(280), "", "", "", "", "", "", "", "", "", hraw(282), hraw(283), hraw(284), hraw(285)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(286), "", hraw(290), "", "", "", "", "", "", "", hraw(287), hraw(288), hraw(289), "", "", "", "", "", "", "", "", "", hraw(291), hraw(292), hraw(293), hraw(294)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(295), "", hraw(299), "", "", "", "", "", "", "", hraw(296), hraw(297), hraw(298), "", "", "", "", "", "", "", "", "", hraw(300), hraw(301), hraw(302), hraw(303)}
                    hdatagrid.Rows.Add(hrow)
                    hrow = {hraw(304), "", hraw(308), "", "", "", "", "", "", "", hraw(305), hraw(306), hraw(307), "", "", "", "", "", "", "", "", "", hraw(309), hraw(310), hraw(311), hraw(312)}
                    hdatagrid.Rows.Add(hrow)
                    ' The sixth record runs from 313 to 321.
                    hrow = {hraw(313), "", hraw(317), "", "", "", "", "", "", "", hraw(314), hraw(315), hraw(316), "", "", "", "", "", "", "", "", "", hraw(318), hraw(319), hraw(320), hraw(321)}
                    hdatagrid.Rows.Add(hrow)
                    For i = 0 To 25
                        hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                    Next
                End If
            Else
                ' As in the sectioned layout, every item not matched above reaches this branch and
                ' is read as DL unless it is "LB".
                hplayerAudible.Visible = False : hplayercarries.Visible = False : hplayerKR.Visible = False : hplayerPR.Visible = False : hplayerrecrating.Visible = False : hplayerRecs.Visible = False : hplayerrun.Visible = False : hplayerpass.Visible = False : hplayerMobile.Visible = False : hplayerpassblock.Visible = False : hplayerrunblock.Visible = False
                hplayerrund.Visible = True : hplayerpassd.Visible = True : hplayerblitz.Visible = True
                hplayerPunt.Visible = False : hplayershortfg.Visible = False : hplayermidfg.Visible = False : hplayerlong.Visible = False : hplayerlongfg.Visible = False : hplayerTB.Visible = False
                hplayerfml.Visible = False : hplayerstyle.Visible = False
                hdatagrid.Rows.Clear() : hdatagrid.Columns("hplayerNotes").Width = 414
                If hpositions.SelectedItem = "LB" Then
                    If hteam.Text <> "" Then
                        ' Six LB records of 7 entries run from 322 to 363, and DL follows at 364.
                        Dim hrow() As String = {hraw(322), "", hraw(326), "", "", "", "", "", "", "", hraw(323), hraw(324), hraw(325), "", "", "", "", "", "", "", "", "", "", "", hraw(327), hraw(328)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(329), "", hraw(333), "", "", "", "", "", "", "", hraw(330), hraw(331), hraw(332), "", "", "", "", "", "", "", "", "", "", "", hraw(334), hraw(335)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(336), "", hraw(340), "", "", "", "", "", "", "", hraw(337), hraw(338), hraw(339), "", "", "", "", "", "", "", "", "", "", "", hraw(341), hraw(342)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(343), "", hraw(347), "", "", "", "", "", "", "", hraw(344), hraw(345), hraw(346), "", "", "", "", "", "", "", "", "", "", "", hraw(348), hraw(349)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(350), "", hraw(354), "", "", "", "", "", "", "", hraw(351), hraw(352), hraw(353), "", "", "", "", "", "", "", "", "", "", "", hraw(355), hraw(356)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(357), "", hraw(361), "", "", "", "", "", "", "", hraw(358), hraw(359), hraw(360), "", "", "", "", "", "", "", "", "", "", "", hraw(362), hraw(363)}
                        hdatagrid.Rows.Add(hrow)
                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next
                    End If
                Else
                    If hteam.Text <> "" Then
                        ' Six DL records of 7 entries run from 364 to 405.
                        Dim hrow() As String = {hraw(364), "", hraw(368), "", "", "", "", "", "", "", hraw(365), hraw(366), hraw(367), "", "", "", "", "", "", "", "", "", "", "", hraw(369), hraw(370)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(371), "", hraw(375), "", "", "", "", "", "", "", hraw(372), hraw(373), hraw(374), "", "", "", "", "", "", "", "", "", "", "", hraw(376), hraw(377)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(378), "", hraw(382), "", "", "", "", "", "", "", hraw(379), hraw(380), hraw(381), "", "", "", "", "", "", "", "", "", "", "", hraw(383), hraw(384)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(385), "", hraw(389), "", "", "", "", "", "", "", hraw(386), hraw(387), hraw(388), "", "", "", "", "", "", "", "", "", "", "", hraw(390), hraw(391)}
                        hdatagrid.Rows.Add(hrow)
                        hrow = {hraw(392), "", hraw(396), "", "", "", "", "", "", "", hraw(393), hraw(394), hraw(395), "", "", "", "", "", "", "", "", "", "", "", hraw(397), hraw(398)}
                        hdatagrid.Rows.Add(hrow)
                        ' The sixth DL record runs from 399 to 405. This method reads nothing from
                        ' 406 to 468, and its OL block starts at 469.
                        hrow = {hraw(399), "", hraw(403), "", "", "", "", "", "", "", hraw(400), hraw(401), hraw(402), "", "", "", "", "", "", "", "", "", "", "", hraw(404), hraw(405)}
                        hdatagrid.Rows.Add(hrow)
                        For i = 0 To 25
                            hdatagrid.Columns(i).DefaultCellStyle.BackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.ForeColor = hdatagrid.ForeColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionBackColor = hdatagrid.BackgroundColor : hdatagrid.Columns(i).DefaultCellStyle.SelectionForeColor = hdatagrid.ForeColor
                        Next
                    End If

                End If
            End If
        End If

        ' plcnt steps through the grid rows from 0 upward.
        Dim plcnt As Integer
        plcnt = 0
        If hdatagrid.Rows.Count > 0 Then
            ' Example: with 5 rows, plcnt takes the values 0 to 4. The loop stops once plcnt is 5,
            ' which is more than Count - 1 = 4.
            Do Until plcnt > hdatagrid.Rows.Count - 1
                ' A row is struck through when its name cell equals the text of any of v1player to
                ' v4player; all other names are bold only. An empty name cell equals an empty
                ' slot, so blank rows are struck through while any slot is empty.
                If hdatagrid(0, plcnt).Value <> v1player.Text And hdatagrid(0, plcnt).Value <> v2player.Text And hdatagrid(0, plcnt).Value <> v3player.Text And hdatagrid(0, plcnt).Value <> v4player.Text Then
                    ' Rows made by Rows.Add carry no cell font, so each row gets one here. Without
                    ' this pass, queued names would lose their mark every time the position
                    ' changes.
                    hdatagrid(0, plcnt).Style.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold)
                Else
                    ' This is the same Bold plus Strikeout look the hdatagrid double-click handler
                    ' gives a row when it queues a player. Rows marked here and rows marked there
                    ' look alike.
                    hdatagrid(0, plcnt).Style.Font = New Font("Microsoft Sans Serif", 8.25, CType((FontStyle.Bold Or FontStyle.Strikeout), FontStyle))
                End If
                plcnt += 1
            Loop
        End If
    End Sub
End Class
