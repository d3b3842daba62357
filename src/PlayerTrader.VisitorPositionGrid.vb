' Fills the grid vDatagrid with roster rows for the item chosen in vpositions, reading them from
' the flat string sequence vraw and switching on only the stat members that fit that position.
' vraw is read in one of two layouts. When vraw(1) equals "F~A~F", each position's records are
' found by scanning for section markers such as "--RB--" and walking fixed-size records up to the
' next marker. Otherwise each position reads a hard-coded block of indices. Yes/No and
' Positive/Neutral/Negative fields are rewritten in vraw as words just before the rows are added,
' then turned back into numeric codes right after. A final pass formats the first cell of every
' row, striking it through when it matches h1player through h4player.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the position selection changes and rebuilds the grid from scratch. Each branch
    ''' sets visibility flags for its position, clears the rows and sets the playerNotes column
    ''' width. It then adds one 26-value row per record, for column indices 0 to 25, which are the
    ''' same columns the styling loops cover with x from 0 to 25. Finally it restyles those columns
    ''' before the highlighting pass at the end.
    ''' </summary>
    Private Sub vpositions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpositions.SelectedIndexChanged

        ' These three are made visible for every position, before the team check below, so they
        ' stay shown even when the handler returns without loading rows.
        Playername.Visible = True
        playerNotes.Visible = True
        playerExperience.Visible = True

        ' With no team text the handler stops here, before any row is cleared, so the grid keeps
        ' whatever rows the previous selection put in it and the highlighting pass does not run.
        If vteam.Text = "" Then
            Exit Sub
        End If

        ' vraw(1) picks the layout. When it equals this marker string, sections are found by
        ' scanning and may hold any number of records. In the Else part each position has a fixed
        ' block of indices and a fixed record count.
        If vraw(1) = "F~A~F" Then
            ' QB records begin at index 4 with no leading marker of their own and run until the
            ' "--RB--" marker.
            If vpositions.SelectedItem = "QB" Then

                ' The quarterback set of flags is assigned outright, so whatever the previous
                ' position showed is overwritten rather than added to.
                playerAudible.Visible = True
                playercarries.Visible = True
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = True
                playerMobile.Visible = True
                playerPass.Visible = True
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playertackles.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                ' Rows are cleared first, so switching position replaces the listed records
                ' instead of appending to them.
                vDatagrid.Rows.Clear()
                ' The notes column width differs per branch; it is 303 here, while the
                ' fixed-layout QB branch uses 320.
                vDatagrid.Columns("playerNotes").Width = 303

                ' endit ends the walk, and j is the index of the current record's first field. j
                ' only ever lands on record starts, so the end marker must sit exactly where the
                ' next record would begin.
                Dim endit As Boolean = False
                Dim j As Integer = 4
                While endit = False
                    ' Only the element at a record start is compared with the marker. With a start
                    ' of 4 and a stride of 8, the checks fall on 4, 12, 20 and so on, so a marker
                    ' at index 28 ends the section after three records.
                    If vraw(j) = "--RB--" Then
                        endit = True
                    Else
                        ' A record whose first field is blank adds no row, but j still advances by
                        ' the full stride below, which keeps later records aligned.
                        If vraw(j) <> "" Then
                            ' The field at j+5 is a yes/no flag held as "1" or "0" and rewritten
                            ' as "Yes" or "No" for display. A value already in word form keeps
                            ' that word, and any other value reaches the grid unchanged.
                            If vraw(j + 5) = "1" Or vraw(j + 5) = "Yes" Then
                                vraw(j + 5) = "Yes"
                            ElseIf vraw(j + 5) = "0" Or vraw(j + 5) = "No" Then
                                vraw(j + 5) = "No"
                            End If
                            ' Fields map to columns as j to 0, j+1 to 14, j+2 to 15, j+4 to 16,
                            ' j+3 to 17, j+5 to 21, j+6 to 24 and j+7 to 25. Note that j+3 and j+4
                            ' trade places, and columns 1 to 13, 18 to 20, 22 and 23 get empty
                            ' strings.
                            vDatagrid.Rows.Add(vraw(j), "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(j + 1), vraw(j + 2), vraw(j + 4), vraw(j + 3), "", "", "", vraw(j + 5), "", "", vraw(j + 6), vraw(j + 7))
                            ' Once the row holds the text, the flag in vraw becomes a number
                            ' again: "Yes" gives 1, and anything else, including a blank or
                            ' unrecognised value, gives 0. The cell already added keeps its "Yes"
                            ' or "No", because the grid received the string and not the array
                            ' slot.
                            If vraw(j + 5) = "Yes" Then
                                vraw(j + 5) = 1
                            Else
                                vraw(j + 5) = 0
                            End If
                        End If
                        ' Records are eight fields long, so a record at 4 covers indices 4 to 11
                        ' and the next one starts at 12.
                        j = j + 8
                    End If
                End While
                ' The styling loop covers columns 0 to 25, the same 26 columns each Rows.Add
                ' fills.
                Dim x As Integer = 0
                While x <= 25
                    ' Selection colours are set equal to the normal colours, so a selected cell
                    ' looks the same as an unselected one.
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' Header visual styles must be off for the silver header background to show.
                    ' These are grid-wide settings, so once a QB list has been shown they stay in
                    ' force for the other positions as well.
                    vDatagrid.EnableHeadersVisualStyles = False
                    vDatagrid.ColumnHeadersDefaultCellStyle.BackColor = Color.Silver
                    x = x + 1
                End While

            ElseIf vpositions.SelectedItem = "RB" Or vpositions.SelectedItem = "WR" Then

                ' Running backs and receivers share one visibility set, including the fumble and
                ' style members; only the section read and the notes width differ between them.
                playerAudible.Visible = False
                playercarries.Visible = True
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = True
                playerRecs.Visible = True
                playerRun.Visible = True
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = True
                playerstyle.Visible = True
                vDatagrid.Rows.Clear()
                ' For RB the notes column is 174 wide here, against 191 in the fixed-layout RB
                ' branch.
                If vpositions.SelectedItem = "RB" Then
                    vDatagrid.Columns("playerNotes").Width = 174

                    Dim endit As Boolean = False
                    ' j starts at 4 and moves one element at a time until it reaches "--RB--".
                    ' Every element is checked, not just record starts, so the first element equal
                    ' to the marker text stops the scan, and the marker must exist for the loop to
                    ' end.
                    Dim j As Integer = 4
                    While vraw(j) <> "--RB--"
                        j = j + 1
                    End While
                    ' Step past the marker so that j points at the first RB record.
                    j = j + 1
                    While endit = False
                        ' The RB section ends where "--WR--" appears at a record start.
                        If vraw(j) = "--WR--" Then
                            endit = True
                        Else
                            If vraw(j) <> "" Then
                                ' Eleven-field records map j to column 0, j+3 to 1, j+4 to 16, j+1
                                ' to 17, j+2 to 18, j+6 to 19 and j+5 to 20. Fields j+7 through
                                ' j+10 fill columns 22 to 25, while columns 2 to 15 and 21 stay
                                ' empty. For example, a record starting at 40 puts vraw(43) in
                                ' column 1 and vraw(44) in column 16.
                                vDatagrid.Rows.Add(vraw(j), vraw(j + 3), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(j + 4), vraw(j + 1), vraw(j + 2), vraw(j + 6), vraw(j + 5), "", vraw(j + 7), vraw(j + 8), vraw(j + 9), vraw(j + 10))
                            End If
                            ' The stride is 11, so records at 40 and 51 are consecutive, and a
                            ' blank name still uses up all eleven slots.
                            j = j + 11
                        End If
                    End While
                    ' Unlike the QB branch and the later branches, this loop leaves header
                    ' alignment alone, so the headers keep whatever alignment an earlier branch
                    ' last set.
                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While

                Else
                    ' WR uses the same width and the same record shape as RB; only the section
                    ' markers differ.
                    vDatagrid.Columns("playerNotes").Width = 174

                    Dim endit As Boolean = False
                    Dim j As Integer = 4
                    ' The scan restarts at index 4 and walks past the QB and RB sections to find
                    ' "--WR--".
                    While vraw(j) <> "--WR--"
                        j = j + 1
                    End While
                    j = j + 1
                    While endit = False
                        ' Receivers end at "--OL--", which must fall on an eleven-field boundary
                        ' counted from the element after "--WR--".
                        If vraw(j) = "--OL--" Then
                            endit = True
                        Else
                            If vraw(j) <> "" Then
                                vDatagrid.Rows.Add(vraw(j), vraw(j + 3), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(j + 4), vraw(j + 1), vraw(j + 2), vraw(j + 6), vraw(j + 5), "", vraw(j + 7), vraw(j + 8), vraw(j + 9), vraw(j + 10))
                            End If
                            ' Same eleven-field stride as RB, which matches the identical column
                            ' mapping both sections use.
                            j = j + 11
                        End If
                    End While
                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While

                End If

            ElseIf vpositions.SelectedItem = "OL" Then

                ' Line players show only the pass-block and run-block members from the
                ' position-specific set.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = True
                playerrunblock.Visible = True
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                ' OL uses a notes width of 336 in both layouts.
                vDatagrid.Columns("playerNotes").Width = 336

                Dim endit As Boolean = False
                Dim j As Integer = 4
                ' Scan from index 4 to "--OL--", passing the QB, RB and WR sections.
                While vraw(j) <> "--OL--"
                    j = j + 1
                End While
                j = j + 1
                While endit = False
                    ' OL records run until the "--K/P--" marker.
                    If vraw(j) = "--K/P--" Then
                        endit = True
                    Else
                        If vraw(j) <> "" Then
                            ' Fields j+1 and j+2 are three-state values held as "1", "0" or "-1",
                            ' and they become "Positive", "Neutral" or "Negative" for display. A
                            ' value already in word form keeps it, and anything else is left
                            ' unchanged.
                            If vraw(j + 1) = "1" Or vraw(j + 1) = "Positive" Then
                                vraw(j + 1) = "Positive"
                            ElseIf vraw(j + 1) = "0" Or vraw(j + 1) = "Neutral" Then
                                vraw(j + 1) = "Neutral"
                            ElseIf vraw(j + 1) = "-1" Or vraw(j + 1) = "Negative" Then
                                vraw(j + 1) = "Negative"
                            End If
                            If vraw(j + 2) = "1" Or vraw(j + 2) = "Positive" Then
                                vraw(j + 2) = "Positive"
                            ElseIf vraw(j + 2) = "0" Or vraw(j + 2) = "Neutral" Then
                                vraw(j + 2) = "Neutral"
                            ElseIf vraw(j + 2) = "-1" Or vraw(j + 2) = "Negative" Then
                                vraw(j + 2) = "Negative"
                            End If

                            ' Five-field records map j to column 0, j+1 to 9, j+2 to 13, j+3 to 24
                            ' and j+4 to 25, with every other column empty. The word forms are in
                            ' place at this point, so those are what the grid shows.
                            vDatagrid.Rows.Add(vraw(j), "", "", "", "", "", "", "", "", vraw(j + 1), "", "", "", vraw(j + 2), "", "", "", "", "", "", "", "", "", "", vraw(j + 3), vraw(j + 4))

                            ' After the row exists, both fields go back to 1, 0 or -1, and values
                            ' that matched none of the forms stay as they were. For example,
                            ' "Negative" returns to -1 in vraw while the cell still shows
                            ' "Negative".
                            If vraw(j + 1) = "1" Or vraw(j + 1) = "Positive" Then
                                vraw(j + 1) = 1
                            ElseIf vraw(j + 1) = "0" Or vraw(j + 1) = "Neutral" Then
                                vraw(j + 1) = 0
                            ElseIf vraw(j + 1) = "-1" Or vraw(j + 1) = "Negative" Then
                                vraw(j + 1) = -1
                            End If
                            If vraw(j + 2) = "1" Or vraw(j + 2) = "Positive" Then
                                vraw(j + 2) = 1
                            ElseIf vraw(j + 2) = "0" Or vraw(j + 2) = "Neutral" Then
                                vraw(j + 2) = 0
                            ElseIf vraw(j + 2) = "-1" Or vraw(j + 2) = "Negative" Then
                                vraw(j + 2) = -1
                            End If

                        End If
                        ' Stride 5, so a record starting at 70 covers indices 70 to 74.
                        j = j + 5
                    End If
                End While
                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    x = x + 1
                End While

            ElseIf vpositions.SelectedItem = "K/P" Then

                ' Kickers and punters show only the punt, the field-goal ranges, the long and TB
                ' members.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = True
                playershortfg.Visible = True
                playermidfg.Visible = True
                playerlong.Visible = True
                playerlongfg.Visible = True
                playerTB.Visible = True
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 248

                Dim endit As Boolean = False
                Dim j As Integer = 4
                ' Scan to "--K/P--", passing every section that comes before it.
                While vraw(j) <> "--K/P--"
                    j = j + 1
                End While
                j = j + 1
                While endit = False
                    ' Kicking records end at "--KR/PR--".
                    If vraw(j) = "--KR/PR--" Then
                        endit = True
                    Else
                        If vraw(j) <> "" Then
                            ' Nine-field records send j to column 0, j+1 through j+6 to columns 3
                            ' through 8 in order, j+7 to 24 and j+8 to 25. Columns 1, 2 and 9 to
                            ' 23 are empty.
                            vDatagrid.Rows.Add(vraw(j), "", "", vraw(j + 1), vraw(j + 2), vraw(j + 3), vraw(j + 4), vraw(j + 5), vraw(j + 6), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(j + 7), vraw(j + 8))
                        End If
                        ' Stride 9 puts the next j on the following record's first field.
                        j = j + 9
                    End If
                End While
                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    x = x + 1
                End While

            ElseIf vpositions.SelectedItem = "KR/PR" Then

                ' Returners show only the KR and PR members from the position-specific set.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                ' The width is 488 here and 505 in the fixed-layout returner branch.
                vDatagrid.Columns("playerNotes").Width = 488

                Dim endit As Boolean = False
                Dim j As Integer = 4
                ' Scan from index 4 to the returner section marker.
                While vraw(j) <> "--KR/PR--"
                    j = j + 1
                End While
                j = j + 1
                While endit = False
                    ' Returner records end at "--DB--".
                    If vraw(j) = "--DB--" Then
                        endit = True
                    Else
                        If vraw(j) <> "" Then
                            ' Five-field records send j to column 0 and j+1 through j+4 to columns
                            ' 22 through 25, leaving columns 1 to 21 empty.
                            vDatagrid.Rows.Add(vraw(j), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(j + 1), vraw(j + 2), vraw(j + 3), vraw(j + 4))
                        End If
                        ' Stride 5, matching the five fields mapped above.
                        j = j + 5
                    End If
                End While
                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    ' Header cells are centred in this branch, and that setting stays on the
                    ' columns after the handler returns.
                    vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    x = x + 1
                End While

            ElseIf vpositions.SelectedItem = "DB" Then

                ' Defensive backs show the KR and PR members together with the run-defence,
                ' pass-defence and blitz members.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = True
                playerpassD.Visible = True
                playerblitz.Visible = True
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 346

                Dim endit As Boolean = False
                Dim j As Integer = 4
                ' Scan from index 4 to "--DB--".
                While vraw(j) <> "--DB--"
                    j = j + 1
                End While
                j = j + 1
                While endit = False
                    ' DB records end at "--LB--".
                    If vraw(j) = "--LB--" Then
                        endit = True
                    Else
                        If vraw(j) <> "" Then
                            ' Nine-field records send j to column 0, j+4 to 2, j+1 through j+3 to
                            ' columns 10 to 12, and j+5 through j+8 to columns 22 to 25. For
                            ' example, a record at 100 puts vraw(104) in column 2 and vraw(101) in
                            ' column 10.
                            vDatagrid.Rows.Add(vraw(j), "", vraw(j + 4), "", "", "", "", "", "", "", vraw(j + 1), vraw(j + 2), vraw(j + 3), "", "", "", "", "", "", "", "", "", vraw(j + 5), vraw(j + 6), vraw(j + 7), vraw(j + 8))
                        End If
                        ' Stride 9, so the record after one at 100 starts at 109.
                        j = j + 9
                    End If
                End While
                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    x = x + 1
                End While

            Else

                ' Any selection not matched above lands here, so this branch serves LB and every
                ' remaining value. The visibility set is shared, and only the section read depends
                ' on whether the item is "LB".
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = True
                playerpassD.Visible = True
                playerblitz.Visible = True
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                ' LB and the other items in this branch all use a notes width of 414.
                vDatagrid.Columns("playerNotes").Width = 414
                ' LB reads its own section, while any other item that reaches this branch, such as
                ' "DL", reads the DL section.
                If vpositions.SelectedItem = "LB" Then
                    If vteam.Text = "" Then
                        Exit Sub
                    End If
                    Dim endit As Boolean = False
                    Dim j As Integer = 4
                    ' Scan from index 4 to "--LB--".
                    While vraw(j) <> "--LB--"
                        j = j + 1
                    End While
                    j = j + 1
                    While endit = False
                        ' LB records end at "--DL--".
                        If vraw(j) = "--DL--" Then
                            endit = True
                        Else
                            If vraw(j) <> "" Then
                                ' Seven-field records map their first four fields like DB: j to 0,
                                ' j+4 to 2, and j+1 through j+3 to 10 to 12. Only j+5 and j+6
                                ' follow, into columns 24 and 25, so columns 22 and 23 stay empty
                                ' here, unlike DB.
                                vDatagrid.Rows.Add(vraw(j), "", vraw(j + 4), "", "", "", "", "", "", "", vraw(j + 1), vraw(j + 2), vraw(j + 3), "", "", "", "", "", "", "", "", "", "", "", vraw(j + 5), vraw(j + 6))
                            End If
                            ' Stride 7, so the record after one at 200 starts at 207.
                            j = j + 7
                        End If
                    End While
                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        x = x + 1
                    End While
                Else
                    If vteam.Text = "" Then
                        Exit Sub
                    End If
                    Dim endit As Boolean = False
                    Dim j As Integer = 4
                    ' Scan to "--DL--", the last section in the layout.
                    While vraw(j) <> "--DL--"
                        j = j + 1
                    End While
                    j = j + 1
                    While endit = False
                        ' The DL section closes the layout, ending at "--END--".
                        If vraw(j) = "--END--" Then
                            endit = True
                        Else
                            If vraw(j) <> "" Then
                                ' Same seven-field shape and column mapping as LB.
                                vDatagrid.Rows.Add(vraw(j), "", vraw(j + 4), "", "", "", "", "", "", "", vraw(j + 1), vraw(j + 2), vraw(j + 3), "", "", "", "", "", "", "", "", "", "", "", vraw(j + 5), vraw(j + 6))
                            End If
                            ' Stride 7, matching the LB walk.
                            j = j + 7
                        End If
                    End While
                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        x = x + 1
                    End While
                End If

            End If

        Else
            ' In the fixed layout each position reads a hard-coded block of vraw, so the row count
            ' is fixed and blank names are not skipped. QB takes indices 28 to 59, which is four
            ' eight-field records.
            If vpositions.SelectedItem = "QB" Then

                playerAudible.Visible = True
                playercarries.Visible = True
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = True
                playerMobile.Visible = True
                playerPass.Visible = True
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playertackles.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                ' QB notes width is 320 in this layout.
                vDatagrid.Columns("playerNotes").Width = 320

                If vteam.Text = "" Then
                    Exit Sub
                End If

                ' The four QB flags sit at 33, 41, 49 and 57, the sixth field of the records
                ' starting at 28, 36, 44 and 52. They become "Yes" or "No" before the rows are
                ' added.
                If vraw(33) = "1" Or vraw(33) = "Yes" Then
                    vraw(33) = "Yes"
                ElseIf vraw(33) = "0" Or vraw(33) = "No" Then
                    vraw(33) = "No"
                End If
                If vraw(41) = "1" Or vraw(41) = "Yes" Then
                    vraw(41) = "Yes"
                ElseIf vraw(41) = "0" Or vraw(41) = "No" Then
                    vraw(41) = "No"
                End If
                If vraw(49) = "1" Or vraw(49) = "Yes" Then
                    vraw(49) = "Yes"
                ElseIf vraw(49) = "0" Or vraw(49) = "No" Then
                    vraw(49) = "No"
                End If
                If vraw(57) = "1" Or vraw(57) = "Yes" Then
                    vraw(57) = "Yes"
                ElseIf vraw(57) = "0" Or vraw(57) = "No" Then
                    vraw(57) = "No"
                End If
                ' These rows use the same column mapping as the QB rows in the marker layout, with
                ' j fixed at 28, 36, 44 and 52.
                vDatagrid.Rows.Add(vraw(28), "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(29), vraw(30), vraw(32), vraw(31), "", "", "", vraw(33), "", "", vraw(34), vraw(35))
                vDatagrid.Rows.Add(vraw(36), "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(37), vraw(38), vraw(40), vraw(39), "", "", "", vraw(41), "", "", vraw(42), vraw(43))
                vDatagrid.Rows.Add(vraw(44), "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(45), vraw(46), vraw(48), vraw(47), "", "", "", vraw(49), "", "", vraw(50), vraw(51))
                vDatagrid.Rows.Add(vraw(52), "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(53), vraw(54), vraw(56), vraw(55), "", "", "", vraw(57), "", "", vraw(58), vraw(59))

                Dim x As Integer = 0
                ' After the rows are added, each flag goes back to 1 for "Yes" and 0 for anything
                ' else; the cells keep their word form.
                If vraw(33) = "Yes" Then
                    vraw(33) = 1
                Else
                    vraw(33) = 0
                End If
                If vraw(41) = "Yes" Then
                    vraw(41) = 1
                Else
                    vraw(41) = 0
                End If
                If vraw(49) = "Yes" Then
                    vraw(49) = 1
                Else
                    vraw(49) = 0
                End If
                If vraw(57) = "Yes" Then
                    vraw(57) = 1
                Else
                    vraw(57) = 0
                End If
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' The same grid-wide header settings as the marker-layout QB branch, and they
                    ' persist for other positions in the same way.
                    vDatagrid.EnableHeadersVisualStyles = False
                    vDatagrid.ColumnHeadersDefaultCellStyle.BackColor = Color.Silver
                    x = x + 1
                End While
            ElseIf vpositions.SelectedItem = "RB" Or vpositions.SelectedItem = "WR" Then

                ' RB and WR share this visibility set in the fixed layout as well.
                playerAudible.Visible = False
                playercarries.Visible = True
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = True
                playerRecs.Visible = True
                playerRun.Visible = True
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = True
                playerstyle.Visible = True
                vDatagrid.Rows.Clear()

                If vpositions.SelectedItem = "RB" Then
                    ' RB rows come from indices 60 to 114, five eleven-field records starting at
                    ' 60, 71, 82, 93 and 104.
                    vDatagrid.Columns("playerNotes").Width = 191
                    If vteam.Text = "" Then
                        Exit Sub
                    End If
                    ' The column mapping matches the marker-layout RB rows with j at 60, so
                    ' vraw(63) goes to column 1 and vraw(64) to column 16.
                    vDatagrid.Rows.Add(vraw(60), vraw(63), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(64), vraw(61), vraw(62), vraw(66), vraw(65), "", vraw(67), vraw(68), vraw(69), vraw(70))
                    vDatagrid.Rows.Add(vraw(71), vraw(74), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(75), vraw(72), vraw(73), vraw(77), vraw(76), "", vraw(78), vraw(79), vraw(80), vraw(81))
                    vDatagrid.Rows.Add(vraw(82), vraw(85), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(86), vraw(83), vraw(84), vraw(88), vraw(87), "", vraw(89), vraw(90), vraw(91), vraw(92))
                    vDatagrid.Rows.Add(vraw(93), vraw(96), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(97), vraw(94), vraw(95), vraw(99), vraw(98), "", vraw(100), vraw(101), vraw(102), vraw(103))
                    vDatagrid.Rows.Add(vraw(104), vraw(107), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(108), vraw(105), vraw(106), vraw(110), vraw(109), "", vraw(111), vraw(112), vraw(113), vraw(114))

                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While
                Else
                    If vteam.Text = "" Then
                        Exit Sub
                    End If
                    ' WR notes width is 174 here, narrower than the 191 used for RB in this
                    ' layout.
                    vDatagrid.Columns("playerNotes").Width = 174
                    ' WR rows come from indices 115 to 202, eight eleven-field records starting
                    ' every 11 indices from 115 and mapped like the RB rows.
                    vDatagrid.Rows.Add(vraw(115), vraw(118), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(119), vraw(116), vraw(117), vraw(121), vraw(120), "", vraw(122), vraw(123), vraw(124), vraw(125))
                    vDatagrid.Rows.Add(vraw(126), vraw(129), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(130), vraw(127), vraw(128), vraw(132), vraw(131), "", vraw(133), vraw(134), vraw(135), vraw(136))
                    vDatagrid.Rows.Add(vraw(137), vraw(140), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(141), vraw(138), vraw(139), vraw(143), vraw(142), "", vraw(144), vraw(145), vraw(146), vraw(147))
                    vDatagrid.Rows.Add(vraw(148), vraw(151), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(152), vraw(149), vraw(150), vraw(154), vraw(153), "", vraw(155), vraw(156), vraw(157), vraw(158))
                    vDatagrid.Rows.Add(vraw(159), vraw(162), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(163), vraw(160), vraw(161), vraw(165), vraw(164), "", vraw(166), vraw(167), vraw(168), vraw(169))
                    vDatagrid.Rows.Add(vraw(170), vraw(173), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(174), vraw(171), vraw(172), vraw(176), vraw(175), "", vraw(177), vraw(178), vraw(179), vraw(180))
                    vDatagrid.Rows.Add(vraw(181), vraw(184), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(185), vraw(182), vraw(183), vraw(187), vraw(186), "", vraw(188), vraw(189), vraw(190), vraw(191))
                    vDatagrid.Rows.Add(vraw(192), vraw(195), "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(196), vraw(193), vraw(194), vraw(198), vraw(197), "", vraw(199), vraw(200), vraw(201), vraw(202))

                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While
                End If

            ElseIf vpositions.SelectedItem = "OL" Then

                ' Offensive line visibility matches the marker-layout OL branch.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = True
                playerrunblock.Visible = True
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 336

                If vteam.Text = "" Then
                    Exit Sub
                End If

                ' The three-state fields of the eight OL records sit in pairs at 470 and 471, 475
                ' and 476, and so on up to 505 and 506. x handles the first field of a pair, steps
                ' one to the second, then steps four to the next record. For example, x goes 470,
                ' 471, then 475, and after handling 505 and 506 it becomes 510, which ends the
                ' loop.
                Dim x As Integer = 470
                While x <= 506
                    If vraw(x) = "1" Or vraw(x) = "Positive" Then
                        vraw(x) = "Positive"
                    ElseIf vraw(x) = "0" Or vraw(x) = "Neutral" Then
                        vraw(x) = "Neutral"
                    ElseIf vraw(x) = "-1" Or vraw(x) = "Negative" Then
                        vraw(x) = "Negative"
                    End If
                    x = x + 1
                    If vraw(x) = "1" Or vraw(x) = "Positive" Then
                        vraw(x) = "Positive"
                    ElseIf vraw(x) = "0" Or vraw(x) = "Neutral" Then
                        vraw(x) = "Neutral"
                    ElseIf vraw(x) = "-1" Or vraw(x) = "Negative" Then
                        vraw(x) = "Negative"
                    End If
                    ' One step plus four adds up to the five-field record stride.
                    x = x + 4
                End While

                ' OL rows read indices 469 to 508, from five-field records starting at 469, 474
                ' and so on up to 504, with the marker-layout OL mapping.
                vDatagrid.Rows.Add(vraw(469), "", "", "", "", "", "", "", "", vraw(470), "", "", "", vraw(471), "", "", "", "", "", "", "", "", "", "", vraw(472), vraw(473))
                vDatagrid.Rows.Add(vraw(474), "", "", "", "", "", "", "", "", vraw(475), "", "", "", vraw(476), "", "", "", "", "", "", "", "", "", "", vraw(477), vraw(478))
                vDatagrid.Rows.Add(vraw(479), "", "", "", "", "", "", "", "", vraw(480), "", "", "", vraw(481), "", "", "", "", "", "", "", "", "", "", vraw(482), vraw(483))
                vDatagrid.Rows.Add(vraw(484), "", "", "", "", "", "", "", "", vraw(485), "", "", "", vraw(486), "", "", "", "", "", "", "", "", "", "", vraw(487), vraw(488))
                vDatagrid.Rows.Add(vraw(489), "", "", "", "", "", "", "", "", vraw(490), "", "", "", vraw(491), "", "", "", "", "", "", "", "", "", "", vraw(492), vraw(493))
                vDatagrid.Rows.Add(vraw(494), "", "", "", "", "", "", "", "", vraw(495), "", "", "", vraw(496), "", "", "", "", "", "", "", "", "", "", vraw(497), vraw(498))
                vDatagrid.Rows.Add(vraw(499), "", "", "", "", "", "", "", "", vraw(500), "", "", "", vraw(501), "", "", "", "", "", "", "", "", "", "", vraw(502), vraw(503))
                vDatagrid.Rows.Add(vraw(504), "", "", "", "", "", "", "", "", vraw(505), "", "", "", vraw(506), "", "", "", "", "", "", "", "", "", "", vraw(507), vraw(508))

                ' x is reused as the column counter, so it must be reset to 0 before styling.
                x = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    x = x + 1
                End While

                ' The same pair walk turns the words back into 1, 0 or -1 now that the rows hold
                ' the text; values that match nothing are left alone.
                x = 470
                While x <= 506
                    If vraw(x) = "1" Or vraw(x) = "Positive" Then
                        vraw(x) = 1
                    ElseIf vraw(x) = "0" Or vraw(x) = "Neutral" Then
                        vraw(x) = 0
                    ElseIf vraw(x) = "-1" Or vraw(x) = "Negative" Then
                        vraw(x) = -1
                    End If
                    x = x + 1
                    If vraw(x) = "1" Or vraw(x) = "Positive" Then
                        vraw(x) = 1
                    ElseIf vraw(x) = "0" Or vraw(x) = "Neutral" Then
                        vraw(x) = 0
                    ElseIf vraw(x) = "-1" Or vraw(x) = "Negative" Then
                        vraw(x) = -1
                    End If
                    x = x + 4
                End While
            ElseIf vpositions.SelectedItem = "KR/PR" Then
                ' Returner visibility matches the marker-layout returner branch.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 505

                If vteam.Text = "" Then
                    Exit Sub
                End If

                ' Returner rows are four five-field records at 203, 208, 213 and 218, with fields
                ' j+1 through j+4 going to columns 22 to 25.
                vDatagrid.Rows.Add(vraw(203), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(204), vraw(205), vraw(206), vraw(207))
                vDatagrid.Rows.Add(vraw(208), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(209), vraw(210), vraw(211), vraw(212))
                vDatagrid.Rows.Add(vraw(213), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(214), vraw(215), vraw(216), vraw(217))
                vDatagrid.Rows.Add(vraw(218), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(219), vraw(220), vraw(221), vraw(222))

                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    x = x + 1
                End While
            ElseIf vpositions.SelectedItem = "K/P" Then
                ' Kicking visibility matches the marker-layout K/P branch.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = False
                playerpassD.Visible = False
                playerblitz.Visible = False
                playerPunt.Visible = True
                playershortfg.Visible = True
                playermidfg.Visible = True
                playerlong.Visible = True
                playerlongfg.Visible = True
                playerTB.Visible = True
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 265

                If vteam.Text = "" Then
                    Exit Sub
                End If

                ' Kicking rows are five nine-field records covering 223 to 267, with fields j+1
                ' through j+6 in columns 3 to 8 and the last two fields in 24 and 25.
                vDatagrid.Rows.Add(vraw(223), "", "", vraw(224), vraw(225), vraw(226), vraw(227), vraw(228), vraw(229), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(230), vraw(231))
                vDatagrid.Rows.Add(vraw(232), "", "", vraw(233), vraw(234), vraw(235), vraw(236), vraw(237), vraw(238), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(239), vraw(240))
                vDatagrid.Rows.Add(vraw(241), "", "", vraw(242), vraw(243), vraw(244), vraw(245), vraw(246), vraw(247), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(248), vraw(249))
                vDatagrid.Rows.Add(vraw(250), "", "", vraw(251), vraw(252), vraw(253), vraw(254), vraw(255), vraw(256), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(257), vraw(258))
                vDatagrid.Rows.Add(vraw(259), "", "", vraw(260), vraw(261), vraw(262), vraw(263), vraw(264), vraw(265), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", vraw(266), vraw(267))

                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    x = x + 1
                End While
            ElseIf vpositions.SelectedItem = "DB" Then
                ' Defensive back visibility matches the marker-layout DB branch.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = True
                playerPR.Visible = True
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = True
                playerpassD.Visible = True
                playerblitz.Visible = True
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 346

                If vteam.Text = "" Then
                    Exit Sub
                End If

                ' DB rows are six nine-field records starting at 268 through 313, mapped like the
                ' marker-layout DB rows, so vraw(272) lands in column 2.
                vDatagrid.Rows.Add(vraw(268), "", vraw(272), "", "", "", "", "", "", "", vraw(269), vraw(270), vraw(271), "", "", "", "", "", "", "", "", "", vraw(273), vraw(274), vraw(275), vraw(276))
                vDatagrid.Rows.Add(vraw(277), "", vraw(281), "", "", "", "", "", "", "", vraw(278), vraw(279), vraw(280), "", "", "", "", "", "", "", "", "", vraw(282), vraw(283), vraw(284), vraw(285))
                vDatagrid.Rows.Add(vraw(286), "", vraw(290), "", "", "", "", "", "", "", vraw(287), vraw(288), vraw(289), "", "", "", "", "", "", "", "", "", vraw(291), vraw(292), vraw(293), vraw(294))
                vDatagrid.Rows.Add(vraw(295), "", vraw(299), "", "", "", "", "", "", "", vraw(296), vraw(297), vraw(298), "", "", "", "", "", "", "", "", "", vraw(300), vraw(301), vraw(302), vraw(303))
                vDatagrid.Rows.Add(vraw(304), "", vraw(308), "", "", "", "", "", "", "", vraw(305), vraw(306), vraw(307), "", "", "", "", "", "", "", "", "", vraw(309), vraw(310), vraw(311), vraw(312))
                vDatagrid.Rows.Add(vraw(313), "", vraw(317), "", "", "", "", "", "", "", vraw(314), vraw(315), vraw(316), "", "", "", "", "", "", "", "", "", vraw(318), vraw(319), vraw(320), vraw(321))

                Dim x As Integer = 0
                While x <= 25
                    vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                    vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                    x = x + 1
                End While
            Else

                ' This catch-all branch works as in the marker layout: "LB" reads the LB block,
                ' and any other item reads the DL block.
                playerAudible.Visible = False
                playercarries.Visible = False
                playerKR.Visible = False
                playerPR.Visible = False
                playerrecrating.Visible = False
                playerRecs.Visible = False
                playerRun.Visible = False
                playerPass.Visible = False
                playerMobile.Visible = False
                playerpassblock.Visible = False
                playerrunblock.Visible = False
                playerrunD.Visible = True
                playerpassD.Visible = True
                playerblitz.Visible = True
                playerPunt.Visible = False
                playershortfg.Visible = False
                playermidfg.Visible = False
                playerlong.Visible = False
                playerlongfg.Visible = False
                playerTB.Visible = False
                playerfml.Visible = False
                playerstyle.Visible = False
                vDatagrid.Rows.Clear()
                vDatagrid.Columns("playerNotes").Width = 414

                If vpositions.SelectedItem = "LB" Then
                    If vteam.Text = "" Then
                        Exit Sub
                    End If

                    ' LB rows are six seven-field records starting at 322, 329 and so on up to
                    ' 357, ending at index 363.
                    vDatagrid.Rows.Add(vraw(322), "", vraw(326), "", "", "", "", "", "", "", vraw(323), vraw(324), vraw(325), "", "", "", "", "", "", "", "", "", "", "", vraw(327), vraw(328))
                    vDatagrid.Rows.Add(vraw(329), "", vraw(333), "", "", "", "", "", "", "", vraw(330), vraw(331), vraw(332), "", "", "", "", "", "", "", "", "", "", "", vraw(334), vraw(335))
                    vDatagrid.Rows.Add(vraw(336), "", vraw(340), "", "", "", "", "", "", "", vraw(337), vraw(338), vraw(339), "", "", "", "", "", "", "", "", "", "", "", vraw(341), vraw(342))
                    vDatagrid.Rows.Add(vraw(343), "", vraw(347), "", "", "", "", "", "", "", vraw(344), vraw(345), vraw(346), "", "", "", "", "", "", "", "", "", "", "", vraw(348), vraw(349))
                    vDatagrid.Rows.Add(vraw(350), "", vraw(354), "", "", "", "", "", "", "", vraw(351), vraw(352), vraw(353), "", "", "", "", "", "", "", "", "", "", "", vraw(355), vraw(356))
                    vDatagrid.Rows.Add(vraw(357), "", vraw(361), "", "", "", "", "", "", "", vraw(358), vraw(359), vraw(360), "", "", "", "", "", "", "", "", "", "", "", vraw(362), vraw(363))

                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While
                Else
                    If vteam.Text = "" Then
                        Exit Sub
                    End If

                    ' DL rows are six seven-field records covering 364 to 405, mapped like LB.
                    vDatagrid.Rows.Add(vraw(364), "", vraw(368), "", "", "", "", "", "", "", vraw(365), vraw(366), vraw(367), "", "", "", "", "", "", "", "", "", "", "", vraw(369), vraw(370))
                    vDatagrid.Rows.Add(vraw(371), "", vraw(375), "", "", "", "", "", "", "", vraw(372), vraw(373), vraw(374), "", "", "", "", "", "", "", "", "", "", "", vraw(376), vraw(377))
                    vDatagrid.Rows.Add(vraw(378), "", vraw(382), "", "", "", "", "", "", "", vraw(379), vraw(380), vraw(381), "", "", "", "", "", "", "", "", "", "", "", vraw(383), vraw(384))
                    vDatagrid.Rows.Add(vraw(385), "", vraw(389), "", "", "", "", "", "", "", vraw(386), vraw(387), vraw(388), "", "", "", "", "", "", "", "", "", "", "", vraw(390), vraw(391))
                    vDatagrid.Rows.Add(vraw(392), "", vraw(396), "", "", "", "", "", "", "", vraw(393), vraw(394), vraw(395), "", "", "", "", "", "", "", "", "", "", "", vraw(397), vraw(398))
                    vDatagrid.Rows.Add(vraw(399), "", vraw(403), "", "", "", "", "", "", "", vraw(400), vraw(401), vraw(402), "", "", "", "", "", "", "", "", "", "", "", vraw(404), vraw(405))

                    Dim x As Integer = 0
                    While x <= 25
                        vDatagrid.Columns(x).DefaultCellStyle.BackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.ForeColor = vDatagrid.ForeColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionBackColor = vDatagrid.BackgroundColor
                        vDatagrid.Columns(x).DefaultCellStyle.SelectionForeColor = vDatagrid.ForeColor
                        x = x + 1
                    End While
                End If
            End If
        End If
        ' Final pass over the rows just added; it is reached by every branch that did not exit
        ' early.
        Dim idx As Integer = 0
        ' With no rows the loop is skipped; otherwise idx runs from 0 to Count - 1.
        If vDatagrid.Rows.Count > 0 Then
            While idx <= vDatagrid.Rows.Count - 1
                ' Column 0 holds each record's first field, which is compared with the text of
                ' h1player through h4player. A match with any one of the four selects the
                ' struck-through style.
                If vDatagrid(0, idx).Value <> h1player.Text And vDatagrid(0, idx).Value <> h2player.Text And vDatagrid(0, idx).Value <> h3player.Text And vDatagrid(0, idx).Value <> h4player.Text Then
                    ' No match gives bold only, and a new Font object is created for each row.
                    vDatagrid(0, idx).Style.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold)
                Else
                    ' A match with any of the four texts gives both strikeout and bold, so those
                    ' entries stand out from the rest of the list.
                    vDatagrid(0, idx).Style.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout Or FontStyle.Bold)
                End If

                idx = idx + 1
            End While
        End If
    End Sub

End Class
