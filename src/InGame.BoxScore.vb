' Renders the in-game box score as fixed-width text in the Stats box when the stats button is
' clicked, then shows the stats panel. If Timer3 is running and no play prompt is on screen, it
' also pauses the game behind a resume button. The single handler reads shared form state: the
' vraw and hraw arrays, quarter and score fields, turnover, penalty and offensive-line counters,
' and a DataGridView per player group for each team. It appends sections in a fixed order: header,
' line score, team stats, passing and rushing totals, scoring summary, then paired individual
' tables. The order of the appends is therefore the layout. Visitor figures always sit on the left
' and home figures on the right, split by a pipe column.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Rebuilds the whole report on every click. Stats is emptied before the header, so repeated
    ''' clicks replace the text rather than extend it. The two offensive-line grids are likewise
    ''' cleared and refilled further down. All padding uses fixed widths, so a number wider than its
    ''' slot pushes the rest of that line right instead of being cut. Player names are the
    ''' exception: they are cut to their slot.
    ''' </summary>
    Private Sub Viewstats_Click(sender As Object, e As EventArgs) Handles viewstats.Click
        ' Relabels the four panel captions and shows the report boxes along with the SAVE,
        ' ReturnBtn and CSV buttons. The in-game option controls and coachnote are hidden so none
        ' of them stay on screen with the report.
        Label3.Text = "USER NOTES (EDITABLE)"
        unotes.Visible = True
        Label1.Text = "GAME STATISTICS"
        Stats.Visible = True
        Label5.Text = "INJURY UPDATES"
        InjuryUpdateBox.Visible = True
        Label2.Text = "GAME SUMMARY"
        gsummary.Visible = True
        SAVE.Visible = True
        ReturnBtn.Visible = True
        CSV.Visible = True
        IGoptionHcoord.Visible = False
        IGoptionHDEF.Visible = False
        IGoptionHOFF.Visible = False
        IGoptionHomAbb.Visible = False
        IGoptionQuicksim.Visible = False
        IGoptionSound.Visible = False
        coachnote.Visible = False
        IGoptionSpeed.Visible = False
        IGoptionVcoord.Visible = False
        IGoptionVDEF.Visible = False
        IGoptionVOFF.Visible = False
        IGoptionVisAbb.Visible = False
        ' Snapshots Summary and Gamesummary into the class fields at the moment of the click.
        ' summarywrite is printed again under SCORING SUMMARY further down, so that section shows
        ' the summary as it stood when the button was pressed.
        summarywrite = Summary.Text
        gsummarywrite = Gamesummary.Text
        ' The single space character used as the fill for every PadLeft and PadRight call in this
        ' handler.
        Dim abbspacer As Char = Convert.ToChar(" ")
        gsummary.Text = gsummarywrite
        ' Puts the stored userthoughts text into the editable notes box. This handler only writes
        ' that box and never reads edits back from it.
        unotes.Text = userthoughts

'GAME STATISTICS
        Stats.Text = ""
        ' Header line: vraw(0) @ hraw(0), then Time and the period name. Any qtr outside 1 to 4,
        ' for example 5 or 0, falls to the last branch and prints as Overtime.
        If qtr = 1 Then
            Stats.Text = vraw(0) & " @ " & hraw(0) & " " & Time & " 1st quarter"
        ElseIf qtr = 2 Then
            Stats.Text = vraw(0) & " @ " & hraw(0) & " " & Time & " 2nd quarter"
        ElseIf qtr = 3 Then
            Stats.Text = vraw(0) & " @ " & hraw(0) & " " & Time & " 3rd quarter"
        ElseIf qtr = 4 Then
            Stats.Text = vraw(0) & " @ " & hraw(0) & " " & Time & " 4th quarter"
        Else
            Stats.Text = vraw(0) & " @ " & hraw(0) & " " & Time & " Overtime"
        End If
        ' The venue line takes the stadium and city from text boxes on the TeamSelect form. It
        ' then adds FinalAttendance, PercAttendance in parentheses, and the kickoff temperature
        ' and weather.
        Stats.AppendText(Environment.NewLine & TeamSelect.Stadiumname1.Text & " - " & TeamSelect.cityname1.Text & " - " & FinalAttendance & " (" & PercAttendance & "%) " & kicktemp & "° " & kickweather & " at kick")
        Stats.AppendText(Environment.NewLine & "---------------------------------------------------------------------------")
        ' Column headings for the line score. The scores below line up under them because the
        ' first period is padded left to 6 and each later period to 8.
        Stats.AppendText(Environment.NewLine & "         1       2       3       4      OT      TOTAL")

        ' Each branch prints only the periods reached so far and fills the rest with --. For
        ' example, with qtr = 2, v1QS = 7 and v2QS = 3, the visitor row is vraw(27) padded to 4, '
        ' 7', '       3', three -- columns, then vTQS padded to 2. A three-digit total widens the
        ' row by one character.
        If qtr = 1 Then  'FUCKING QUTER
            Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & v1QS.ToString().PadLeft(6, abbspacer) & "      --      --      --      --       " & vTQS.ToString().PadLeft(2, abbspacer))
            Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & h1QS.ToString().PadLeft(6, abbspacer) & "      --      --      --      --       " & hTQS.ToString().PadLeft(2, abbspacer))
        ElseIf qtr = 2 Then
            Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & v1QS.ToString().PadLeft(6, abbspacer) & v2QS.ToString().PadLeft(8, abbspacer) & "      --      --      --       " & vTQS.ToString().PadLeft(2, abbspacer))
            Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & h1QS.ToString().PadLeft(6, abbspacer) & h2QS.ToString().PadLeft(8, abbspacer) & "      --      --      --       " & hTQS.ToString().PadLeft(2, abbspacer))
        ElseIf qtr = 3 Then
            Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & v1QS.ToString().PadLeft(6, abbspacer) & v2QS.ToString().PadLeft(8, abbspacer) & v3QS.ToString().PadLeft(8, abbspacer) & "      --      --       " & vTQS.ToString().PadLeft(2, abbspacer))
            Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & h1QS.ToString().PadLeft(6, abbspacer) & h2QS.ToString().PadLeft(8, abbspacer) & h3QS.ToString().PadLeft(8, abbspacer) & "      --      --       " & hTQS.ToString().PadLeft(2, abbspacer))
        ElseIf qtr = 4 Then
            Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & v1QS.ToString().PadLeft(6, abbspacer) & v2QS.ToString().PadLeft(8, abbspacer) & v3QS.ToString().PadLeft(8, abbspacer) & v4QS.ToString().PadLeft(8, abbspacer) & "      --       " & vTQS.ToString().PadLeft(2, abbspacer))
            Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & h1QS.ToString().PadLeft(6, abbspacer) & h2QS.ToString().PadLeft(8, abbspacer) & h3QS.ToString().PadLeft(8, abbspacer) & h4QS.ToString().PadLeft(8, abbspacer) & "      --       " & hTQS.ToString().PadLeft(2, abbspacer))
        Else
            ' The Overtime branch adds vOQS and hOQS in the OT column, padded to 8 like the
            ' quarters.
            Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & v1QS.ToString().PadLeft(6, abbspacer) & v2QS.ToString().PadLeft(8, abbspacer) & v3QS.ToString().PadLeft(8, abbspacer) & v4QS.ToString().PadLeft(8, abbspacer) & vOQS.ToString().PadLeft(8, abbspacer) & "       " & vTQS.ToString().PadLeft(2, abbspacer))
            Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & h1QS.ToString().PadLeft(6, abbspacer) & h2QS.ToString().PadLeft(8, abbspacer) & h3QS.ToString().PadLeft(8, abbspacer) & h4QS.ToString().PadLeft(8, abbspacer) & hOQS.ToString().PadLeft(8, abbspacer) & "       " & hTQS.ToString().PadLeft(2, abbspacer))
        End If
        Stats.AppendText(Environment.NewLine & " ")
        Stats.AppendText(Environment.NewLine & "TEAM STATS")
        Stats.AppendText(Environment.NewLine & "---------------------------------------------------------------------------")
        Stats.AppendText(Environment.NewLine & "FIRST DOWNS     3RD DOWN CONV   4TH DOWN CONV   TOTAL PLAYS")
        Stats.AppendText(Environment.NewLine & "-----------     -------------   -------------   -----------")
        ' k is the row index for every loop in this handler and is reset to 0 before each one.
        ' HPLAYS accumulates the visitor's TOTAL PLAYS despite its name.
        Dim k As Integer = 0
        Dim HPLAYS As Integer = 0
        ' Visitor plays are built in three steps: column 2 of each vQBData row, then carries from
        ' vRBData column 1, then column 4 of hDefense. Sacks made by the home defense therefore
        ' count as visitor plays; for example 30 + 25 + 2 gives 57. Non-numeric cells such as
        ' blank rows are skipped. An empty grid exits at once because RowCount is 0.
        While k <> vQBData.RowCount
            If IsNumeric(vQBData(2, k).Value) Then
                HPLAYS += vQBData(2, k).Value
            End If
            k += 1
        End While
        k = 0
        While k <> vRBData.RowCount
            If IsNumeric(vRBData(1, k).Value) Then
                HPLAYS += vRBData(1, k).Value
            End If
            k += 1
        End While
        k = 0
        Dim vsacks As Integer = 0
        ' The same hDefense column 4 values are also summed into vsacks, which is printed later as
        ' the visitor's TIMES SACKED.
        While k <> hDefense.RowCount
            If IsNumeric(hDefense(4, k).Value) Then
                HPLAYS += hDefense(4, k).Value
                vsacks += hDefense(4, k).Value
            End If
            k += 1
        End While
        k = 0
        ' VPLAYS2 mirrors HPLAYS for the home side. It adds hQBdata column 2, hRBdata column 1 and
        ' the vDefense column 4 sacks, and those sacks are also kept in hsacks.
        Dim VPLAYS2 As Integer = 0
        While k <> hQBdata.RowCount
            If IsNumeric(hQBdata(2, k).Value) Then
                VPLAYS2 += hQBdata(2, k).Value
            End If
            k += 1
        End While
        k = 0
        While k <> hRBdata.RowCount
            If IsNumeric(hRBdata(1, k).Value) Then
                VPLAYS2 += hRBdata(1, k).Value
            End If
            k += 1
        End While
        k = 0
        Dim hsacks As Integer = 0
        While k <> vDefense.RowCount
            If IsNumeric(vDefense(4, k).Value) Then
                VPLAYS2 += vDefense(4, k).Value
                hsacks += vDefense(4, k).Value
            End If
            k += 1
        End While
        ' Conversions print as made/attempted; for example vthirdc = 4 and vthirda = 11 show as '
        ' 4/11'. Every column repeats the team abbreviation vraw(27), so each figure names its own
        ' team.
        Stats.AppendText(Environment.NewLine & "  " & vraw(27).PadRight(4, abbspacer) & vfirst.ToString().PadLeft(3, abbspacer) & "        " & vraw(27).PadRight(4, abbspacer) & vthirdc.ToString().PadLeft(3, abbspacer) & "/" & vthirda.ToString().PadRight(2, abbspacer) & "       " & vraw(27).PadRight(4, abbspacer) & " " & vfourthc.ToString().PadLeft(2, abbspacer) & "/" & vfourtha.ToString().PadRight(2, abbspacer) & "      " & vraw(27).PadRight(4, abbspacer) & HPLAYS.ToString().PadLeft(3, abbspacer))
        Stats.AppendText(Environment.NewLine & "  " & hraw(27).PadRight(4, abbspacer) & hfirst.ToString().PadLeft(3, abbspacer) & "        " & hraw(27).PadRight(4, abbspacer) & hthirdc.ToString().PadLeft(3, abbspacer) & "/" & hthirda.ToString().PadRight(2, abbspacer) & "       " & hraw(27).PadRight(4, abbspacer) & " " & hfourthc.ToString().PadLeft(2, abbspacer) & "/" & hfourtha.ToString().PadRight(2, abbspacer) & "      " & hraw(27).PadRight(4, abbspacer) & "" & VPLAYS2.ToString().PadLeft(3, abbspacer))
        Stats.AppendText(Environment.NewLine & " ")
        Stats.AppendText(Environment.NewLine & "TOTAL YARDS     TURNOVERS LOST    PENALTIES     POSSESSION")
        Stats.AppendText(Environment.NewLine & "-----------     --------------  --------------  ----------")
        ' TOTAL_YARDS starts from Val applied to the seventeen visitor sack-yardage fields joined
        ' with +. The passing and rushing loops below then add their yards on top.
        Dim TOTAL_YARDS As Integer = Val(vQB1sacky + vQB2sacky + vQB3sacky + vQB4sacky + vRB1sacky + vRB2sacky + vRB3sacky + vRB4sacky + vRB5sacky + vWR1sacky + vWR2sacky + vWR3sacky + vWR4sacky + vWR5sacky + vWR6sacky + vWR7sacky + vWR8sacky)
        Dim QB1COMP As Integer = 0
        Dim QB1ATT As Integer = 0
        Dim QB1YDS As Integer = 0
        Dim QB1TD As Integer = 0
        Dim QB1INT As Integer = 0
        Dim QB1PASSLOST As Integer = 0
        k = 0
        ' A row counts only when its yards cell, column 3, is numeric. The completions, attempts,
        ' TD and interception cells of that row are then added with no check of their own, so a
        ' non-numeric value in one of them would fail the implicit conversion to Integer.
        While k <> vQBData.RowCount
            If IsNumeric(vQBData(3, k).Value) Then
                TOTAL_YARDS += vQBData(3, k).Value
                QB1COMP += vQBData(1, k).Value
                QB1ATT += vQBData(2, k).Value
                ' QB1YDS is copied from the running TOTAL_YARDS rather than summed by itself. The
                ' passing yards printed later therefore include the sack-yardage start value.
                ' QB1PASSLOST simply mirrors the interception count QB1INT.
                QB1YDS = TOTAL_YARDS
                QB1TD += vQBData(4, k).Value
                QB1INT += vQBData(5, k).Value
                QB1PASSLOST = QB1INT
            End If
            k += 1
        End While

        Dim RB1ATT As Integer = 0
        Dim RB1YDS As Integer = 0
        Dim RB1TD As Integer = 0
        Dim RB1FLST As Integer = 0
        k = 0
        ' Rushing totals only count rows whose column 2 is numeric. They add carries, yards, TDs
        ' and fumbles lost from columns 1 to 4, and the yards go into both TOTAL_YARDS and RB1YDS.
        While k <> vRBData.RowCount
            If IsNumeric(vRBData(2, k).Value) Then
                RB1ATT += vRBData(1, k).Value
                TOTAL_YARDS += vRBData(2, k).Value
                RB1YDS += vRBData(2, k).Value
                RB1TD += vRBData(3, k).Value
                RB1FLST += vRBData(4, k).Value
            End If
            k += 1
        End While
        k = 0
        ' Home copy of the visitor yardage logic: it starts from the seventeen home sack-yardage
        ' fields, then adds hQBdata and hRBdata rows under the same numeric checks.
        Dim TOTAL_YARDS_host As Integer = Val(hQB1sacky + hQB2sacky + hQB3sacky + hQB4sacky + hRB1sacky + hRB2sacky + hRB3sacky + hRB4sacky + hRB5sacky + hWR1sacky + hWR2sacky + hWR3sacky + hWR4sacky + hWR5sacky + hWR6sacky + hWR7sacky + hWR8sacky)
        Dim QB1COMP_HOST As Integer = 0
        Dim QB1ATT_HOST As Integer = 0
        Dim QB1YDS_HOST As Integer = 0
        Dim QB1TD_HOST As Integer = 0
        Dim QB1INT_HOST As Integer = 0
        Dim QB1PASSLOST_HOST As Integer = 0
        k = 0
        While k <> hQBdata.RowCount
            If IsNumeric(hQBdata(3, k).Value) Then  'Yards on passing
                TOTAL_YARDS_host += hQBdata(3, k).Value
                QB1COMP_HOST += hQBdata(1, k).Value
                QB1ATT_HOST += hQBdata(2, k).Value
                ' As on the visitor side, home passing yards follow the running total, which
                ' already holds the home sack-yardage start value.
                QB1YDS_HOST = TOTAL_YARDS_host
                QB1TD_HOST += hQBdata(4, k).Value
                QB1INT_HOST += hQBdata(5, k).Value
                QB1PASSLOST_HOST = QB1INT_HOST
            End If
            k += 1
        End While

        Dim RB1ATT_HOST As Integer = 0
        Dim RB1YDS_HOST As Integer = 0
        Dim RB1TD_HOST As Integer = 0
        Dim RB1FLST_HOST As Integer = 0
        k = 0
        ' Home rushing gates on hRBdata column 2 exactly as the visitor loop gates on vRBData.
        While k <> hRBdata.RowCount
            If IsNumeric(hRBdata(2, k).Value) Then
                RB1ATT_HOST += hRBdata(1, k).Value
                TOTAL_YARDS_host += hRBdata(2, k).Value
                RB1YDS_HOST += hRBdata(2, k).Value
                RB1TD_HOST += hRBdata(3, k).Value
                RB1FLST_HOST += hRBdata(4, k).Value
            End If
            k += 1
        End While
        k = 0
        ' vturn and hturn are treated as total turnovers. Subtracting interceptions leaves the
        ' part printed with the f suffix, so vturn = 3 with 1 interception prints '3 (1i2f)'. If
        ' interceptions exceed vturn, that part goes negative.
        Dim TURNOVER_LOST_VIS As Integer = vturn - QB1PASSLOST
        Dim FUM_LOST_VIS As Integer = vturn
        Dim FUM_LOST_HOME As Integer = hturn
        Dim TURNOVER_LOST_HOME As Integer = hturn - QB1PASSLOST_HOST
        ' Both calls come before the next two appends read vwholepart, vvfractionalpart,
        ' hwholepart and hhfractionalpart for the POSSESSION column. They must stay ahead of those
        ' lines.
        SplitDecimalh()
        SplitDecimalv()
        ' Penalties print as count/yards with a y suffix, padded right to 7; vpens = 5 and vpenyds
        ' = 45 give '  5/45y    '. The abbreviation before possession uses PadLeft, so a short
        ' abbreviation is right-aligned there, unlike in the other columns.
        Stats.AppendText(Environment.NewLine & "  " & vraw(27).PadRight(4, abbspacer) & TOTAL_YARDS.ToString().PadLeft(4, abbspacer) & "      " & vraw(27).PadRight(4, abbspacer) & FUM_LOST_VIS.ToString().PadLeft(2, abbspacer) & " (" & QB1PASSLOST.ToString & "i" & TURNOVER_LOST_VIS.ToString & "f)    " & vraw(27).PadRight(4, abbspacer) & vpens.ToString().PadLeft(3, abbspacer) & "/" & (vpenyds.ToString & "y").PadRight(7, abbspacer) & vraw(27).PadLeft(4, abbspacer) & " " & vwholepart.ToString & vvfractionalpart)
        Stats.AppendText(Environment.NewLine & "  " & hraw(27).PadRight(4, abbspacer) & TOTAL_YARDS_host.ToString().PadLeft(4, abbspacer) & "      " & hraw(27).PadRight(4, abbspacer) & FUM_LOST_HOME.ToString().PadLeft(2, abbspacer) & " (" & QB1PASSLOST_HOST.ToString & "i" & TURNOVER_LOST_HOME.ToString & "f)    " & hraw(27).PadRight(4, abbspacer) & hpens.ToString().PadLeft(3, abbspacer) & "/" & (hpenyds.ToString & "y").PadRight(7, abbspacer) & hraw(27).PadLeft(4, abbspacer) & " " & hwholepart.ToString & hhfractionalpart)
        Stats.AppendText(Environment.NewLine & " ")

        Stats.AppendText(Environment.NewLine & "           PASSING                         RUSHING")
        Stats.AppendText(Environment.NewLine & "-----------------------------   -------------------------------")
        ' These recompute the same sack-yardage sums that seeded the total-yards figures. The
        ' closing parenthesis is attached here so the text reads 'for (n)' in the sack lines
        ' below.
        Dim TOTAL_PASSIN_HOME As Integer = Val(hQB1sacky + hQB2sacky + hQB3sacky + hQB4sacky + hRB1sacky + hRB2sacky + hRB3sacky + hRB4sacky + hRB5sacky + hWR1sacky + hWR2sacky + hWR3sacky + hWR4sacky + hWR5sacky + hWR6sacky + hWR7sacky + hWR8sacky)
        Dim TOTAL_PASSIN_VIS As Integer = Val(vQB1sacky + vQB2sacky + vQB3sacky + vQB4sacky + vRB1sacky + vRB2sacky + vRB3sacky + vRB4sacky + vRB5sacky + vWR1sacky + vWR2sacky + vWR3sacky + vWR4sacky + vWR5sacky + vWR6sacky + vWR7sacky + vWR8sacky)
        Dim vsacksOPBOX = TOTAL_PASSIN_VIS.ToString & ")"
        Dim hsacksOPBOX = TOTAL_PASSIN_HOME.ToString & ")"
        ' Prints the totals gathered above. Attempts are padded right to 3 and yards left to 3
        ' with nothing between them, so 30 attempts and 245 yards read '30 245'.
        Stats.AppendText(Environment.NewLine & vraw(27).PadRight(4, abbspacer) & QB1COMP.ToString().PadLeft(3, abbspacer) & "/" & QB1ATT.ToString().PadRight(3, abbspacer) & QB1YDS.ToString().PadLeft(3, abbspacer) & " YDS " & QB1TD.ToString() & " TD " & QB1INT.ToString() & " IN    " & vraw(27).PadRight(4, abbspacer) & RB1ATT.ToString().PadLeft(3, abbspacer) & " CAR" & RB1YDS.ToString().PadLeft(4, abbspacer) & " YDS " & RB1TD.ToString() & " TD " & RB1FLST.ToString() & " FLST")
        Stats.AppendText(Environment.NewLine & hraw(27).PadRight(4, abbspacer) & QB1COMP_HOST.ToString().PadLeft(3, abbspacer) & "/" & QB1ATT_HOST.ToString().PadRight(3, abbspacer) & QB1YDS_HOST.ToString().PadLeft(3, abbspacer) & " YDS " & QB1TD_HOST.ToString() & " TD " & QB1INT_HOST.ToString() & " IN    " & hraw(27).PadRight(4, abbspacer) & RB1ATT_HOST.ToString().PadLeft(3, abbspacer) & " CAR" & RB1YDS_HOST.ToString().PadLeft(4, abbspacer) & " YDS " & RB1TD_HOST.ToString() & " TD " & RB1FLST_HOST.ToString() & " FLST")
        Stats.AppendText(Environment.NewLine & " ")

        Stats.AppendText(Environment.NewLine & "SCORING SUMMARY")
        ' summarywrite holds the Summary text captured at the top of this handler.
        Stats.AppendText(Environment.NewLine & summarywrite)
        Stats.AppendText(Environment.NewLine & " ")

        Stats.AppendText(Environment.NewLine & "INDIVIDUAL STATS")
        Stats.AppendText(Environment.NewLine & "---------------------------------------------------------------------------")
        ' Each individual section pairs a visitor heading built from vraw(465) with a home heading
        ' from hraw(465). Pad widths vary per section so that the title and the | divider land in
        ' the same columns.
        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(24, abbspacer) & "PASSING      | " & hraw(465).PadRight(24, abbspacer) & "PASSING")
        Stats.AppendText(Environment.NewLine & "                     CM/AT YDS TD-IN |                      CM/AT YDS TD-IN")
        ' noacbox stands in for an empty visitor half, so a home-only row still starts in the home
        ' column after the divider.
        Dim noacbox As String = "                                     |"
        Dim trailingSpace As String = " "
        k = 0
        ' Walks rows 0 to 18 of both QB grids together, so each grid needs at least 19 rows. When
        ' both names in a row are empty, k is set to 18 and the increment ends the loop. No later
        ' row is printed, even one holding data. Otherwise the row prints home only, visitor only,
        ' or both.
        While k <= 18
            If vQBData(0, k).Value = "" And hQBdata(0, k).Value = "" Then
                k = 18    'FUCK STOP WASTING TIME
            ElseIf vQBData(0, k).Value = "" And Not hQBdata(0, k).Value = "" Then
                ' Names are padded and then cut to exactly 20 characters. A 25-character name
                ' loses its last 5 characters and a 5-character name gains 15 spaces, which keeps
                ' the columns fixed.
                Stats.AppendText(Environment.NewLine & noacbox & " " & hQBdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hQBdata(1, k).Value.ToString.PadLeft(2, abbspacer) & "/" & hQBdata(2, k).Value.ToString.PadRight(3, abbspacer) & hQBdata(3, k).Value.ToString.PadLeft(3, abbspacer) & "  " & hQBdata(4, k).Value.ToString & "-" & hQBdata(5, k).Value.ToString)
            ElseIf Not vQBData(0, k).Value = "" And hQBdata(0, k).Value = "" Then
                ' A visitor-only row ends with the divider so the column boundary stays visible
                ' down the table.
                Stats.AppendText(Environment.NewLine & vQBData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vQBData(1, k).Value.ToString.PadLeft(2, abbspacer) & "/" & vQBData(2, k).Value.ToString.PadRight(3, abbspacer) & vQBData(3, k).Value.ToString.PadLeft(3, abbspacer) & "  " & vQBData(4, k).Value.ToString & "-" & vQBData(5, k).Value.ToString & "  | ")
            Else
                Stats.AppendText(Environment.NewLine & vQBData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vQBData(1, k).Value.ToString.PadLeft(2, abbspacer) & "/" & vQBData(2, k).Value.ToString.PadRight(3, abbspacer) & vQBData(3, k).Value.ToString.PadLeft(3, abbspacer) & "  " & vQBData(4, k).Value.ToString & "-" & vQBData(5, k).Value.ToString & "  | " & hQBdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hQBdata(1, k).Value.ToString.PadLeft(2, abbspacer) & "/" & hQBdata(2, k).Value.ToString.PadRight(3, abbspacer) & hQBdata(3, k).Value.ToString.PadLeft(3, abbspacer) & "  " & hQBdata(4, k).Value.ToString & "-" & hQBdata(5, k).Value.ToString)
            End If
            k += 1
        End While
        k = 0
        ' A spacer line with only the divider separates the player rows from the sack line below.
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)
        ' vsacks comes from hDefense column 4 and vsacksOPBOX from the visitor sack-yardage
        ' fields. The visitor's times sacked and yards lost therefore sit on the visitor side, and
        ' the home pair mirrors them.
        Stats.AppendText(Environment.NewLine & "        TIMES SACKED: " & vsacks.ToString().PadRight(3, abbspacer) & "for (" & vsacksOPBOX.PadRight(7, abbspacer) & "|        TIMES SACKED: " & hsacks.ToString().PadRight(3, abbspacer) & "for (" & hsacksOPBOX)
        Stats.AppendText(Environment.NewLine & "                                     |")

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(24, abbspacer) & "RUSHING      | " & hraw(465).PadRight(24, abbspacer) & "RUSHING")
        Stats.AppendText(Environment.NewLine & "                    CAR YDS TD-FLST  |                     CAR YDS TD-FLST")
        k = 0
        ' Same three-way pairing and early stop as the passing table, over rows 0 to 16 of the two
        ' RB grids.
        While k <= 16
            If vRBData(0, k).Value = "" And hRBdata(0, k).Value = "" Then
                k = 16    'FUCK STOP WASTING TIME
            ElseIf vRBData(0, k).Value = "" And Not hRBdata(0, k).Value = "" Then
                ' Carries are padded to 2 and yards to 4, matching the CAR YDS heading; TDs and
                ' fumbles lost follow as TD-FLST.
                Stats.AppendText(Environment.NewLine & noacbox & " " & hRBdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hRBdata(1, k).Value.ToString.PadLeft(2, abbspacer) & hRBdata(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & hRBdata(3, k).Value.ToString & "-" & hRBdata(4, k).Value.ToString)
            ElseIf Not vRBData(0, k).Value = "" And hRBdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vRBData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vRBData(1, k).Value.ToString.PadLeft(2, abbspacer) & vRBData(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & vRBData(3, k).Value.ToString & "-" & vRBData(4, k).Value.ToString & "     | ")
            Else
                Stats.AppendText(Environment.NewLine & vRBData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vRBData(1, k).Value.ToString.PadLeft(2, abbspacer) & vRBData(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & vRBData(3, k).Value.ToString & "-" & vRBData(4, k).Value.ToString & "     | " & hRBdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hRBdata(1, k).Value.ToString.PadLeft(2, abbspacer) & hRBdata(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & hRBdata(3, k).Value.ToString & "-" & hRBdata(4, k).Value.ToString)
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(23, abbspacer) & "RECEIVING     | " & hraw(465).PadRight(23, abbspacer) & "RECEIVING")
        Stats.AppendText(Environment.NewLine & "                    REC YDS TD-FLST  |                     REC YDS TD-FLST")
        ' Receiving puts the stop test in the loop guard instead of setting k. It runs while k is
        ' at most 12 and at least one name in row k is filled. VB's Or evaluates both sides, so
        ' when k reaches 13, row 13 of both grids is still read for the check.
        While Not (k > 12 Or (vWRdata(0, k).Value = "" And hWRData(0, k).Value = ""))
            If vWRdata(0, k).Value = "" And Not hWRData(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hWRData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hWRData(1, k).Value.ToString.PadLeft(2, abbspacer) & hWRData(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & hWRData(3, k).Value.ToString & "-" & hWRData(4, k).Value.ToString)
            ElseIf Not vWRdata(0, k).Value = "" And hWRData(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vWRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vWRdata(1, k).Value.ToString.PadLeft(2, abbspacer) & vWRdata(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & vWRdata(3, k).Value.ToString & "-" & vWRdata(4, k).Value.ToString & "     | ")
            Else
                Stats.AppendText(Environment.NewLine & vWRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vWRdata(1, k).Value.ToString.PadLeft(2, abbspacer) & vWRdata(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & vWRdata(3, k).Value.ToString & "-" & vWRdata(4, k).Value.ToString & "     | " & hWRData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hWRData(1, k).Value.ToString.PadLeft(2, abbspacer) & hWRData(2, k).Value.ToString.PadLeft(4, abbspacer) & "  " & hWRData(3, k).Value.ToString & "-" & hWRData(4, k).Value.ToString)
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(21, abbspacer) & "KICK RETURNS    | " & hraw(465).PadRight(21, abbspacer) & "KICK RETURNS")
        Stats.AppendText(Environment.NewLine & "                    RET YDS TD-FLST  |                     RET YDS TD-FLST")
        ' Kick returns always visit exactly rows 0 and 1, with no early stop. A row where both
        ' names are empty lands in the empty branch and prints nothing. The return count is
        ' printed unpadded, so only the yards column, padded to 5, is aligned.
        While k <= 1
            If vKRData(0, k).Value = "" And Not hKRdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hKRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hKRdata(1, k).Value.ToString & hKRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & hKRdata(3, k).Value.ToString & "-" & hKRdata(4, k).Value.ToString)
            ElseIf Not vKRData(0, k).Value = "" And hKRdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vKRData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vKRData(1, k).Value.ToString & vKRData(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & vKRData(3, k).Value.ToString & "-" & vKRData(4, k).Value.ToString & "     | ")
            ElseIf vKRData(0, k).Value = "" And hKRdata(0, k).Value = "" Then
            Else
                Stats.AppendText(Environment.NewLine & vKRData(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vKRData(1, k).Value.ToString & vKRData(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & vKRData(3, k).Value.ToString & "-" & vKRData(4, k).Value.ToString & "     | " & hKRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hKRdata(1, k).Value.ToString & hKRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & hKRdata(3, k).Value.ToString & "-" & hKRdata(4, k).Value.ToString)
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(21, abbspacer) & "PUNT RETURNS    | " & hraw(465).PadRight(21, abbspacer) & "PUNT RETURNS")
        Stats.AppendText(Environment.NewLine & "                    RET YDS TD-FLST  |                     RET YDS TD-FLST")
        ' Same fixed two-row walk as kick returns, applied to the punt return grids.
        While k <= 1
            If vPRdata(0, k).Value = "" And Not hPRdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hPRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hPRdata(1, k).Value.ToString & hPRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & hPRdata(3, k).Value.ToString & "-" & hPRdata(4, k).Value.ToString)
            ElseIf Not vPRdata(0, k).Value = "" And hPRdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vPRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vPRdata(1, k).Value.ToString & vPRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & vPRdata(3, k).Value.ToString & "-" & vPRdata(4, k).Value.ToString & "     | ")
            ElseIf vPRdata(0, k).Value = "" And hPRdata(0, k).Value = "" Then
            Else
                Stats.AppendText(Environment.NewLine & vPRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vPRdata(1, k).Value.ToString & vPRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & vPRdata(3, k).Value.ToString & "-" & vPRdata(4, k).Value.ToString & "     | " & hPRdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hPRdata(1, k).Value.ToString & hPRdata(2, k).Value.ToString.PadLeft(5, abbspacer) & "  " & hPRdata(3, k).Value.ToString & "-" & hPRdata(4, k).Value.ToString)
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(24, abbspacer) & "PUNTING      | " & hraw(465).PadRight(24, abbspacer) & "PUNTING")
        Stats.AppendText(Environment.NewLine & "                      # AVERAGE LONG |                       # AVERAGE LONG")
        ' Punting prints columns 1, 3 and 4 of each grid under the # AVERAGE LONG heading, padded
        ' to 2, 7 and 3. Column 2 is not shown.
        While k <= 4
            If vPuntdata(0, k).Value = "" And hpuntdata(0, k).Value = "" Then
                k = 4    'FUCK STOP WASTING TIME
            ElseIf vPuntdata(0, k).Value = "" And Not hpuntdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hpuntdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hpuntdata(1, k).Value.ToString.PadLeft(2, abbspacer) & hpuntdata(3, k).Value.ToString.PadLeft(7, abbspacer) & "  " & hpuntdata(4, k).Value.ToString.PadLeft(3, abbspacer))
            ElseIf Not vPuntdata(0, k).Value = "" And hpuntdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vPuntdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vPuntdata(1, k).Value.ToString.PadLeft(2, abbspacer) & vPuntdata(3, k).Value.ToString.PadLeft(7, abbspacer) & "  " & vPuntdata(4, k).Value.ToString.PadLeft(3, abbspacer) & "  | ")
            Else
                Stats.AppendText(Environment.NewLine & vPuntdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & vPuntdata(1, k).Value.ToString.PadLeft(2, abbspacer) & vPuntdata(3, k).Value.ToString.PadLeft(7, abbspacer) & "  " & vPuntdata(4, k).Value.ToString.PadLeft(3, abbspacer) & "  | " & hpuntdata(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & hpuntdata(1, k).Value.ToString.PadLeft(2, abbspacer) & hpuntdata(3, k).Value.ToString.PadLeft(7, abbspacer) & "  " & hpuntdata(4, k).Value.ToString.PadLeft(3, abbspacer))
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(23, abbspacer) & "KICKOFFS      | " & hraw(465).PadRight(23, abbspacer) & "KICKOFFS")
        Stats.AppendText(Environment.NewLine & "                        TB/KO        |                         TB/KO ")
        ' Kickoffs use a 23-character name cell followed by the TB/KO value padded to 6. It covers
        ' rows 0 to 4 with the usual early stop when both names are blank.
        While k <= 4
            If vSpecialist(0, k).Value = "" And hSpecialist(0, k).Value = "" Then
                k = 4    'FUCK STOP WASTING TIME
            ElseIf vSpecialist(0, k).Value = "" And Not hSpecialist(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hSpecialist(0, k).Value.PadRight(23, abbspacer).Substring(0, 23) & hSpecialist(1, k).Value.ToString.PadLeft(6, abbspacer))
            ElseIf Not vSpecialist(0, k).Value = "" And hSpecialist(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vSpecialist(0, k).Value.PadRight(23, abbspacer).Substring(0, 23) & vSpecialist(1, k).Value.ToString.PadLeft(6, abbspacer) & "        | ")
            Else
                Stats.AppendText(Environment.NewLine & vSpecialist(0, k).Value.PadRight(23, abbspacer).Substring(0, 23) & vSpecialist(1, k).Value.ToString.PadLeft(6, abbspacer) & "        | " & hSpecialist(0, k).Value.PadRight(23, abbspacer).Substring(0, 23) & hSpecialist(1, k).Value.ToString.PadLeft(6, abbspacer))
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(22, abbspacer) & "FIELD GOALS    | " & hraw(465).PadRight(22, abbspacer) & "FIELD GOALS")
        Stats.AppendText(Environment.NewLine & "                   <30 30-49 50+  LG |                    <30 30-49 50+  LG")
        ' Field goals cut names to 18 characters to leave room for the three distance buckets and
        ' the long kick, padded to 4, 5, 5 and 4.
        While k <= 4
            If vKdata(0, k).Value = "" And hKdata(0, k).Value = "" Then
                k = 4    'FUCK STOP WASTING TIME
            ElseIf vKdata(0, k).Value = "" And Not hKdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hKdata(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & hKdata(1, k).Value.ToString.PadLeft(4, abbspacer) & hKdata(2, k).Value.ToString.PadLeft(5, abbspacer) & hKdata(3, k).Value.ToString.PadLeft(5, abbspacer) & hKdata(4, k).Value.ToString.PadLeft(4, abbspacer))
            ElseIf Not vKdata(0, k).Value = "" And hKdata(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vKdata(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & vKdata(1, k).Value.ToString.PadLeft(4, abbspacer) & vKdata(2, k).Value.ToString.PadLeft(5, abbspacer) & vKdata(3, k).Value.ToString.PadLeft(5, abbspacer) & vKdata(4, k).Value.ToString.PadLeft(4, abbspacer) & " | ")
            Else
                Stats.AppendText(Environment.NewLine & vKdata(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & vKdata(1, k).Value.ToString.PadLeft(4, abbspacer) & vKdata(2, k).Value.ToString.PadLeft(5, abbspacer) & vKdata(3, k).Value.ToString.PadLeft(5, abbspacer) & vKdata(4, k).Value.ToString.PadLeft(4, abbspacer) & " | " & hKdata(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & hKdata(1, k).Value.ToString.PadLeft(4, abbspacer) & hKdata(2, k).Value.ToString.PadLeft(5, abbspacer) & hKdata(3, k).Value.ToString.PadLeft(5, abbspacer) & hKdata(4, k).Value.ToString.PadLeft(4, abbspacer))
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(24, abbspacer) & "DEFENSIVE    | " & hraw(465).PadRight(24, abbspacer) & "DEFENSIVE")
        Stats.AppendText(Environment.NewLine & "                   TKL IN TFL SK TD  |                    TKL IN TFL SK TD")
        ' Defense covers rows 0 to 17. Its column 4 is the same value that was summed earlier into
        ' the opposing team's plays and times sacked.
        While k <= 17
            If vDefense(0, k).Value = "" And hDefense(0, k).Value = "" Then
                k = 17    'fuck stop wasting time
            ElseIf vDefense(0, k).Value = "" And Not hDefense(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & hDefense(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & " " & hDefense(1, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(2, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(3, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(4, k).Value.ToString.PadLeft(4, abbspacer) & hDefense(5, k).Value.ToString.PadLeft(3, abbspacer))
            ElseIf Not vDefense(0, k).Value = "" And hDefense(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & vDefense(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & " " & vDefense(1, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(2, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(3, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(4, k).Value.ToString.PadLeft(4, abbspacer) & vDefense(5, k).Value.ToString.PadLeft(3, abbspacer) & "  | ")
            Else
                Stats.AppendText(Environment.NewLine & vDefense(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & " " & vDefense(1, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(2, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(3, k).Value.ToString.PadLeft(3, abbspacer) & vDefense(4, k).Value.ToString.PadLeft(4, abbspacer) & vDefense(5, k).Value.ToString.PadLeft(3, abbspacer) & "  | " & hDefense(0, k).Value.PadRight(18, abbspacer).Substring(0, 18) & " " & hDefense(1, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(2, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(3, k).Value.ToString.PadLeft(3, abbspacer) & hDefense(4, k).Value.ToString.PadLeft(4, abbspacer) & hDefense(5, k).Value.ToString.PadLeft(3, abbspacer))
            End If
            k += 1
        End While
        k = 0
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)

        Stats.AppendText(Environment.NewLine & vraw(465).PadRight(21, abbspacer) & "OFF. LINEMEN    | " & hraw(465).PadRight(21, abbspacer) & "OFF. LINEMEN")
        Stats.AppendText(Environment.NewLine & "                    RB+ PB+ RB- PB-  |                     RB+ PB+ RB- PB-")
        'ADDS OFFENSIVE LINE IF YOU HAVE IT
        OLbox.Rows.Clear()
        If vOL1RBg + vOL1PBg + vOL1RBb + vOL1PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(469), vOL1RBg, vOL1PBg, vOL1RBb, vOL1PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL2RBg + vOL2PBg + vOL2RBb + vOL2PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(474), vOL2RBg, vOL2PBg, vOL2RBb, vOL2PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL3RBg + vOL3PBg + vOL3RBb + vOL3PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(479), vOL3RBg, vOL3PBg, vOL3RBb, vOL3PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL4RBg + vOL4PBg + vOL4RBb + vOL4PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(484), vOL4RBg, vOL4PBg, vOL4RBb, vOL4PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL5RBg + vOL5PBg + vOL5RBb + vOL5PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(489), vOL5RBg, vOL5PBg, vOL5RBb, vOL5PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL6RBg + vOL6PBg + vOL6RBb + vOL6PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(494), vOL6RBg, vOL6PBg, vOL6RBb, vOL6PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL7RBg + vOL7PBg + vOL7RBb + vOL7PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(499), vOL7RBg, vOL7PBg, vOL7RBb, vOL7PBb}
            OLbox.Rows.Add(rowa3)
        End If
        If vOL8RBg + vOL8PBg + vOL8RBb + vOL8PBb <> 0 Then
            Dim rowa3 As String() = New String() {vraw(504), vOL8RBg, vOL8PBg, vOL8RBb, vOL8PBb}
            OLbox.Rows.Add(rowa3)
        End If
        'fill missing rows
        While OLbox.Rows.Count <= 7
            If OLbox.Rows.Count < 8 Then
                Dim rowa3 As String() = New String() {"", "", "", "", ""}
                OLbox.Rows.Add(rowa3)
            End If
        End While
        'ADDS OFFENSIVE LINE IF YOU HAVE IT

        OLhbox.Rows.Clear()
        If hOL1RBg + hOL1PBg + hOL1RBb + hOL1PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(469), hOL1RBg, hOL1PBg, hOL1RBb, hOL1PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL2RBg + hOL2PBg + hOL2RBb + hOL2PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(474), hOL2RBg, hOL2PBg, hOL2RBb, hOL2PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL3RBg + hOL3PBg + hOL3RBb + hOL3PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(479), hOL3RBg, hOL3PBg, hOL3RBb, hOL3PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL4RBg + hOL4PBg + hOL4RBb + hOL4PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(484), hOL4RBg, hOL4PBg, hOL4RBb, hOL4PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL5RBg + hOL5PBg + hOL5RBb + hOL5PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(489), hOL5RBg, hOL5PBg, hOL5RBb, hOL5PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL6RBg + hOL6PBg + hOL6RBb + hOL6PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(494), hOL6RBg, hOL6PBg, hOL6RBb, hOL6PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL7RBg + hOL7PBg + hOL7RBb + hOL7PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(499), hOL7RBg, hOL7PBg, hOL7RBb, hOL7PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        If hOL8RBg + hOL8PBg + hOL8RBb + hOL8PBb <> 0 Then
            Dim rowa3 As String() = New String() {hraw(504), hOL8RBg, hOL8PBg, hOL8RBb, hOL8PBb}
            OLhbox.Rows.Add(rowa3)
        End If
        'fill missing rows
        While OLhbox.Rows.Count <= 7
            If OLhbox.Rows.Count < 8 Then
                Dim rowa3 As String() = New String() {"", "", "", "", ""}
                OLhbox.Rows.Add(rowa3)
            End If
        End While
        k = 0
        ' Prints the two rebuilt grids side by side, up to row 7 or until the first row where both
        ' names are blank. Rows were added only for linemen with stats, so blanks always trail the
        ' filled rows. The first counter is printed unpadded and the other three are padded to 4.
        While Not (k > 7 Or (OLbox(0, k).Value = "" And OLhbox(0, k).Value = ""))
            If OLbox(0, k).Value = "" And Not OLhbox(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & noacbox & " " & OLhbox(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & OLhbox(1, k).Value.ToString & OLhbox(2, k).Value.ToString.PadLeft(4, abbspacer) & OLhbox(3, k).Value.ToString.PadLeft(4, abbspacer) & OLhbox(4, k).Value.ToString.PadLeft(4, abbspacer))
            ElseIf Not OLbox(0, k).Value = "" And OLhbox(0, k).Value = "" Then
                Stats.AppendText(Environment.NewLine & OLbox(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & OLbox(1, k).Value.ToString & OLbox(2, k).Value.ToString.PadLeft(4, abbspacer) & OLbox(3, k).Value.ToString.PadLeft(4, abbspacer) & OLbox(4, k).Value.ToString.PadLeft(4, abbspacer) & "   | ")
            Else
                If OLbox(0, k).Value = "" And OLhbox(0, k).Value = "" Then
                Else
                    Stats.AppendText(Environment.NewLine & OLbox(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & OLbox(1, k).Value.ToString & OLbox(2, k).Value.ToString.PadLeft(4, abbspacer) & OLbox(3, k).Value.ToString.PadLeft(4, abbspacer) & OLbox(4, k).Value.ToString.PadLeft(4, abbspacer) & "   | " & OLhbox(0, k).Value.PadRight(20, abbspacer).Substring(0, 20) & " " & OLhbox(1, k).Value.ToString & OLhbox(2, k).Value.ToString.PadLeft(4, abbspacer) & OLhbox(3, k).Value.ToString.PadLeft(4, abbspacer) & OLhbox(4, k).Value.ToString.PadLeft(4, abbspacer))
                End If
            End If
            k += 1
        End While
        ' Closing spacer line for the last table.
        Stats.AppendText(Environment.NewLine & noacbox & trailingSpace)
        'start game from live report
        If (Timer3.Enabled = True And BACK.Visible = False And SPECIAL.Visible = False And NEXTPLAY.Visible = False And
               Squibkick.Visible = False And gofor2.Visible = False And Heads.Visible = False And
               defendleft.Visible = False And Defenseselect.Visible = False And KBtimeout.Visible = False And
               vr1.Visible = False And passit.Visible = False And PUNT.Visible = False And Receive.Visible = False And
               kickPAT.Visible = False And Runfor2pt.Visible = False And runit2.Visible = False And passit2.Visible = False And
               kbprompt.Visible = False And puntFakeRun.Visible = False And kickTheFG.Visible = False And
               puntaway.Visible = False And Heads.Visible = False) Then
            ' Reached only when Timer3 is enabled and every play-choice control in the condition
            ' is hidden. Stopping the timer and showing startgame as RESUME GAME lets the user
            ' continue after reading the report. If any of those controls is visible, the timer is
            ' left running.
            Timer3.Stop()
            startgame.Text = "RESUME GAME"
            startgame.Visible = True
        End If
        ' The panel is moved to a fixed top of 158 and shown only after all of its text has been
        ' built.
        statpanel.Top = 158
        statpanel.Visible = True
    End Sub


End Class
