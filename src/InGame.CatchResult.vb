Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves a completed pass once the receiver is down: a loss behind the line (which may be a
    ''' safety), no gain, a touchdown, or a tackle that may bring a flag, a fumble or an injury. The
    ''' visible possession marker alone picks the side. With vposssb visible, the v grids and roster
    ''' fields are used and yardline grows toward 100; otherwise the h side is used and yardline
    ''' falls toward 0.
    ''' </summary>
    Public Sub ActionBIGrecTACKLE() ''TACKLE IN PASSING GAME

        ' Default pause for Timer3. Speed 1990 gets 2.5 times itself (4975, a whole number). Any
        ' other speed gets 3 times itself, so 1000 gives 3000. The safety path never sets it
        ' again; the other paths do.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If


        ' With injuries switched off, both sides' immunity flags are raised before any roll. This
        ' method never lowers them, so every runner and defender injury check below fails for the
        ' whole play.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            ' Raising both flags here also makes the depth checks further down irrelevant, since
            ' they can only set a flag to 1. The runner test for roll 9 and the defender test for
            ' roll 10 then fail on every band.
            hNoinjury = 1
            vNoinjury = 1
        End If

        ' Text for the spot where the receiver goes down, used only in play-by-play lines. It is
        ' built from yardline before yardline moves below, so it must come first.
        Dim fieldposition As String = ""
        Dim clockrunandstop As Boolean = False
        ' gridRow is the grid row index and clockrunandstop ends each scan loop. Both are shared by
        ' every scan in this method and must be back at 0 and False before each one starts.
        Dim gridRow As Integer = 0

        ' Only vposssb is read to choose the formula. Whenever it is hidden, the h formula is
        ' used, whatever hposssb shows.
        If vposssb.Visible Then
            ' v moves toward 100, so the spot is yardline plus the gain. receiveryards counts from
            ' scrimmage after a downfield catch, so caughtat is added only when negative. Example:
            ' yardline 40, caught at -3, ran 8, gives 45.
            Dim bigbreak As Integer = yardline + receiveryards
            ' With caughtat at 0 or above, the spot is yardline plus receiveryards alone. A catch
            ' right at the line (caughtat 0) therefore gives the same spot under either formula.
            If caughtat < 0 Then
                bigbreak = yardline + caughtat + receiveryards
            End If
            ' Bands: exactly 50 gets the midfield text, 36 to 49 the vraw(465) label, and 51 to 64
            ' the hraw(465) label after folding. Everything else gets a bare number folded to 50
            ' or less, so 80 reads "20-yard line" with no label.
            If bigbreak = 50 Then
                ' Only this band prints "50 yard line" without a hyphen and without a team label.
                fieldposition = "50 yard line"
            ElseIf bigbreak > 35 And bigbreak < 50 Then
                ' Spots from 36 to 49 are already distances from the nearer goal, so they print
                ' unchanged. For example, 42 becomes the vraw(465) label followed by "42-yard
                ' line".
                fieldposition = vraw(465) & " " & bigbreak.ToString & "-yard line"
            ElseIf bigbreak > 50 And bigbreak < 65 Then
                ' The If is always true in this band. Folding turns a distance from one goal into
                ' a distance from the nearer goal: 55 becomes 45.
                If bigbreak > 50 Then bigbreak = 100 - bigbreak
                fieldposition = hraw(465) & " " & bigbreak.ToString & "-yard line"

            Else
                ' From 65 up, the fold gives 35 or less: 65 becomes 35 and 99 becomes 1. Spots
                ' from 0 to 35 and any negative spot pass through unchanged, so -1 reads "-1-yard
                ' line".
                If bigbreak > 50 Then bigbreak = 100 - bigbreak
                fieldposition = bigbreak.ToString & "-yard line"
            End If
        Else
            'team without possession has the ball
            Dim bigbreak As Integer = yardline - receiveryards
            ' h moves toward 0, so the gain is subtracted. A negative caughtat is subtracted too,
            ' which moves the spot back up the field. Example: yardline 70, caught at -3, ran 5,
            ' gives 68, shown as the 32-yard line.
            If caughtat < 0 Then
                bigbreak = yardline - caughtat - receiveryards
            End If
            ' The h branch applies the same bands with the same labels as the v branch. 36 to 49
            ' takes vraw(465) and 51 to 64 takes hraw(465), whichever side has the ball.
            If bigbreak = 50 Then
                fieldposition = "50 yard line"
            ElseIf bigbreak > 35 And bigbreak < 50 Then
                fieldposition = vraw(465) & " " & bigbreak.ToString & "-yard line"
            ElseIf bigbreak > 50 And bigbreak < 65 Then
                If bigbreak > 50 Then bigbreak = 100 - bigbreak
                fieldposition = hraw(465) & " " & bigbreak.ToString & "-yard line"
            Else
                If bigbreak > 50 Then bigbreak = 100 - bigbreak
                ' A spot beyond 100, such as an h safety ending at 102, folds below zero here and
                ' prints as "-2-yard line".
                fieldposition = bigbreak.ToString & "-yard line"

            End If
        End If


        ' Loss behind the line: the catch was behind scrimmage and the net receiveryards +
        ' caughtat is negative. Both side tests reduce to that. And binds tighter than Or, so each
        ' side's test pairs with its own visibility check. Example: caught at -4 and ran 2 gives
        ' -2.
        If caughtat < 0 And (vposssb.Visible = True And yardline + receiveryards + caughtat < yardline Or hposssb.Visible = True And yardline - receiveryards - caughtat > yardline) Then

            ' archer is set to 1 only on this loss path.
            archer = 1

            ' The loss is credited through VTFL or HTFL. The other tackle paths call
            ' awardPassTackle instead.
            If vposssb.Visible = True Then
                ' The loss is credited before any sound, text or stats, on both the safety and the
                ' ordinary loss.
                VTFL()
            Else
                ' This Else inside the loss branch is reached only when the loss test passed
                ' through its hposssb clause.
                HTFL()
            End If


            ' Safety when the net spot reaches the passer's own goal line or beyond: 0 or below
            ' for v, 100 or above for h. Example: v at its 3, caught at -5 and ran 1, gives -1, a
            ' safety.
            If vposssb.Visible = True And yardline + receiveryards + caughtat <= 0 Or hposssb.Visible = True And yardline - receiveryards - caughtat >= 100 Then
                ' Written before Down and Distance are reset below, so the entry shows the down
                ' and distance the play began with. The yards shown are the signed net, negative
                ' here.
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards + caughtat & " and a safety (TFL: " & sackerid & ") (vs " & Dchoice & ")")
                ' Refresh paints the line at once, before the grid scans and the score change that
                ' follow.
                Gamesummary.Refresh()

                ' A safety still counts as a completion for the passer and receiver, with the
                ' signed net yards.
                If vposssb.Visible = True Then
                    ' Linear scan for the passer's row. A row whose column 0 matches the name is
                    ' updated; otherwise the first row with an empty name cell is claimed. Filled
                    ' rows must sit above empty ones, and an empty row must exist. Nothing else
                    ' stops gridRow before it passes the last row.
                    Do While clockrunandstop = False
                        ' The name test comes before the empty-cell test. If passer is itself an
                        ' empty string, the first blank row counts as a match and is only
                        ' incremented, not filled.
                        If passer = vQBData.Item(0, gridRow).Value Then
                            ' Columns 1 and 2 each rise by one for this completion. Column 3 takes
                            ' the net yards, which are negative on this path, so a 3-yard loss
                            ' lowers the total by 3.
                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                            ' The white colour is set on this one cell on each update. A row
                            ' loaded in another colour turns white once this passer is updated.
                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards + caughtat
                            ' Setting the flag ends the loop after the current pass. gridRow stays
                            ' on the updated row until the reset that follows the sort.
                            clockrunandstop = True
                        Else
                            ' A new player's row gets every numeric cell written, including zeros
                            ' for columns 4 and 5, so later CInt reads of that row always find a
                            ' value.
                            If vQBData.Item(0, gridRow).Value = "" Then
                                ' Under VB's late-bound comparison, a name cell whose Value is
                                ' Nothing also compares equal to "". A row that was never filled
                                ' is therefore claimed here as well.
                                vQBData.Item(0, gridRow).Value = passer
                                vQBData.Item(1, gridRow).Value = 1
                                vQBData.Item(2, gridRow).Value = 1
                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                ' A row created by a safety starts with a negative yard total, for
                                ' example -3 after a 3-yard loss.
                                vQBData.Item(3, gridRow).Value = receiveryards + caughtat
                                vQBData.Item(4, gridRow).Value = 0
                                vQBData.Item(5, gridRow).Value = 0
                                clockrunandstop = True
                            Else
                                ' DataGridView's Item indexer throws ArgumentOutOfRangeException
                                ' once gridRow reaches the row count. That is how a scan ends on a
                                ' grid that has neither a match nor an empty row.
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    ' Sorting reorders the rows, so any index found before the sort is stale. That
                    ' is why gridRow goes back to 0 and clockrunandstop back to False before the
                    ' next scan.
                    vQBData.Refresh()
                    ' The QB grid is kept in descending order of column 2, and the receiver grid
                    ' below in descending order of column 1. Both counts rise on every completion
                    ' recorded in this method.
                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    ' Same scan on the receiver grid. Column 1 rises by one per catch and column 2
                    ' takes the yards. New rows start with 0 in columns 3 and 4.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = vWRdata.Item(0, gridRow).Value Then
                            ' Column 1 is both the catch count and this grid's sort key, so it
                            ' must rise before the sort that follows the loop.
                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                            ' The signed net is added, so a safety lowers the receiver's yard
                            ' total by the size of the loss.
                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If vWRdata.Item(0, gridRow).Value = "" Then
                                vWRdata.Item(0, gridRow).Value = receivername
                                vWRdata.Item(1, gridRow).Value = 1
                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                ' A receiver row created by a safety starts with the negative net
                                ' as its yards.
                                vWRdata.Item(2, gridRow).Value = receiveryards + caughtat
                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    ' The grid is repainted, then sorted by column 1. The updated row may move,
                    ' which is why gridRow is reset right after.
                    vWRdata.Refresh()
                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False
                Else

                    ' This is the same passer scan as on the v side, run on hQBdata. The row rules
                    ' and the column meanings match the v grid.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If passer = hQBdata.Item(0, gridRow).Value Then
                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                            ' The negative net is added on the h side too. On the safety path only
                            ' the stats change; yardline stays put.
                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If hQBdata.Item(0, gridRow).Value = "" Then
                                hQBdata.Item(0, gridRow).Value = passer
                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                hQBdata.Item(3, gridRow).Value = receiveryards + caughtat 'yards
                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hQBdata.Refresh()
                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    ' The h receiver scan uses hWRData with the same match-then-claim rule as
                    ' vWRdata.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = hWRData.Item(0, gridRow).Value Then
                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                            ' The receiver's yard total drops by the size of the loss, matching
                            ' the passer's column 3.
                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If hWRData.Item(0, gridRow).Value = "" Then
                                hWRData.Item(0, gridRow).Value = receivername
                                hWRData.Item(1, gridRow).Value = 1
                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                hWRData.Item(2, gridRow).Value = receiveryards + caughtat
                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hWRData.Refresh()
                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                End If

                ' Sound and play-by-play come before the score changes; the Gamesummary line above
                ' was written before them.
                soundTFL()

                ' The play-by-play names sackerid as the tackler, the same value the earlier
                ' Gamesummary line shows after "TFL:".
                pbp.Text = receivername & " won't make it back to the line of scrimmage!  That's a safety! " & sackerid & " took him down in the end zone!"
                pbp.Refresh()
                ' Conversionfailure and Timeforsum both run before timetosumm is read for the
                ' Summary row below.
                Conversionfailure()
                Timeforsum()
                ' A separator line goes in before each scoring entry unless Summary still holds
                ' only its header of dashes. The first score of the game therefore gets none.
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else
                    ' The separator starts with a new line, so each scoring block after the first
                    ' is set off by a line of ten dashes.
                    Summary.AppendText(Environment.NewLine & "----------")
                End If
                ' The 2 points go to the defending side: with vposssb visible, hscore rises.
                If vposssb.Visible = True Then
                    ' With vposssb visible, v was passing, so the defending side h takes the 2
                    ' points.
                    hscore = hscore + 2
                    ' The game summary score line names the scoring side first.
                    Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")
                    Gamesummary.Refresh()
                    ' Hsafety2ptsb runs after hscore has risen but before hscoresb is given the
                    ' new value.
                    Hsafety2ptsb()
                    ' hscore is assigned to the label's Text and converted to a string by VB.
                    hscoresb.Text = hscore
                    hscoresb.Refresh()
                    ' Summary row layout: quarter, then the clock padded with zeros to 5
                    ' characters ("7:05" becomes "07:05"), then the team label padded to 4. Next
                    ' comes "scorer-other" padded to 7 (for example "9-7" plus four spaces), then
                    ' the play text.
                    Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & hraw(27).ToString.PadRight(4, " ") & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " ") & receivername & " tackled on screen pass for Safety by " & sackerid)
                Else
                    ' With vposssb hidden, h was passing, so v takes the 2 points.
                    vscore = vscore + 2
                    Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")
                    Gamesummary.Refresh()
                    ' Vsafety2ptsb likewise runs between the score change and the scoreboard
                    ' update.
                    Vsafety2ptsb()
                    vscoresb.Text = vscore
                    vscoresb.Refresh()
                    ' This is the same row layout as the h row above with the sides swapped: the v
                    ' label and "vscore-hscore" come first. Its wording is fixed text and does not
                    ' read Passtype.
                    Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & vraw(27).ToString.PadRight(4, " ") & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " ") & receivername & " tackled on screen pass for Safety by " & sackerid)
                End If

                ' After a safety only the down, distance and safetykick change. yardline is left
                ' where the play started.
                safetykick = 1
                ' Down 1 and Distance 10 are written both to the fields and to the two scoreboard
                ' labels, and each label is refreshed at once.
                Down = 1
                Distance = 10
                downsb.Text = Down
                downsb.Refresh()
                Distancesb.Text = Distance
                Distancesb.Refresh()
                ' Clock runs before Otcheckvposs or Otcheckhposs. check1Dor4D is not set on the
                ' safety path.
                Clock()
                ' Otcheckvposs runs when v was passing and Otcheckhposs when h was passing.
                ' Nothing else follows on the safety path.
                If vposssb.Visible = True Then
                    Otcheckvposs()
                Else
                    Otcheckhposs()
                End If

            Else

                ' The non-safety loss plays the same sound as the safety. It writes its
                ' play-by-play before its Gamesummary line, the reverse of the safety order.
                soundTFL()
                pbp.Text = receivername & " won't make it back to the line of scrimmage! " & sackerid & " wrapped him up in the backfield!"
                ' obreceiver is cleared on this path, so a loss short of a safety is never
                ' reported as out of bounds.
                obreceiver = 0
                pbp.Refresh()
                ' receiveryards + caughtat is the signed net, so this entry reads "for -2" on a
                ' 2-yard loss.
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards + caughtat & " (TFL: " & sackerid & ") (vs " & Dchoice & ")")
                ' The spot in this line comes from priorside and prioryardline, not from yardline,
                ' which has not moved yet at this point.
                Gamesummary.Refresh()

                ' Loss-path stats count the completion and add the negative net to column 3 of
                ' each grid.
                If vposssb.Visible = True Then
                    ' The loss-path scan of the v passer follows the same row rules as on the
                    ' safety path.
                    Do While clockrunandstop = False
                        If passer = vQBData.Item(0, gridRow).Value Then
                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                            ' Adds the signed net, which lowers the passer's total here.
                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If vQBData.Item(0, gridRow).Value = "" Then
                                vQBData.Item(0, gridRow).Value = passer
                                vQBData.Item(1, gridRow).Value = 1
                                vQBData.Item(2, gridRow).Value = 1
                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                ' A row created by an ordinary loss starts with that loss as its
                                ' yards, for example -2.
                                vQBData.Item(3, gridRow).Value = receiveryards + caughtat
                                vQBData.Item(4, gridRow).Value = 0
                                vQBData.Item(5, gridRow).Value = 0
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    vQBData.Refresh()
                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    ' The receiver scan runs only after the QB grid has been sorted and gridRow
                    ' has been reset.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = vWRdata.Item(0, gridRow).Value Then
                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                            ' The receiver's total drops by the loss, as the passer's did.
                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If vWRdata.Item(0, gridRow).Value = "" Then
                                vWRdata.Item(0, gridRow).Value = receivername
                                vWRdata.Item(1, gridRow).Value = 1
                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                vWRdata.Item(2, gridRow).Value = receiveryards + caughtat
                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    vWRdata.Refresh()
                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False


                Else

                    ' The h-side loss stats follow the same order: hQBdata first, then hWRData,
                    ' each sorted after its update.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If passer = hQBdata.Item(0, gridRow).Value Then
                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                            ' The signed net lowers the h passer's yard total here.
                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If hQBdata.Item(0, gridRow).Value = "" Then
                                hQBdata.Item(0, gridRow).Value = passer
                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                hQBdata.Item(3, gridRow).Value = receiveryards + caughtat 'yards
                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hQBdata.Refresh()
                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = hWRData.Item(0, gridRow).Value Then
                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                            ' The h receiver's yards fall by the loss as well.
                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards + caughtat
                            clockrunandstop = True
                        Else
                            If hWRData.Item(0, gridRow).Value = "" Then
                                hWRData.Item(0, gridRow).Value = receivername
                                hWRData.Item(1, gridRow).Value = 1
                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                hWRData.Item(2, gridRow).Value = receiveryards + caughtat
                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hWRData.Refresh()
                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                End If

                ' The spot moves by the signed net, so a loss lowers v's yardline and raises h's.
                ' Example: v at 30 with net -2 ends at 28.
                If vposssb.Visible = True Then
                    yardline = yardline + (receiveryards + caughtat)
                Else
                    ' For h at 70 with a net of -2, the result is 70 - (-2) = 72, one step further
                    ' from h's goal at 0.
                    yardline = yardline - (receiveryards + caughtat)
                End If
                ' Conversionfailure runs after yardline has moved and before Runyards is set. On
                ' the safety path it ran with yardline unmoved.
                Conversionfailure()
                ' Runyards keeps the signed net, negative on this path.
                Runyards = receiveryards + caughtat
                ' Yardlinetoballon runs once yardline holds its new value and before Clock.
                Yardlinetoballon()
                ' Clock runs after the ball is placed; the pause is then set again, so it
                ' overrides anything set earlier on this path.
                Clock()
                ' The same pause as at the start, set again after Clock().
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                ' check1Dor4D is set on every plain-tackle path. The safety, touchdown, flag,
                ' fumble and injury outcomes leave it unset.
                check1Dor4D = True
            End If

        ElseIf caughtat < 0 And (vposssb.Visible = True And yardline + receiveryards + caughtat = yardline Or hposssb.Visible = True And yardline - receiveryards - caughtat = yardline) Then

            ' Reached when the run after a catch behind the line makes up exactly the loss, for a
            ' net of 0. Example: caught at -3 and ran 3. awardPassTackle is credited here, unlike
            ' on the loss path.
            awardPassTackle()
            ' soundtackle plays here, not soundTFL, even though the catch was made behind the
            ' line.
            soundtackle()
            pbp.Text = "...and he only makes it back to the line of scrimmage."
            ' obreceiver is cleared here too, so a no-gain play is never reported as out of
            ' bounds.
            obreceiver = 0

            ' The summary prints the words "for no gain" in place of a number and carries no
            ' tackler credit. ToLower is called on Passtype.SelectedItem, so this line needs
            ' Passtype to have an item selected.
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for no gain" & " (vs " & Dchoice & ")")
            Gamesummary.Refresh()
            ' pbp is refreshed after the summary, so the two updates paint in that order.
            pbp.Refresh()
            ' Conversionfailure runs before the stats on this path, but after them on the loss
            ' path.
            Conversionfailure()

            ' No-gain stats still count the completion; the yards added are a literal 0.
            If vposssb.Visible = True Then
                ' The no-gain scan of the v passer counts the completion in columns 1 and 2
                ' without changing the yard total.
                Do While clockrunandstop = False
                    If passer = vQBData.Item(0, gridRow).Value Then
                        vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                        vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                        vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                        ' Adds 0, which keeps the cell a number without changing the total.
                        vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + 0
                        clockrunandstop = True
                    Else
                        If vQBData.Item(0, gridRow).Value = "" Then
                            vQBData.Item(0, gridRow).Value = passer
                            vQBData.Item(1, gridRow).Value = 1
                            vQBData.Item(2, gridRow).Value = 1
                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                            ' A row created by a no-gain play starts at 0 yards, the same total an
                            ' existing row keeps after adding 0.
                            vQBData.Item(3, gridRow).Value = 0
                            vQBData.Item(4, gridRow).Value = 0
                            vQBData.Item(5, gridRow).Value = 0
                            clockrunandstop = True
                        Else
                            gridRow = gridRow + 1
                        End If
                    End If
                Loop

                vQBData.Refresh()
                vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                gridRow = 0
                clockrunandstop = False

                ' The receiver scan on the no-gain path counts the catch but credits no yards.
                Do While clockrunandstop = False
                    'check if player exists in current save
                    If receivername = vWRdata.Item(0, gridRow).Value Then
                        vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                        vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                        ' Adding 0 still passes the cell through CInt, which throws
                        ' InvalidCastException if the cell holds text that is not a number.
                        vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + 0
                        clockrunandstop = True
                    Else
                        If vWRdata.Item(0, gridRow).Value = "" Then
                            vWRdata.Item(0, gridRow).Value = receivername
                            vWRdata.Item(1, gridRow).Value = 1
                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                            vWRdata.Item(2, gridRow).Value = 0
                            vWRdata.Item(3, gridRow).Value = 0 'TDs
                            vWRdata.Item(4, gridRow).Value = 0 'fumbles
                            clockrunandstop = True
                        Else
                            gridRow = gridRow + 1
                        End If
                    End If
                Loop

                vWRdata.Refresh()
                vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                gridRow = 0
                clockrunandstop = False


            Else

                ' The h no-gain scans mirror the v side, with 0 yards throughout.
                Do While clockrunandstop = False
                    'check if player exists in current save
                    If passer = hQBdata.Item(0, gridRow).Value Then
                        hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                        hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                        hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                        ' Adds 0 on the h side as well.
                        hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + 0
                        clockrunandstop = True
                    Else
                        If hQBdata.Item(0, gridRow).Value = "" Then
                            hQBdata.Item(0, gridRow).Value = passer
                            hQBdata.Item(1, gridRow).Value = 1 'games played
                            hQBdata.Item(2, gridRow).Value = 1 'attempts
                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                            hQBdata.Item(3, gridRow).Value = 0 'yards
                            hQBdata.Item(4, gridRow).Value = 0 'TD
                            hQBdata.Item(5, gridRow).Value = 0 'INT
                            clockrunandstop = True
                        Else
                            gridRow = gridRow + 1
                        End If
                    End If
                Loop

                hQBdata.Refresh()
                hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                gridRow = 0
                clockrunandstop = False

                ' The h receiver gets the catch counted and 0 yards.
                Do While clockrunandstop = False
                    'check if player exists in current save
                    If receivername = hWRData.Item(0, gridRow).Value Then
                        hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                        hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                        ' Adding 0 leaves the h receiver's yards unchanged.
                        hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + 0
                        clockrunandstop = True
                    Else
                        If hWRData.Item(0, gridRow).Value = "" Then
                            hWRData.Item(0, gridRow).Value = receivername
                            hWRData.Item(1, gridRow).Value = 1
                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                            hWRData.Item(2, gridRow).Value = 0
                            hWRData.Item(3, gridRow).Value = 0 'TDs
                            hWRData.Item(4, gridRow).Value = 0 'fumbles
                            clockrunandstop = True
                        Else
                            gridRow = gridRow + 1
                        End If
                    End If
                Loop

                hWRData.Refresh()
                hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                gridRow = 0
                clockrunandstop = False

            End If

            ' Clock runs before Runyards is reset, and yardline is not moved on this path.
            Clock()
            ' Runyards is 0 because the ball stays at the line of scrimmage.
            Runyards = 0
            ' The pause is set after Clock and after Runyards, so it replaces the interval chosen
            ' at the top of the method.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            ' Both the loss path and the no-gain path end by raising check1Dor4D.
            check1Dor4D = True

        Else

            ' Only a catch at or behind the line folds caughtat into receiveryards; a downfield
            ' catch already counts from scrimmage. Example: caught at -2 and ran 9 gives a 7-yard
            ' gain. receiveryards is a field, so the adjusted value outlives this method.
            If caughtat > 0 Then
                receiveryards = receiveryards

            Else
                ' From here on, receiveryards is the net gain. It is what the bands, the stats,
                ' the yardline move and the text all use.
                receiveryards = caughtat + receiveryards

            End If

            ' tackdice runs 1 to 10 and only chooses the text. In-bounds text uses pairs (1-2,
            ' 3-4, 5-6, 7-8, 9-10, each one fifth). Out-of-bounds text splits 1 to 5 against 6 to
            ' 10.
            Dim tackdice As Integer = Dice.Next(1, 11)
            ' The touchdown test is exact equality, not "at or past". v scores when yardline +
            ' caughtat + remainingyards = 100; h scores when caughtat + remainingyards = yardline.
            ' Example: v at 60, caught at 15 with 25 left, gives 100.
            If vposssb.Visible = True And 100 - remainingyards - caughtat = yardline Or hposssb.Visible = True And remainingyards + caughtat = yardline Then

                ' TDlength runs from the line of scrimmage to the goal, not from the catch spot. v
                ' at 60 gives 40 and h at 35 gives 35. This is the figure used for the text, the
                ' summary and both players' yards.
                If vposssb.Visible = True Then
                    ' By this point the touchdown has been decided from remainingyards and
                    ' caughtat alone. The receiveryards value adjusted just above took no part in
                    ' that test.
                    TDlength = 100 - yardline
                Else
                    TDlength = yardline
                End If

                ' Soundscore plays before the call text is chosen and before any score changes.
                Soundscore()

                ' remainingyards only chooses the call. 0 to 10 gets the short call and 11 to 30
                ' the middle one. Anything above 30, or negative, gets the call that names
                ' TDlength.
                Select Case remainingyards
                    ' remainingyards 7 picks this call, which names the receiver but not TDlength.
                    Case 0 To 10
                        pbp.Text = "He takes it into the end zone! TOUCHDOWN " & receivername & "!"
                    ' remainingyards 25 picks this call, which also leaves TDlength out.
                    Case 11 To 30
                        pbp.Text = "He will score! TOUCHDOWN " & receivername & "!"
                    Case Else
                        ' Only this call prints TDlength. For example, v at 20 needing 80 more
                        ' yards prints "80 yards!".
                        pbp.Text = "TOUCHDOWN " & receivername & "! " & TDlength & " yards!"
                End Select
                pbp.Refresh()
                ' Written while Down and Distancesb still show the scrimmage values; both are
                ' cleared further down.
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & TDlength & " and a TD" & " (vs " & Dchoice & ")")
                Gamesummary.Refresh()
                ' Scoreconv runs before the 6 points are added below.
                Scoreconv()
                ' pbp is refreshed a second time after Scoreconv, so any change Scoreconv makes to
                ' it is painted.
                pbp.Refresh()
                ' Touchdowns get a longer pause: 1990 gives 5970, and any other speed four times
                ' itself, so 1000 gives 4000.
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                ' Timeforsum runs before timetosumm is read for the Summary row.
                Timeforsum()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else
                    ' The same separator rule applies as on the safety path: none before the first
                    ' scoring entry of the game.
                    Summary.AppendText(Environment.NewLine & "----------")
                End If
                ' A touchdown adds 6 points only; the try is set up by moving the ball to the
                ' PATBOX spot.
                If vposssb.Visible = True Then
                    ' Six points go to v, the passing side, when vposssb is visible.
                    vscore = vscore + 6
                    ' Vtdsb runs after vscore has risen and before vscoresb shows the new total.
                    Vtdsb()
                    vscoresb.Text = vscore
                    vscoresb.Refresh()
                    ' The row reads "passer to receiver N yd rec" with TDlength as N. A scoring
                    ' play from v's 60 reads "... 40 yd rec".
                    Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & vraw(27).ToString.PadRight(4, " ") & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " ") & passer & " to " & receivername & " " & TDlength & " yd rec")
                    ' The ball moves to the try spot taken from PATBOX, measured from the goal the
                    ' scorer attacked. PATBOX 15 puts v at 85 and h at 15. PATBOX must hold a
                    ' whole-number selection for CInt.
                    yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)

                Else
                    ' Six points go to h, the passing side, when vposssb is hidden.
                    hscore = hscore + 6
                    ' Htdsb runs between the score change and the scoreboard update, in the same
                    ' order as Vtdsb.
                    Htdsb()
                    hscoresb.Text = hscore
                    hscoresb.Refresh()
                    ' The h row puts hscore first, so "hscore-vscore" always shows the scorer's
                    ' total on the left.
                    Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & hraw(27).ToString.PadRight(4, " ") & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " ") & passer & " to " & receivername & " " & TDlength & " yd rec")
                    ' For h the try spot is the PATBOX value itself, because h scores at 0.
                    yardline = CInt(TeamSelect.PATBOX.SelectedItem)
                End If
                ' Yardlinetoballon places the ball at the try spot chosen from PATBOX just above.
                Yardlinetoballon()
                ' Down and distance stay blank during the try.
                downsb.Text = ""
                ' Distancesb is blanked here, but its old text has already gone into the
                ' Gamesummary line above.
                Distancesb.Text = ""

                ' The touchdown stats come after the ball has moved to the try spot. They read
                ' only TDlength, which was fixed before yardline changed.
                If vposssb.Visible = True Then
                    ' Touchdown stats add TDlength, not receiveryards, as yards. They also add one
                    ' to QB column 4 and to receiver column 3.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If passer = vQBData.Item(0, gridRow).Value Then
                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                            ' Yards come from TDlength, the full distance from scrimmage.
                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + TDlength
                            vQBData.Item(4, gridRow).Value = CInt(vQBData.Item(4, gridRow).Value) + 1 'adding 1 TD
                            clockrunandstop = True
                        Else
                            If vQBData.Item(0, gridRow).Value = "" Then
                                vQBData.Item(0, gridRow).Value = passer
                                vQBData.Item(1, gridRow).Value = 1 'games played
                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                ' A new QB row from a touchdown starts with 1 TD and 0 INT.
                                vQBData.Item(3, gridRow).Value = TDlength 'yards
                                vQBData.Item(4, gridRow).Value = 1 'TD
                                vQBData.Item(5, gridRow).Value = 0 'INT
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    vQBData.Refresh()
                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    ' Receiver row: yards come from TDlength and column 3 gains one touchdown.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = vWRdata.Item(0, gridRow).Value Then
                            ' An existing v receiver gains one catch in column 1 and one touchdown
                            ' in column 3.
                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                            ' TDlength, not the run after the catch, is what gets credited.
                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + TDlength
                            ' Column 3 rises by one per touchdown; a new row starts it at 1.
                            vWRdata.Item(3, gridRow).Value = CInt(vWRdata.Item(3, gridRow).Value) + 1
                            clockrunandstop = True
                        Else
                            If vWRdata.Item(0, gridRow).Value = "" Then
                                vWRdata.Item(0, gridRow).Value = receivername
                                vWRdata.Item(1, gridRow).Value = 1
                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                vWRdata.Item(2, gridRow).Value = TDlength
                                vWRdata.Item(3, gridRow).Value = 1
                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    vWRdata.Refresh()
                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False


                Else

                    ' h-side touchdown stats follow the same rules as the v side above.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If passer = hQBdata.Item(0, gridRow).Value Then
                            ' An existing h passer gains one in columns 1 and 2, TDlength yards
                            ' and one touchdown.
                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                            ' Adds TDlength, measured from h's scrimmage spot to 0.
                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + TDlength
                            ' QB column 4 is the touchdown count; a new h row starts it at 1.
                            hQBdata.Item(4, gridRow).Value = CInt(hQBdata.Item(4, gridRow).Value) + 1 'adding 1 TD
                            clockrunandstop = True
                        Else
                            If hQBdata.Item(0, gridRow).Value = "" Then
                                hQBdata.Item(0, gridRow).Value = passer
                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                hQBdata.Item(3, gridRow).Value = TDlength 'yards
                                hQBdata.Item(4, gridRow).Value = 1 'TD
                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hQBdata.Refresh()
                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                    ' The h receiver gains TDlength yards and one touchdown.
                    Do While clockrunandstop = False
                        'check if player exists in current save
                        If receivername = hWRData.Item(0, gridRow).Value Then
                            ' The h receiver's catch count rises before the grid is sorted by it.
                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + TDlength
                            ' The h receiver's touchdown count rises by one here.
                            hWRData.Item(3, gridRow).Value = CInt(hWRData.Item(3, gridRow).Value) + 1
                            clockrunandstop = True
                        Else
                            If hWRData.Item(0, gridRow).Value = "" Then
                                hWRData.Item(0, gridRow).Value = receivername
                                hWRData.Item(1, gridRow).Value = 1
                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                hWRData.Item(2, gridRow).Value = TDlength
                                hWRData.Item(3, gridRow).Value = 1
                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                clockrunandstop = True
                            Else
                                gridRow = gridRow + 1
                            End If
                        End If
                    Loop

                    hWRData.Refresh()
                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                    gridRow = 0
                    clockrunandstop = False

                End If


                ' Clock runs after the stats and after the ball is placed for the try.
                Clock()
                ' postTD marks the try. check1Dor4D is not set on this path.
                postTD = True

            Else

                ' The bands for flags are built from both sides' values at index 464.
                Dim interceptdice As Decimal = 0
                ' fumbledice sets the width of the second band, which leads to the defensive flag
                ' value 2.
                Dim fumbledice As Decimal = 0
                ' fumbletackdice is the top of the second band: the first half plus the second
                ' half. With halves of 4 and 1.5, the second band covers rolls 5 and 5.5 and
                ' below, so only roll 5.
                Dim fumbletackdice As Decimal = 0
                ' Dicetosee ends up 1 to 100 and decides the outcome. 1 is an offensive flag and 2
                ' a defensive flag. 9 hurts the runner and 10 a defender. 11 is a fumble, and so
                ' is 12 in heavy weather. Any other value is a plain tackle. The two bands worked
                ' out below decide whether 1 or 2 can come up at all.
                Dim Dicetosee As Integer = Dice.Next(1, 101)

                ' The passing side's value at index 464, halved, sets the first band, and the
                ' other side's value, halved, sets the second. Both strings must convert with
                ' CDec, or this line throws InvalidCastException before any roll is used.
                If vposssb.Visible = True Then
                    interceptdice = CDec(vraw(464)) / 2
                    fumbledice = CDec(hraw(464)) / 2
                Else
                    interceptdice = CDec(hraw(464)) / 2
                    fumbledice = CDec(vraw(464)) / 2
                End If

                ' The bands are stacked, not separate. With halves of 3 and 2, rolls 1 to 3 land
                ' in the first band and 4 to 5 in the second. Halves can be fractional because the
                ' rolls are whole: with 2.5, only rolls 1 and 2 are at or under it.
                fumbletackdice = interceptdice + fumbledice

                ' A roll in the first band becomes the offensive flag value 1 only if the checks
                ' on the next line pass. Otherwise it is forced to 70. That is a plain tackle with
                ' no reroll, so that slice of rolls can never produce an injury or a fumble.
                If Dicetosee <= interceptdice Then
                    ' And binds tighter than Or, so on third or fourth down a flag needs both
                    ' parts: the catch spot plus remainingyards must pass Distance, and the
                    ' scoreboard must not show "G". Example: third and 8, caught at 3 with 10
                    ' left, gives 13 > 8, so the flag is allowed.
                    If Time <> "0:15" And TeamSelect.PenaltyBOX.Text = "ON" And (Down < 3 Or remainingyards + caughtat > Distance And Distancesb.Text <> "G") Then 'added last clause to allow Defensive holding before a FG attempt
                        ' The value 1 can be set only here and the value 2 only in the branch
                        ' below. Every later roll starts at 3, so no other step can produce a
                        ' flag.
                        Dicetosee = 1
                    Else
                        ' 70 lies outside every special value, so the play resolves as a plain
                        ' tackle without another roll.
                        Dicetosee = 70 'forces a tackle
                    End If
                ElseIf Dicetosee <= fumbletackdice And Time <> "0:15" And TeamSelect.PenaltyBOX.Text = "ON" Then
                    ' The second-band flag has no down or distance test, only the clock text and
                    ' the penalty switch. On every branch Dicetosee is reassigned, so the first
                    ' roll only chooses a band and never becomes the outcome itself.
                    Dicetosee = 2
                Else
                    ' A roll outside both bands, or a second-band roll whose flag is refused, is
                    ' rolled again from 3 to 100. A reroll can therefore never give a flag, but it
                    ' can give 9, 10, 11 or 12.
                    Dicetosee = Dice.Next(3, 101)
                End If

                ' This runs after all rerolls, so it only ever turns a rerolled 12 into 11. In
                ' weather beyond plus or minus 5 with hiFumble set, fumbles then take 2 of the 98
                ' reroll values instead of 1.
                If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And Dicetosee = 12 Then Dicetosee = 11

                'TACKLE GAUNTLET
                Select Case receiveryards
                    ' Bands of net gain: 0 to 1, 2 to 15, 16 to 40, and Case Else for every other
                    ' value, meaning above 40 or below 0. Each band splits on obreceiver = 1, out
                    ' of bounds, versus in bounds.
                    Case 0 To 1
                        'DO NOT ALLOW FUMBLES
                        If obreceiver = 1 Then
                            ' In this out-of-bounds block, Dicetosee 1 and 2 are flags and every
                            ' other value, 11 included, falls to Case Else as a plain tackle. No
                            ' fumble can come from this block.
                            soundtackle()
                            ' Case Else here also takes 9 and 10, whose injury tests come at the
                            ' end of that case, and 11, which has no fumble branch in this block.
                            Select Case Dicetosee
                                ' A flag only writes text and the summary line, calls Clock() and
                                ' raises the flag field. Stats, yardline and Runyards stay
                                ' untouched. In this band the summary always reads "for 1".
                                Case 1
                                    ' The text says "a yard" even when the net gain is 0.
                                    pbp.Text = "He's knocked out of bounds after gaining a yard.  Flag on the play."
                                    pbp.Refresh()
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for 1 (ob) (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    ' Clock runs before the flag field is raised.
                                    Clock()
                                    ' OffensivePASSpen is left raised for the penalty to be
                                    ' handled outside this method; Timer3 was already set above.
                                    OffensivePASSpen = True
                                ' The defensive flag repeats the offensive branch's text, pause,
                                ' summary and Clock call; only the field raised differs.
                                Case 2
                                    pbp.Text = "He's knocked out of bounds after gaining a yard.  Flag on the play."
                                    pbp.Refresh()
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for 1 (ob) (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    Clock()
                                    ' DefensivepassPEN is raised the same way for the defensive
                                    ' flag.
                                    DefensivepassPEN = True
                                ' Plain tackle for every roll except 1 and 2.
                                Case Else
                                    ' awardPassTackle is called on this plain tackle but on
                                    ' neither flag in this block.
                                    awardPassTackle()
                                    ' This text is fixed and says "a yard" whether the net gain is
                                    ' 0 or 1.
                                    pbp.Text = "He's knocked out of bounds after gaining a yard."
                                    pbp.Refresh()

                                    ' Stats credit the completion with the net gain of 0 or 1.
                                    If vposssb.Visible = True Then
                                        ' The v passer scan credits the completion and the 0 or 1
                                        ' yard gain.
                                        Do While clockrunandstop = False
                                            'check if player exists in current save
                                            If passer = vQBData.Item(0, gridRow).Value Then
                                                vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                                vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                ' Adds the net gain, so a 0-yard out-of-bounds catch
                                                ' leaves the total unchanged.
                                                vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                                clockrunandstop = True
                                            Else
                                                If vQBData.Item(0, gridRow).Value = "" Then
                                                    vQBData.Item(0, gridRow).Value = passer
                                                    vQBData.Item(1, gridRow).Value = 1 'games played
                                                    vQBData.Item(2, gridRow).Value = 1 'attempts
                                                    vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                    ' A new row created in this band starts with 0 or 1
                                                    ' yards.
                                                    vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                    vQBData.Item(4, gridRow).Value = 0 'TD
                                                    vQBData.Item(5, gridRow).Value = 0 'INT
                                                    clockrunandstop = True
                                                Else
                                                    gridRow = gridRow + 1
                                                End If
                                            End If
                                        Loop

                                        vQBData.Refresh()
                                        vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                        gridRow = 0
                                        clockrunandstop = False

                                        Do While clockrunandstop = False
                                            'check if player exists in current save
                                            If receivername = vWRdata.Item(0, gridRow).Value Then
                                                vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                ' The receiver's yards rise by 0 or 1.
                                                vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                                clockrunandstop = True
                                            Else
                                                If vWRdata.Item(0, gridRow).Value = "" Then
                                                    vWRdata.Item(0, gridRow).Value = receivername
                                                    vWRdata.Item(1, gridRow).Value = 1
                                                    vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                    vWRdata.Item(2, gridRow).Value = receiveryards
                                                    vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                    vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                    clockrunandstop = True
                                                Else
                                                    gridRow = gridRow + 1
                                                End If
                                            End If
                                        Loop

                                        vWRdata.Refresh()
                                        vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                        gridRow = 0
                                        clockrunandstop = False
                                    Else

                                        ' The h scans in this band add the same 0 or 1 yard gain.
                                        Do While clockrunandstop = False
                                            'check if player exists in current save
                                            If passer = hQBdata.Item(0, gridRow).Value Then
                                                hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                                hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                                clockrunandstop = True
                                            Else
                                                If hQBdata.Item(0, gridRow).Value = "" Then
                                                    hQBdata.Item(0, gridRow).Value = passer
                                                    hQBdata.Item(1, gridRow).Value = 1 'games played
                                                    hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                    hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                    hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                    hQBdata.Item(4, gridRow).Value = 0 'TD
                                                    hQBdata.Item(5, gridRow).Value = 0 'INT
                                                    clockrunandstop = True
                                                Else
                                                    gridRow = gridRow + 1
                                                End If
                                            End If
                                        Loop

                                        hQBdata.Refresh()
                                        hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                        gridRow = 0
                                        clockrunandstop = False

                                        Do While clockrunandstop = False
                                            'check if player exists in current save
                                            If receivername = hWRData.Item(0, gridRow).Value Then
                                                hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                                clockrunandstop = True
                                            Else
                                                If hWRData.Item(0, gridRow).Value = "" Then
                                                    hWRData.Item(0, gridRow).Value = receivername
                                                    hWRData.Item(1, gridRow).Value = 1
                                                    hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                    hWRData.Item(2, gridRow).Value = receiveryards
                                                    hWRData.Item(3, gridRow).Value = 0 'TDs
                                                    hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                    clockrunandstop = True
                                                Else
                                                    gridRow = gridRow + 1
                                                End If
                                            End If
                                        Loop

                                        hWRData.Refresh()
                                        hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                        gridRow = 0
                                        clockrunandstop = False

                                    End If

                                    ' yardline moves by the net gain in the passing side's
                                    ' direction.
                                    If vposssb.Visible = True Then
                                        ' For example, v at 45 gaining 1 moves to 46, and a 0 gain
                                        ' leaves it at 45.
                                        yardline = yardline + receiveryards
                                    Else
                                        ' For example, h at 45 gaining 1 moves to 44.
                                        yardline = yardline - receiveryards
                                    End If
                                    Yardlinetoballon()
                                    ' The summary uses the real gain, so it can read "for 0 (ob)"
                                    ' in this band.
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    Clock()
                                    ' Clock() runs first, and the stop applies only when
                                    ' stopclockonob is 1.
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    ' Runyards is 0 or 1 here.
                                    Runyards = receiveryards
                                    ' ballcarrier is set on this path, as on every plain tackle in
                                    ' the bands, but on no flag or fumble path.
                                    ballcarrier = receivername

                                    ' This out-of-bounds path runs no roster-depth check first, so
                                    ' only the earlier immunity flags can block an injury here.
                                    ' Like the other out-of-bounds paths, it never sets
                                    ' injuryTOpenalty.
                                    If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                        ' No Timer3 interval is set in this case before the injury
                                        ' test. A runner injury therefore leaves Timer3 as the top
                                        ' of the method set it, and check1Dor4D stays unset.
                                        runner_is_hurt = True
                                    ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                        ' A defender injury likewise makes no further change to
                                        ' Timer3 and leaves check1Dor4D unset.
                                        defender_is_hurt = True
                                    Else
                                        If speeed = 1990 Then
                                            Timer3.Interval = speeed * 2.5
                                        Else
                                            Timer3.Interval = speeed * 3
                                        End If
                                        ' Only the no-injury outcome of this case raises
                                        ' check1Dor4D.
                                        check1Dor4D = True
                                    End If

                            End Select

                        Else

                            ' In bounds for 0 or 1 yard, a roll of 11 still goes to the fumble
                            ' branch below, the same as in the longer bands.
                            If Dicetosee = 1 Then
                                ' soundtackle plays for the in-bounds offensive flag, as it does
                                ' for the plain tackle.
                                soundtackle()
                                ' tackdice picks one of five texts, each covering two of its ten
                                ' values. All five end with a flag notice.
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's hit hard and brought down after gaining a yard.  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up after gaining just a yard.  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up and taken down after gaining a yard.  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining just a yard.  There is a flag down."
                                    Case Else
                                        pbp.Text = "He fights forward and gains just a yard.  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                ' The in-bounds flag summary prints "for 1" without "(ob)",
                                ' whatever the net gain.
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for 1 (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' An in-bounds flag sets no stats or yardline, the same as the
                                ' out-of-bounds flags.
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                ' The defensive flag uses the same five texts and the same summary
                                ' as the offensive flag just above.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's hit hard and brought down after gaining a yard.  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up after gaining just a yard.  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up and taken down after gaining a yard.  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining just a yard.  There is a flag down."
                                    Case Else
                                        pbp.Text = "He fights forward and gains just a yard.  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for 1 (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True
                            ElseIf Dicetosee = 11 Then
                                ' The first coin flip only chooses whether the call ends with "Who
                                ' has it???". pickupchance is a field and keeps the result.
                                Dim numbercon As Integer = Dice.Next(1, 3)
                                ' numbercon is local; its 1 or 2 survives only through
                                ' pickupchance.
                                If numbercon = 1 Then
                                    pickupchance = True
                                Else
                                    pickupchance = False
                                End If
                                ' A fumble records no stats, writes no Gamesummary line and moves
                                ' no yardline.
                                soundfumble()
                                ' A True pickupchance drops the "Who has it???" ending, and False
                                ' keeps it.
                                If pickupchance = True Then
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit just past the line of scrimmage, and the ball comes out! FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's wrapped up and taken down, but the ball came out!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's hit and the ball pops free!  FUMBLE!"
                                        Case Else
                                            pbp.Text = "He's fights forward, but is stripped of the football!  FUMBLE!"
                                    End Select
                                Else
                                    ' The False texts match the True ones word for word up to the
                                    ' added question.
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit just past the line of scrimmage, and the ball comes out! FUMBLE! Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!  Who fell on it???"
                                        Case 5 To 6
                                            pbp.Text = "He's wrapped up and taken down, but the ball came out!  FUMBLE!  Who has it???"
                                        Case 7 To 8
                                            pbp.Text = "He's hit and the ball pops free!  FUMBLE!  Who has it???"
                                        Case Else
                                            pbp.Text = "He's fights forward, but is stripped of the football!  FUMBLE!  Who has it???"
                                    End Select
                                End If

                                ' Fumbles use the longer pause: 1990 gives 5970, and any other
                                ' speed four times itself.
                                pbp.Refresh()
                                ' Clock() is not called on the fumble path.
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                ' A second, separate coin flip decides retained against lost. Each
                                ' flag is only ever set True here and never cleared in this
                                ' method, so both must be False on entry for exactly one to be
                                ' raised.
                                Dim vorhnumbercon As Integer = Dice.Next(1, 3)
                                ' This is a separate Dice.Next(1, 3) call, so the call text and
                                ' the retained-or-lost result are independent draws and all four
                                ' pairings can occur.
                                If vorhnumbercon = 1 Then
                                    WRfumRETAINED = True
                                Else
                                    WRfumLOST = True
                                End If
                            Else 'NORMAL TACKLE
                                ' A plain tackle is credited before the text and stats.
                                awardPassTackle()
                                ' soundtackle plays after the tackle has been credited.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 2
                                        ' The wording is fixed at "a yard", while the summary
                                        ' below prints the real gain of 0 or 1.
                                        pbp.Text = "He's hit hard and brought down after gaining a yard."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up after gaining just a yard."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up and taken down after gaining a yard."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining just a yard."
                                    Case Else
                                        pbp.Text = "He fights forward and gains just a yard."
                                End Select
                                pbp.Refresh()
                                ' Stats add the net gain of 0 or 1.
                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' Column 3 rises by 0 or 1 here.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The spot moves by the net gain.
                                If vposssb.Visible = True Then
                                    ' For example, v at 20 gaining 1 moves to 21.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 20 gaining 1 moves to 19.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                ' The summary line is written after yardline moves, but it still
                                ' reads the scrimmage spot from prioryardline.
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Clock runs before Runyards is set. No clock stop is raised
                                ' anywhere in this in-bounds block.
                                Clock()
                                ' Runyards and ballcarrier carry the play's result out of this
                                ' method.
                                Runyards = receiveryards
                                ' ballcarrier is compared with the roster names immediately after
                                ' being set.
                                ballcarrier = receivername
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    ' Depth check on the ball carrier's own side. The five names
                                    ' at indices 60 to 104, in steps of 11, make the side immune
                                    ' while vRBactive is under 3. The eight names at 115 to 192,
                                    ' in steps of 11, do the same while vWRactive is under 4. This
                                    ' method never clears the flag once set.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        ' Only the passing side's flag is touched here. The
                                        ' defender check below reads the other side's flag, which
                                        ' this step leaves alone.
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        ' The eight names at indices 115 to 192 are checked
                                        ' against vWRactive under 4.
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    ' The h side runs the same depth check, with hRBactive and
                                    ' hWRactive.
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        ' For example, hRBactive at 2 is under 3, so an h carrier
                                        ' found at those indices makes hNoinjury 1 for the rest of
                                        ' the play.
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        ' hWRactive at 3 is under 4, so a matching h name at
                                        ' indices 115 to 192 is made immune. At 4 or more, the
                                        ' flag is left alone.
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' A runner injury needs roll 9 with the passing side not immune,
                                ' and a defender injury needs roll 10 with the defending side not
                                ' immune. The injury outcomes skip the timer reset and leave
                                ' check1Dor4D unset. In bounds, they also set injuryTOpenalty.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                    injuryTOpenalty = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                    injuryTOpenalty = True
                                Else
                                    ' No injury: the pause is reset and check1Dor4D is raised.
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' check1Dor4D is raised only when neither injury applies.
                                    check1Dor4D = True

                                End If

                            End If
                        End If

                    ' Out of bounds in this band, a roll of 11 is not tested and ends as a plain
                    ' tackle. Fumbles in this band come only from the in-bounds branch.
                    Case 2 To 15
                        'ALLOW FUMBLES
                        If obreceiver = 1 Then
                            ' Out of bounds, value 1 is the offensive flag and 2 the defensive
                            ' flag; every other value is a plain tackle.
                            If Dicetosee = 1 Then
                                ' In this band the out-of-bounds texts split tackdice 1 to 5
                                ' against 6 to 10, rather than in pairs.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 5
                                        ' tackdice 1 to 5 gives the yards text and 6 to 10 the
                                        ' spot text.
                                        pbp.Text = "He's knocked out of bounds after gaining " & receiveryards & " yards.  There is a flag down."
                                    Case Else
                                        ' fieldposition was built before receiveryards absorbed
                                        ' caughtat, but both give the same spot. For v it is
                                        ' yardline plus the net gain; for h, yardline minus it.
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & ".  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                ' The summary carries the real gain, 2 to 15, with "(ob)".
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                ' Defensive flag: same text and summary as the offensive one, but
                                ' a different flag is raised.
                                soundtackle()
                                ' The defensive flag's texts match the offensive ones above.
                                Select Case tackdice
                                    Case 1 To 5
                                        pbp.Text = "He's knocked out of bounds after gaining " & receiveryards & " yards.  There is a flag down."
                                    Case Else
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & ".  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True

                            Else 'NORMAL TACKLE
                                ' Out-of-bounds plain tackle: credited, stats added and the ball
                                ' moved.
                                awardPassTackle()
                                ' soundtackle plays after the tackle is credited, before the text
                                ' is chosen.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 5
                                        ' The number prints as is, so a 2-yard gain reads "gaining
                                        ' 2 yards".
                                        pbp.Text = "He's knocked out of bounds after gaining " & receiveryards & " yards."
                                    Case Else
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & "."
                                End Select
                                pbp.Refresh()
                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' Column 3 rises by the 2 to 15 yard gain.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The spot moves by the net gain of 2 to 15.
                                If vposssb.Visible = True Then
                                    ' For example, v at 30 gaining 12 moves to 42.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 30 gaining 12 moves to 18.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' The clock stop after Clock() applies only when stopclockonob is
                                ' 1.
                                If stopclockonob = 1 Then clock_is_stopped = True
                                ' Runyards holds the 2 to 15 yard gain.
                                Runyards = receiveryards
                                ballcarrier = receivername
                                ' Depth check before the injury roll, as on the in-bounds paths;
                                ' it can only raise the passing side's flag.
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' Out-of-bounds injuries do not set injuryTOpenalty.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' check1Dor4D is raised only on the no-injury outcome.
                                    check1Dor4D = True

                                End If
                            End If

                        Else 'IF NOT OB
                            ' In bounds, values 1, 2 and 11 each have their own branch, and
                            ' everything else is a plain tackle.
                            If Dicetosee = 1 Then
                                ' In bounds, each branch plays its own sound, so the fumble branch
                                ' below plays soundfumble instead.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's hit hard and brought down after gaining " & receiveryards & " yards.  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards.  There is a flag down."
                                    Case 5 To 6
                                        ' Only the tackdice texts for 5 to 6 and 9 to 10 use
                                        ' fieldposition in this band.
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & ".  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards.  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & ".  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                ' The flag entry shows the real gain, with no "(ob)".
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Clock runs on the flag paths too, always before the flag field
                                ' is raised.
                                Clock()
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's hit hard and brought down after gaining " & receiveryards & " yards.  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards.  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & ".  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards.  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & ".  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True

                            ElseIf Dicetosee = 11 Then
                                ' Fumble in bounds: a coin flip for the call text, then one for
                                ' retained or lost.
                                Dim numbercon As Integer = Dice.Next(1, 3)
                                ' pickupchance keeps this coin flip after the method ends, since
                                ' it is a field.
                                If numbercon = 1 Then
                                    pickupchance = True
                                Else
                                    pickupchance = False
                                End If
                                soundfumble()
                                If pickupchance = True Then
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball comes out! FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's wrapped up and taken down at the " & fieldposition & ", but the ball came out!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's hit and the ball pops free!  FUMBLE!"
                                        Case Else
                                            ' This text prints the net gain without the word
                                            ' "yards".
                                            pbp.Text = "He's tackled after a gain of " & receiveryards & ", but the ball is out!  FUMBLE!"
                                    End Select
                                Else
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball comes out! FUMBLE! Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!  Who fell on it???"
                                        Case 5 To 6
                                            pbp.Text = "He's wrapped up and taken down at the " & fieldposition & ", but the ball came out!  FUMBLE!  Who has it???"
                                        Case 7 To 8
                                            pbp.Text = "He's hit and the ball pops free!  FUMBLE!  Who has it???"
                                        Case Else
                                            pbp.Text = "He's tackled after a gain of " & receiveryards & ", but the ball is out!  FUMBLE!  Who has it???"
                                    End Select
                                End If
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                ' Only one of the two fumble flags is raised, and the other is not
                                ' reset.
                                Dim vorhnumbercon As Integer = Dice.Next(1, 3)
                                ' The retained-or-lost flip is drawn after the text and the pause
                                ' are set.
                                If vorhnumbercon = 1 Then
                                    WRfumRETAINED = True
                                Else
                                    WRfumLOST = True
                                End If
                            Else 'NORMAL TACKLE
                                ' In-bounds plain tackle for 2 to 15 yards.
                                awardPassTackle()
                                ' soundtackle plays right after the tackle is credited.
                                soundtackle()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's hit hard and brought down after gaining " & receiveryards & " yards."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & "."
                                    Case 7 To 8
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards."
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & "."
                                End Select
                                pbp.Refresh()
                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' The passer's yard total rises by 2 to 15.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The net gain of 2 to 15 moves the spot.
                                If vposssb.Visible = True Then
                                    ' For example, v at 55 gaining 10 moves to 65.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 55 gaining 10 moves to 45.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' Runyards and ballcarrier are set after Clock, just before the
                                ' depth check reads ballcarrier.
                                Runyards = receiveryards
                                ballcarrier = receivername
                                ' The depth check runs on the carrier's own side before the injury
                                ' roll is read.
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then 'RBs
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then 'WRs
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then 'RBs
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then 'WRs
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' An in-bounds injury also raises injuryTOpenalty.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                    injuryTOpenalty = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                    injuryTOpenalty = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' As in the other in-bounds bands, the no-injury outcome
                                    ' resets the pause and raises check1Dor4D.
                                    check1Dor4D = True

                                End If
                            End If
                        End If

                    ' Band of 16 to 40 yards: fumbles are possible only in bounds, as in the 2 to
                    ' 15 band.
                    Case 16 To 40
                        'ALLOW FUMBLES
                        If obreceiver = 1 Then
                            ' soundwrapgoodplay plays once, before the roll is read, so it sounds
                            ' for flags and plain tackles alike.
                            soundwrapgoodplay()
                            ' Flag outcomes here keep the normal pause and move nothing.
                            If Dicetosee = 1 Then
                                ' tackdice 1 to 5 prints the gain and 6 to 10 prints the spot.
                                Select Case tackdice
                                    Case 1 To 5
                                        pbp.Text = "He's knocked out of bounds after a nice gain of " & receiveryards & " yards!  There is a flag down."
                                    Case Else
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & "!  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                ' The summary shows the 16 to 40 yard gain with "(ob)".
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                OffensivePASSpen = True

                            ElseIf Dicetosee = 2 Then
                                Select Case tackdice
                                    Case 1 To 5
                                        pbp.Text = "He's knocked out of bounds after a nice gain of " & receiveryards & " yards!  There is a flag down."
                                    Case Else
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & "!  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True


                            Else 'NORMAL TACKLE
                                ' No further sound here; it already played above.
                                awardPassTackle()
                                ' This text is chosen from the same tackdice split as the flags.
                                Select Case tackdice
                                    Case 1 To 5
                                        pbp.Text = "He's knocked out of bounds after a nice gain of " & receiveryards & " yards!"
                                    Case Else
                                        pbp.Text = "He's hit and knocked out of bounds at the " & fieldposition & "!"
                                End Select
                                pbp.Refresh()

                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' The passer's yards rise by the 16 to 40 yard gain.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' For example, v at 20 gaining 30 moves to 50. The summary below
                                ' still shows prioryardline.
                                If vposssb.Visible = True Then
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 60 gaining 25 moves to 35.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                ' The summary shows the net gain with "(ob)".
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' The stop is raised only after Clock has run. With stopclockonob
                                ' at any other value, clock_is_stopped is not touched.
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Runyards = receiveryards
                                ballcarrier = receivername
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' Runner injury needs roll 9, defender injury roll 10, each gated
                                ' by that side's immunity flag.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' check1Dor4D is raised only when no injury is flagged.
                                    check1Dor4D = True

                                End If
                            End If

                        Else 'IF NOT OB
                            ' In bounds, each branch plays its own soundwrapgoodplay.
                            If Dicetosee = 1 Then
                                ' Unlike the out-of-bounds block of this band, the sound is played
                                ' inside each branch.
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards!  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & "!  Flag on the play."
                                    Case 7 To 8
                                        ' Only this text says he was pulled down from behind.
                                        pbp.Text = "He's pulled down from behind after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!  There is a flag down."
                                End Select

                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards!  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & "!  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's pulled down from behind after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True

                            ElseIf Dicetosee = 11 Then
                                ' Fumble: coin flips for the text and for retained or lost, and no
                                ' stats or yardline change.
                                Dim numbercon As Integer = Dice.Next(1, 3)
                                ' The fumble handling matches the shorter bands: a text flip
                                ' first, then the retained-or-lost flip.
                                If numbercon = 1 Then
                                    pickupchance = True
                                Else
                                    pickupchance = False
                                End If
                                soundfumble()
                                If pickupchance = True Then
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball comes out! FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football at the " & fieldposition & "!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's caught from behind at the " & fieldposition & ", but the ball came out!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball pops free!  FUMBLE!"
                                        Case Else
                                            ' This text prints the gain without the word "yards".
                                            pbp.Text = "He's tackled after a nice gain of " & receiveryards & ", but the ball is out!  FUMBLE!"
                                    End Select
                                Else
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball comes out! FUMBLE! Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "...and he's STRIPPED of the football at the " & fieldposition & "!  FUMBLE!  Who fell on it???"
                                        Case 5 To 6
                                            pbp.Text = "He's caught from behind at the " & fieldposition & ", but the ball came out!  FUMBLE!  Who has it???"
                                        Case 7 To 8
                                            pbp.Text = "He's hit at the " & fieldposition & " and the ball pops free!  FUMBLE!  Who has it???"
                                        Case Else
                                            pbp.Text = "He's tackled after a nice gain of " & receiveryards & ", but the ball is out!  FUMBLE!  Who has it???"
                                    End Select
                                End If
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                Dim vorhnumbercon As Integer = Dice.Next(1, 3)
                                If vorhnumbercon = 1 Then
                                    WRfumRETAINED = True
                                Else
                                    WRfumLOST = True
                                End If
                            Else 'NORMAL TACKLE
                                ' In-bounds plain tackle for 16 to 40 yards.
                                awardPassTackle()
                                ' The sound plays after the tackle is credited.
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's brought down after gaining " & receiveryards & " yards!"
                                    Case 3 To 4
                                        pbp.Text = "He's tripped up and tackled after a gain of " & receiveryards & " yards!"
                                    Case 5 To 6
                                        pbp.Text = "He's wrapped up at the " & fieldposition & " after a gain of " & receiveryards & "!"
                                    Case 7 To 8
                                        pbp.Text = "He's pulled down from behind after gaining " & receiveryards & " yards!"
                                    Case Else
                                        pbp.Text = "He's tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!"
                                End Select
                                pbp.Refresh()
                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' Column 3 rises by the 16 to 40 yard gain.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The spot moves by the net gain of 16 to 40.
                                If vposssb.Visible = True Then
                                    ' For example, v at 40 gaining 20 moves to 60.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 40 gaining 20 moves to 20.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Clock runs after the summary line and before Runyards is set.
                                Clock()
                                Runyards = receiveryards
                                ballcarrier = receivername
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' An in-bounds injury raises injuryTOpenalty along with the hurt
                                ' flag.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                    injuryTOpenalty = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                    injuryTOpenalty = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    check1Dor4D = True

                                End If
                            End If
                        End If

                    ' Case Else takes every net gain above 40, and any negative value that reaches
                    ' it.
                    Case Else
                        ' obreceiver equal to 1 selects the out-of-bounds block; any other value,
                        ' 0 included, goes in bounds.
                        If obreceiver = 1 Then

                            ' Out-of-bounds flags in this band use the longer pause.
                            If Dicetosee = 1 Then
                                ' Each flag branch in this band plays soundwrapgoodplay for
                                ' itself.
                                soundwrapgoodplay()
                                Select Case tackdice

                                    Case 1 To 5
                                        pbp.Text = "He's FINALLY knocked out of bounds at the " & fieldposition & " after a nice gain of " & receiveryards & " yards!  There is a flag down."
                                    Case Else
                                        ' Both texts name the spot and the gain.
                                        pbp.Text = "He's FINALLY caught and knocked out of bounds at the " & fieldposition & "!  A gain of " & receiveryards & " yards!  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    ' 1990 gives 5970 here, where the in-bounds flags at this
                                    ' distance use 4975.
                                    Timer3.Interval = speeed * 3
                                Else
                                    ' For example, a speed of 1000 gives 4000 here.
                                    Timer3.Interval = speeed * 4
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 5
                                        ' The defensive flag's first text is worded differently
                                        ' from the offensive one, but it also names both the spot
                                        ' and the gain.
                                        pbp.Text = "He's FINALLY knocked out of bounds at the " & fieldposition & "!  A gain of " & receiveryards & " yards!  There is a flag down."
                                    Case Else
                                        pbp.Text = "He's FINALLY caught and knocked out of bounds at the " & fieldposition & "!  A gain of " & receiveryards & " yards!  Penalty flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                DefensivepassPEN = True

                            Else 'NORMAL TACKLE
                                ' The plain tackle plays its sound after being credited.
                                awardPassTackle()

                                ' soundwrapgoodplay plays after the tackle is credited.
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 5
                                        pbp.Text = "He's FINALLY knocked out of bounds at the " & fieldposition & "!  A gain of " & receiveryards & " yards!"
                                    Case Else
                                        pbp.Text = "He's FINALLY caught and knocked out of bounds at the " & fieldposition & "!  A gain of " & receiveryards & " yards!"
                                End Select
                                ' The longer pause set here survives only if an injury follows.
                                ' The no-injury path further down resets it to the normal value.
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                ' pbp is refreshed after the pause is set, the reverse of the
                                ' order in the in-bounds tackle further down.
                                pbp.Refresh()

                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' The passer's yards rise by the full gain of more
                                            ' than 40.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else


                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The spot moves by the full net gain.
                                If vposssb.Visible = True Then
                                    ' For example, v at 10 gaining 60 moves to 70.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 90 gaining 55 moves to 35.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (ob) (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' The clock stop applies only when stopclockonob is 1.
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Runyards = receiveryards
                                ballcarrier = receivername
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' Out-of-bounds injuries do not raise injuryTOpenalty.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' The no-injury outcome replaces the longer pause set earlier
                                    ' with the normal one.
                                    check1Dor4D = True

                                End If
                            End If

                        Else

                            'IF NOT OB
                            If Dicetosee = 1 Then
                                ' In-bounds flags in this band keep the normal pause.
                                soundwrapgoodplay()
                                ' Every in-bounds text in this band names fieldposition.
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's FINALLY brought down at the " & fieldposition & " after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and tackled at the " & fieldposition & " after gaining " & receiveryards & " yards!  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY tripped up at the " & fieldposition & " after a gain of " & receiveryards & "!  Flag on the play."
                                    Case 7 To 8
                                        ' Only this text calls the gain "huge".
                                        pbp.Text = "He's pulled down from behind at the " & fieldposition & " after a huge gain of " & receiveryards & "!  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's finally caught and tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    ' 1990 gives 4975 here.
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' The offensive flag here keeps the normal pause, unlike the
                                ' out-of-bounds flags in this band.
                                OffensivePASSpen = True
                            ElseIf Dicetosee = 2 Then
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's FINALLY brought down at the " & fieldposition & " after gaining " & receiveryards & " yards!  Flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and tackled at the " & fieldposition & " after gaining " & receiveryards & " yards!  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY tripped up at the " & fieldposition & " after a gain of " & receiveryards & "!  Flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's pulled down from behind at the " & fieldposition & " after a huge gain of " & receiveryards & "!  Flag on the play."
                                    Case Else
                                        pbp.Text = "He's finally caught and tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!  There is a flag down."
                                End Select
                                pbp.Refresh()
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 2.5
                                Else
                                    Timer3.Interval = speeed * 3
                                End If
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                Clock()
                                ' The defensive flag ends exactly as the offensive one does, apart
                                ' from the field raised.
                                DefensivepassPEN = True

                            ElseIf Dicetosee = 11 Then
                                ' Fumble after a long gain, handled like the shorter bands.
                                Dim numbercon As Integer = Dice.Next(1, 3)
                                ' The text flip is drawn first, then soundfumble plays.
                                If numbercon = 1 Then
                                    pickupchance = True
                                Else
                                    pickupchance = False
                                End If
                                soundfumble()
                                If pickupchance = True Then
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's FINALLY caught at the " & fieldposition & ", where the ball comes out! FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "He's FINALLY caught at the " & fieldposition & ", where he's stripped of the football!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's caught from behind at the " & fieldposition & ", but the ball came out!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's finally run down at the " & fieldposition & " and the ball pops free!  FUMBLE!"
                                        Case Else
                                            ' This text prints the gain without the word "yards".
                                            pbp.Text = "He's tackled after a huge gain of " & receiveryards & ", but the ball came out at the end!  FUMBLE!"
                                    End Select
                                Else
                                    Select Case tackdice
                                        Case 1 To 2
                                            pbp.Text = "He's FINALLY caught at the " & fieldposition & ", where the ball comes out! FUMBLE! Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "He's FINALLY caught at the " & fieldposition & ", where he's stripped of the football!  FUMBLE!  Who fell on it???"
                                        Case 5 To 6
                                            pbp.Text = "He's caught from behind at the " & fieldposition & ", but the ball came out!  FUMBLE!  Who has it???"
                                        Case 7 To 8
                                            pbp.Text = "He's finally run down at the " & fieldposition & " and the ball pops free!  FUMBLE!  Who has it???"
                                        Case Else
                                            pbp.Text = "He's tackled after a huge gain of " & receiveryards & ", but the ball came out at the end!  FUMBLE!  Who has it???"
                                    End Select
                                End If
                                pbp.Refresh()
                                ' Fumbles use the longer pause.
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                Dim vorhnumbercon As Integer = Dice.Next(1, 3)
                                ' The retained-or-lost flip is independent of the text flip above.
                                If vorhnumbercon = 1 Then
                                    WRfumRETAINED = True
                                Else
                                    WRfumLOST = True
                                End If
                            Else 'NORMAL TACKLE
                                ' In-bounds plain tackle for more than 40 yards.
                                awardPassTackle()
                                ' The sound plays after the tackle is credited.
                                soundwrapgoodplay()
                                Select Case tackdice
                                    Case 1 To 2
                                        pbp.Text = "He's FINALLY brought down at the " & fieldposition & " after gaining " & receiveryards & " yards!"
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and tackled at the " & fieldposition & " after gaining " & receiveryards & " yards!"
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY tripped up at the " & fieldposition & " after a gain of " & receiveryards & "!"
                                    Case 7 To 8
                                        pbp.Text = "He's pulled down from behind at the " & fieldposition & " after a huge gain of " & receiveryards & "!"
                                    Case Else
                                        pbp.Text = "He's finally caught and tackled right at the " & fieldposition & " after a gain of " & receiveryards & "!"
                                End Select
                                ' pbp is refreshed before the pause is set here.
                                pbp.Refresh()
                                ' This longer pause is overwritten on the no-injury path below, so
                                ' only an injury keeps it.
                                If speeed = 1990 Then
                                    Timer3.Interval = speeed * 3
                                Else
                                    Timer3.Interval = speeed * 4
                                End If
                                If vposssb.Visible = True Then
                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = vQBData.Item(0, gridRow).Value Then
                                            vQBData.Item(1, gridRow).Value = CInt(vQBData.Item(1, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Value = CInt(vQBData.Item(2, gridRow).Value) + 1
                                            vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                            ' The passer's yards rise by more than 40.
                                            vQBData.Item(3, gridRow).Value = CInt(vQBData.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vQBData.Item(0, gridRow).Value = "" Then
                                                vQBData.Item(0, gridRow).Value = passer
                                                vQBData.Item(1, gridRow).Value = 1 'games played
                                                vQBData.Item(2, gridRow).Value = 1 'attempts
                                                vQBData.Item(2, gridRow).Style.ForeColor = Color.White
                                                vQBData.Item(3, gridRow).Value = receiveryards 'yards
                                                vQBData.Item(4, gridRow).Value = 0 'TD
                                                vQBData.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vQBData.Refresh()
                                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = vWRdata.Item(0, gridRow).Value Then
                                            vWRdata.Item(1, gridRow).Value = CInt(vWRdata.Item(1, gridRow).Value) + 1
                                            vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                            vWRdata.Item(2, gridRow).Value = CInt(vWRdata.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If vWRdata.Item(0, gridRow).Value = "" Then
                                                vWRdata.Item(0, gridRow).Value = receivername
                                                vWRdata.Item(1, gridRow).Value = 1
                                                vWRdata.Item(1, gridRow).Style.ForeColor = Color.White
                                                vWRdata.Item(2, gridRow).Value = receiveryards
                                                vWRdata.Item(3, gridRow).Value = 0 'TDs
                                                vWRdata.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    vWRdata.Refresh()
                                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False
                                Else

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If passer = hQBdata.Item(0, gridRow).Value Then
                                            hQBdata.Item(1, gridRow).Value = CInt(hQBdata.Item(1, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Value = CInt(hQBdata.Item(2, gridRow).Value) + 1
                                            hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                            hQBdata.Item(3, gridRow).Value = CInt(hQBdata.Item(3, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hQBdata.Item(0, gridRow).Value = "" Then
                                                hQBdata.Item(0, gridRow).Value = passer
                                                hQBdata.Item(1, gridRow).Value = 1 'games played
                                                hQBdata.Item(2, gridRow).Value = 1 'attempts
                                                hQBdata.Item(2, gridRow).Style.ForeColor = Color.White
                                                hQBdata.Item(3, gridRow).Value = receiveryards 'yards
                                                hQBdata.Item(4, gridRow).Value = 0 'TD
                                                hQBdata.Item(5, gridRow).Value = 0 'INT
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hQBdata.Refresh()
                                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                    Do While clockrunandstop = False
                                        'check if player exists in current save
                                        If receivername = hWRData.Item(0, gridRow).Value Then
                                            hWRData.Item(1, gridRow).Value = CInt(hWRData.Item(1, gridRow).Value) + 1
                                            hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                            hWRData.Item(2, gridRow).Value = CInt(hWRData.Item(2, gridRow).Value) + receiveryards
                                            clockrunandstop = True
                                        Else
                                            If hWRData.Item(0, gridRow).Value = "" Then
                                                hWRData.Item(0, gridRow).Value = receivername
                                                hWRData.Item(1, gridRow).Value = 1
                                                hWRData.Item(1, gridRow).Style.ForeColor = Color.White
                                                hWRData.Item(2, gridRow).Value = receiveryards
                                                hWRData.Item(3, gridRow).Value = 0 'TDs
                                                hWRData.Item(4, gridRow).Value = 0 'fumbles
                                                clockrunandstop = True
                                            Else
                                                gridRow = gridRow + 1
                                            End If
                                        End If
                                    Loop

                                    hWRData.Refresh()
                                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)
                                    gridRow = 0
                                    clockrunandstop = False

                                End If

                                ' The spot moves by the net gain.
                                If vposssb.Visible = True Then
                                    ' For example, v at 5 gaining 45 moves to 50.
                                    yardline = yardline + receiveryards
                                Else
                                    ' For example, h at 95 gaining 45 moves to 50.
                                    yardline = yardline - receiveryards
                                End If
                                Yardlinetoballon()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & receivername & " for " & receiveryards & " (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Clock runs after the ball is placed and the summary is written.
                                Clock()
                                If stopclockonob = 1 And obreceiver = 1 Then clock_is_stopped = True
                                Runyards = receiveryards
                                ballcarrier = receivername
                                If vposssb.Visible = True Then 'the team without possession is on offense, so need to check on them. Whole thing subsequently is flipped.
                                    If ballcarrier = vraw(60) Or ballcarrier = vraw(71) Or ballcarrier = vraw(82) Or ballcarrier = vraw(93) Or ballcarrier = vraw(104) Then
                                        If vRBactive < 3 Then
                                            vNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = vraw(115) Or ballcarrier = vraw(126) Or ballcarrier = vraw(137) Or ballcarrier = vraw(148) Or ballcarrier = vraw(159) Or ballcarrier = vraw(170) Or ballcarrier = vraw(181) Or ballcarrier = vraw(192) Then
                                        If vWRactive < 4 Then
                                            vNoinjury = 1
                                        End If
                                    End If
                                Else
                                    If ballcarrier = hraw(60) Or ballcarrier = hraw(71) Or ballcarrier = hraw(82) Or ballcarrier = hraw(93) Or ballcarrier = hraw(104) Then
                                        If hRBactive < 3 Then
                                            hNoinjury = 1
                                        End If
                                    ElseIf ballcarrier = hraw(115) Or ballcarrier = hraw(126) Or ballcarrier = hraw(137) Or ballcarrier = hraw(148) Or ballcarrier = hraw(159) Or ballcarrier = hraw(170) Or ballcarrier = hraw(181) Or ballcarrier = hraw(192) Then
                                        If hWRactive < 4 Then
                                            hNoinjury = 1
                                        End If
                                    End If
                                End If

                                ' Injury rules match the other in-bounds paths, including
                                ' injuryTOpenalty.
                                If Dicetosee = 9 And (vposssb.Visible = True And vNoinjury = 0 Or hposssb.Visible = True And hNoinjury = 0) Then
                                    runner_is_hurt = True
                                    injuryTOpenalty = True
                                ElseIf Dicetosee = 10 And (vposssb.Visible = False And vNoinjury = 0 Or hposssb.Visible = False And hNoinjury = 0) Then
                                    defender_is_hurt = True
                                    injuryTOpenalty = True
                                Else
                                    If speeed = 1990 Then
                                        Timer3.Interval = speeed * 2.5
                                    Else
                                        Timer3.Interval = speeed * 3
                                    End If
                                    ' As on every no-injury plain tackle, check1Dor4D is raised
                                    ' last.
                                    check1Dor4D = True

                                End If

                            End If
                        End If
                End Select
            End If
        End If
    End Sub


End Class
