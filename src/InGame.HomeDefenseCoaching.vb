' Chooses the defense the home CPU calls before a snap, then either takes a timeout or hands
' control to the next play step. The sub first picks a play style of "D", "C" or "NULL" from the
' quarter, the scoreboard clock text, the score margin, the down and the yardline. It then turns
' that style, plus down, distance, the vraw(407) value and dice draws, into a defenseeffect code
' from 1 to 6. A chain of overrides follows (late-clock prevent, goal line spots, blitz switches
' driven by vraw(409), rolling run and pass counts, long-yardage rules), and each can undo an
' earlier one. Finally promptstatus and the last play-by-play text decide on a timeout; otherwise
' the clock, half, game, two-minute and safety-kick flags pick which timer path starts next.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Resets its flags on entry. defenseeffect starts at 1 (normal), so any path that assigns
    ''' nothing leaves a normal call. cpudtimeout starts at 0, so a timeout happens only when a rule
    ''' below sets it. The style starts as "NULL".
    ''' </summary>
    Sub Hdcoaching()
        hdefensecpucontrolled = 1
        defenseeffect = 1
        cpudtimeout = 0
        hcpuDplaystyle = "NULL"

        Dim k As String
        ' Quarters 1 and 3 force "D" only when yardline is at most 2 on an early down. Quarter 2
        ' adds rules for the last three clock ticks, quarter 4 goes by score margin, and any
        ' quarter number from 5 up keeps "NULL".
        Select Case qtr
            Case 1
                If yardline <= 2 And Down < 3 Then
                    hcpuDplaystyle = "D"
                Else
                    hcpuDplaystyle = "NULL"
                End If
            Case 2
                If yardline <= 2 And Down < 3 Then
                    hcpuDplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    If yardline > 98 Then
                        hcpuDplaystyle = "D"
                    ElseIf yardline > 91 Then
                        hcpuDplaystyle = "C"
                    ElseIf yardline > 57 Then
                        defenseeffect = 6
                    ElseIf yardline > 50 Then
                        defenseeffect = 6
                    Else
                        defenseeffect = 6
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or Down = 3 And hTOL = 0) Then '1st/2nd downs
                    If yardline < 30 Then
                        defenseeffect = 1
                    ElseIf yardline < 92 Then
                        hcpuDplaystyle = "C"
                    Else
                        hcpuDplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And hTOL < 3 And (Down = 1 Or Down = 2 And hTOL < 2) Then
                    If yardline < 25 Then
                        defenseeffect = 1
                    ElseIf yardline < 92 Then
                        hcpuDplaystyle = "C"
                    Else
                        hcpuDplaystyle = "NULL"
                    End If
                Else
                    hcpuDplaystyle = "NULL"
                End If
            Case 3
                If yardline <= 2 And Down < 3 Then
                    hcpuDplaystyle = "D"
                Else
                    hcpuDplaystyle = "NULL"
                End If
            Case 4
                'by the score margin
                Select Case hscore - vscore
                    Case -1000 To -25 'when losing by 25 or more
                        ' From 15:00 down to 10:00, a third or fourth down keeps "NULL". Every
                        ' other down or clock value, including any text outside the listed
                        ' strings, gives "D".
                        If Down > 2 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            hcpuDplaystyle = "NULL"
                        Else
                            hcpuDplaystyle = "D"
                        End If
                    Case -24 To -17 'when losing by 17 to 24
                        ' The clock counts as under 10:00 whenever its text is none of the listed
                        ' 15:00 to 10:00 strings. Inside that, third and fourth downs from 9:45 to
                        ' 6:00 stay "NULL", and everything else gets "D".
                        If Timesb.Text <> "15:00" And Timesb.Text <> "14:45" And Timesb.Text <> "14:30" And Timesb.Text <> "14:15" And Timesb.Text <> "14:00" And Timesb.Text <> "13:45" And Timesb.Text <> "13:30" And Timesb.Text <> "13:15" And Timesb.Text <> "13:00" And Timesb.Text <> "12:45" And Timesb.Text <> "12:30" And Timesb.Text <> "12:15" And Timesb.Text <> "12:00" And Timesb.Text <> "11:45" And Timesb.Text <> "11:30" And Timesb.Text <> "11:15" And Timesb.Text <> "11:00" And Timesb.Text <> "10:45" And Timesb.Text <> "10:30" And Timesb.Text <> "10:15" And Timesb.Text <> "10:00" Then 'under 10:00 in the 4th quarter
                            If Down > 2 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then 'when between 9:45 and 6:00
                                hcpuDplaystyle = "NULL"
                            Else 'when between 5:45 and end of game
                                hcpuDplaystyle = "D"
                            End If
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                    Case -16 To -1 'when trailing narrowly
                        ' Only the 5:45 to 0:15 strings qualify, so 0:00 or any earlier clock
                        ' keeps "NULL". Within the window, third and fourth downs from 5:45 to
                        ' 3:00 stay "NULL". The rest, including every down from 2:45 on, gets "D".
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            If Down > 2 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                                hcpuDplaystyle = "NULL"
                            Else
                                hcpuDplaystyle = "D"
                            End If
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                    Case 0 To 3 'when tied or barely leading
                        hcpuDplaystyle = "NULL"
                    ' Leads of 4 to 7 and of 8 to 10 follow the same rule: "C" from 2:45 through
                    ' 0:15, otherwise "NULL". Leads of 11 to 16 widen the window to start at 5:45,
                    ' and leads of 17 or more to start at 9:45.
                    Case 4 To 7 'when up the difference of two plays
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuDplaystyle = "C"
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                    Case 8 To 10
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuDplaystyle = "C"
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                    Case 11 To 16
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuDplaystyle = "C"
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                    Case 17 To 2000 'when leading by 17+
                        If Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuDplaystyle = "C"
                        Else
                            hcpuDplaystyle = "NULL"
                        End If
                End Select
            Case 5 To 100
                hcpuDplaystyle = "NULL"
        End Select

        mainmenubutton.Text = "MAIN MENU"
        Dim hmomentumswing As Integer
        ' The sign of vraw(407) steers the choices below. The weighted tables read vraw(407)
        ' directly and have cases only for -2 to 2, so any other value matches no case and leaves
        ' defenseeffect as it already was.
        hmomentumswing = vraw(407)
        ' Style "D" gives run defense (3) on downs one and two. On later downs, Distance -1 is
        ' decided by yardline alone. Otherwise Distance under 4 gives run and anything longer
        ' gives pass (4).
        If hcpuDplaystyle = "D" Then
            If Down < 3 Then
                defenseeffect = 3
            ElseIf Distance = -1 Then
                If yardline > 96 Then
                    defenseeffect = 3
                Else
                    defenseeffect = 4
                End If
            ElseIf Distance < 4 Then
                defenseeffect = 3
            Else
                defenseeffect = 4
            End If
        ElseIf hcpuDplaystyle = "C" Then
            ' Style "C" with Distance -1 goes by yardline: above 98 run, 94 to 98 normal, below 94
            ' pass. Otherwise Distance under 3 or yardline above 97 gives run, Distance of exactly
            ' 4 gives normal, and Distance 3 or 5 and up gives pass.
            If Distance = -1 Then
                If yardline > 98 Then
                    defenseeffect = 3
                ElseIf yardline < 94 Then
                    defenseeffect = 4
                Else
                    defenseeffect = 1
                End If
            ElseIf Distance < 3 Or yardline > 97 Then
                defenseeffect = 3
            ElseIf Distance = 4 Then
                defenseeffect = 1
            Else
                defenseeffect = 4
            End If
        Else
            ' With no style, the call is built from down and Distance, mixing fixed rules, the
            ' momentum sign and dice draws.
            Select Case Down
                Case 1
                    ' First down with Distance -1 goes by yardline: above 98 goal line (2), 96 to
                    ' 98 run, 92 to 95 normal. At 91 or less it goes by momentum sign: positive
                    ' gives run, negative gives pass, zero gives normal.
                    If Distance = -1 Then
                        If yardline > 98 Then
                            defenseeffect = 2
                        ElseIf yardline > 95 Then
                            defenseeffect = 3
                        ElseIf yardline > 91 Then
                            defenseeffect = 1
                        Else
                            If hmomentumswing > 0 Then
                                defenseeffect = 3
                            ElseIf hmomentumswing < 0 Then
                                defenseeffect = 4
                            Else
                                defenseeffect = 1
                            End If
                        End If
                    ElseIf Distance < 3 Then
                        defenseeffect = 3
                    ElseIf Distance > 10 Then
                        Dim cracks As Integer
                        cracks = Dice.Next(1, 11)
                        If hmomentumswing > 0 Then
                            If cracks = 1 Then
                                defenseeffect = 3
                            ElseIf cracks = 2 Then
                                defenseeffect = 4
                            Else
                                defenseeffect = 1
                            End If
                        ElseIf hmomentumswing < 0 Then
                            defenseeffect = 4
                        Else
                            defenseeffect = 1
                        End If
                    Else
                        ' First down with 3 to 10 to go uses a weighted table on jot. For example,
                        ' with vraw(407) at -2, jot 1 to 60 gives pass, 61 to 90 normal and 91 up
                        ' run. At 0 the bands are 1 to 15 pass, 16 to 39 run and the rest normal.
                        Dim jot As Integer
                        jot = Dice.Next(1, 101)
                        Select Case vraw(407)
                            Case -2
                                If jot < 61 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 51 Then
                                    defenseeffect = 4
                                ElseIf jot < 85 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 16 Then
                                    defenseeffect = 4
                                ElseIf jot < 40 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 61 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 75 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
                Case 2
                    ' Second down with Distance -1: yardline above 96 gives run, and 92 or less
                    ' gives pass. From 93 to 96, negative momentum gives pass; otherwise a clicker
                    ' draw under 7 gives normal and the rest give run.
                    If Distance = -1 Then
                        If yardline > 96 Then
                            defenseeffect = 3
                        ElseIf yardline > 92 Then
                            If hmomentumswing < 0 Then
                                defenseeffect = 4
                            Else
                                Dim clicker As Integer
                                clicker = Dice.Next(1, 10)
                                If clicker < 7 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            End If
                        Else
                            defenseeffect = 4
                        End If
                    ElseIf Distance < 4 Then
                        Dim clicker As Integer
                        clicker = Dice.Next(1, 11)
                        If hmomentumswing < 0 Then
                            If clicker < 4 Then
                                defenseeffect = 4
                            ElseIf clicker < 8 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 3
                            End If
                        ElseIf hmomentumswing > 0 Then
                            defenseeffect = 3
                        Else
                            If clicker < 7 Then
                                defenseeffect = 3
                            ElseIf clicker < 10 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    ElseIf Distance > 6 Then
                        Dim clicker As Integer
                        clicker = Dice.Next(1, 11)
                        If hmomentumswing < 0 Then
                            defenseeffect = 4
                        ElseIf hmomentumswing > 0 Then
                            If clicker < 6 Then
                                defenseeffect = 3
                            ElseIf clicker < 9 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        Else
                            If clicker < 4 Then
                                defenseeffect = 3
                            ElseIf clicker < 8 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    Else
                        Dim jot As Integer
                        jot = Dice.Next(1, 101)
                        Select Case vraw(407)
                            Case -2
                                If jot < 61 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 51 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 16 Then
                                    defenseeffect = 4
                                ElseIf jot < 32 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 51 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 68 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
                Case 3 To 4
                    If Distance = -1 Then
                        ' Third and fourth down with Distance -1: yardline 99, or 100 minus the
                        ' number picked in the TeamSelect PATBOX, gives run. Otherwise yardline
                        ' above 96 gives normal and anything lower gives pass. For example, a
                        ' PATBOX pick of 2 makes yardline 98 count as that spot.
                        If yardline = 99 Or yardline = 100 - CInt(My.Forms.TeamSelect.PATBOX.SelectedItem) Then
                            defenseeffect = 3
                        Else
                            If yardline > 96 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    ElseIf Distance < 3 Then
                        Dim clicker As Integer
                        clicker = Dice.Next(1, 11)
                        If hmomentumswing > 0 Then
                            defenseeffect = 3
                        ElseIf hmomentumswing < 0 Then
                            If clicker < 6 Then
                                defenseeffect = 3
                            ElseIf clicker < 10 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        Else
                            If clicker < 9 Then
                                defenseeffect = 3
                            Else
                                defenseeffect = 1
                            End If
                        End If
                    ElseIf Distance > 4 Then
                        defenseeffect = 4
                    Else
                        Dim jot As Integer
                        jot = Dice.Next(1, 101)
                        Select Case vraw(407)
                            Case -2
                                If jot < 75 Then
                                    defenseeffect = 4
                                ElseIf jot < 95 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 70 Then
                                    defenseeffect = 4
                                ElseIf jot < 93 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 65 Then
                                    defenseeffect = 4
                                ElseIf jot < 75 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 31 Then
                                    defenseeffect = 3
                                ElseIf jot < 71 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 45 Then
                                    defenseeffect = 3
                                ElseIf jot < 67 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
            End Select
        End If
        ' Overrides start here and run in order. And binds tighter than Or, so at 0:15 with
        ' yardline under 60 prevent (6) applies in quarter 2 always, but in quarter 4 and up only
        ' when the home side leads. Distance above 18 forces prevent in any situation.
        If Distance > 18 Or (Timesb.Text = "0:15" And yardline < 60 And (qtr = 2 Or qtr > 3 And vscore < hscore)) Then
            defenseeffect = 6
        End If
        ' Goal line (2) replaces the prevent set just above when ballOnsb shows "G" and yardline
        ' is 99 or 100 minus the PATBOX pick.
        If ballOnsb.Text = "G" And (yardline = 100 - CInt(My.Forms.TeamSelect.PATBOX.SelectedItem) Or yardline = 99) Then 'chooses goal line defense when in position to block
            defenseeffect = 2
        End If
        ' Distancesb.Text is compared as text, so this matches only the exact string "1". A spikes
        ' draw of 1 or 2 gives goal line.
        If Distancesb.Text = "1" And yardline > 50 Then 'switches to goal line defense 20% of the time on short yardage
            Dim spikes As Integer
            spikes = Dice.Next(1, 11)
            If spikes <= 2 Then
                defenseeffect = 2
            End If
        End If

        'when CPU defense offensive options has been decided, choose defense play
        Dim num As Integer
        ' num is drawn once and serves all three blitz bands. Only a pass defense (4) can become a
        ' blitz (5).
        num = Dice.Next(1, 101) 'declares defense option
        If defenseeffect = 4 Then 'chooses defense option 5 in a select few cases
            If hscore > vscore + 27 Then 'when the CPU leads by a wide margin, pass defense never switches
            Else
                ' vraw(409) sets the blitz rates: "Low", then "Mid", and any other value gets the
                ' highest. Below yardline 15 or from 61 to 75 the threshold is higher. For
                ' example, "Mid" at yardline 70 with num 80 blitzes, but at yardline 40 the same
                ' num stays pass because the fallback band ends at 30.
                Select Case vraw(409)
                    Case "Low"
                        If yardline < 15 And num < 71 Then
                            defenseeffect = 5
                        ElseIf yardline < 76 And yardline > 60 And num < 71 Then
                            defenseeffect = 5
                        ElseIf num <= 15 Then
                            defenseeffect = 5
                        End If
                    Case "Mid"
                        If yardline < 15 And num < 86 Then
                            defenseeffect = 5
                        ElseIf yardline < 76 And yardline > 60 And num < 86 Then
                            defenseeffect = 5
                        ElseIf num <= 30 Then
                            defenseeffect = 5
                        End If
                    Case Else
                        If yardline < 15 And num < 96 Then
                            defenseeffect = 5
                        ElseIf yardline < 76 And yardline > 60 And num < 96 Then
                            defenseeffect = 5
                        ElseIf num <= 40 Then
                            defenseeffect = 5
                        End If
                End Select
            End If
        End If
        'when winning late in the game, sometimes switch pass defense to prevent defense
        If defenseeffect = 4 Then
            'when winning
            If qtr > 3 And hscore > vscore + 9 And yardline <= 70 And Distance > 9 Then 'when winning late in the 4th quarter, they will sometimes choose prevent defense
                Dim pigskin As Integer
                pigskin = Dice.Next(1, 101)
                Select Case Timesb.Text
                    Case "7:00", "6:45", "6:30", "6:15", "6:00", "5:45", "5:30", "5:15", "5:00", "4:45", "4:30", "4:15", "4:00"
                        If pigskin <= 5 Then
                            defenseeffect = 6
                        End If
                    Case "3:45", "3:30", "3:15", "3:00", "2:45", "2:30", "2:15", "2:00", "1:45", "1:30", "1:15", "1:00", "0:45", "0:30", "0:15"
                        If pigskin <= 33 Then
                            defenseeffect = 6
                        End If
                End Select
            End If
        End If
        'when pass or run usage gets too high or low, randomly switch run defense or the pass defense
        Dim findgame_var As Integer
        ' A findgame_var of 1 to 3 turns pass or blitz into normal on first or second down with 1
        ' to 8 to go.
        findgame_var = Dice.Next(1, 11)
        If findgame_var <= 3 And (defenseeffect = 4 Or defenseeffect = 5) And Distance > 0 And Distance < 9 And Down < 3 Then
            defenseeffect = 1
        End If
        ' Only one branch runs per call, so a swap made here is not tested again by the other
        ' branches. For example, run with rolling5passcount 5 becomes pass and is not then checked
        ' against rolling5runcount. Case Else keeps run unchanged.
        If defenseeffect = 3 Then
            Select Case rolling5passcount
                Case 5
                    defenseeffect = 4
                Case 4
                    defenseeffect = 1
                Case Else
                    defenseeffect = 3
            End Select
        ElseIf defenseeffect = 4 Or defenseeffect = 5 Then
            ' Pass or blitz becomes run when rolling5runcount is 5 and normal when it is 4; other
            ' counts keep the call.
            Select Case rolling5runcount
                Case 5
                    defenseeffect = 3
                Case 4
                    defenseeffect = 1
            End Select
        ElseIf defenseeffect = 1 Then
            ' Normal checks the pass count first, so when both counts exceed 3 the result is pass.
            If rolling5passcount > 3 Then
                defenseeffect = 4
            ElseIf rolling5runcount > 3 Then
                defenseeffect = 3
            End If
        End If
        'when distance from first down is more than 12, CPU will go for big plays at the expense of surprise
        If Distance > 12 And (defenseeffect = 1 Or defenseeffect = 2 Or defenseeffect = 3) Then
            defenseeffect = 4
        End If
        If Down > 2 And Distance > 6 And (defenseeffect = 1 Or defenseeffect = 2 Or defenseeffect = 3) Then
            defenseeffect = 4
        End If
        'show the chosen defense
        If defenseeffect = 1 Then
            Defensivechoice.Text = "Normal Defense"
        ElseIf defenseeffect = 2 Then
            Defensivechoice.Text = "Goal Line Defense"
        ElseIf defenseeffect = 3 Then
            Defensivechoice.Text = "Run Defense"
        ElseIf defenseeffect = 4 Then
            Defensivechoice.Text = "Pass Defense"
        ElseIf defenseeffect = 5 Then
            Defensivechoice.Text = "Blitzing Defense"
        Else
            Defensivechoice.Text = "Prevent Defense"
        End If
        ' k keeps the last five characters of the play-by-play text for the kneel checks below.
        ' Substring throws if pbp.Text is shorter than five characters.
        k = pbp.Text
        k = k.Substring(k.Length - 5, 5)
        ' Timeout logic runs only when promptstatus is "htimeout", and it resets promptstatus to
        ' "none" before deciding.
        If promptstatus = "htimeout" Then
            promptstatus = "none"

            ' Quarter 2 considers a timeout only from 3:00 down to 0:15, and fourth down at 0:30
            ' always calls one. Otherwise a timeout needs the home side not to lead by 30 or more.
            ' It is skipped when the last play text ends in "knee." at 0:30 or 0:15. An empty Then
            ' branch means no timeout.
            If qtr = 2 Then
                If Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                    If Timesb.Text = "0:30" And Down = 4 Then
                        cpudtimeout = 1
                    ElseIf yardline < 50 And vscore + 30 > hscore And (Down = 4 Or Distance > 10) Then
                        If k = "knee." And Down <= 3 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                        Else
                            cpudtimeout = 1
                        End If
                    ElseIf yardline < 20 And vscore + 30 > hscore And Down > 1 And vscore + 24 > hscore Then 'when set on 2-4 on the opponents side of the field by a hair, the CPU will use a timeout to defend the FG
                        If k = "knee." And Down <= 2 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                        Else
                            cpudtimeout = 1
                        End If
                    Else
                    End If
                End If
            ElseIf qtr > 3 Then
                ' From 3:00 in quarter 4 and later, the empty branches rule out a timeout first:
                ' trailing by more than 25, by more than 16 inside 1:30, or by more than 8 at 0:30
                ' or 0:15; leading by more than 8; after a kneel; or trailing before fourth down
                ' at 0:15. Only then do the timeout rules apply. For example, leading 21 to 17
                ' fits none of them, so no timeout is taken.
                If Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                    If vscore - 25 > hscore Then
                    ElseIf vscore - 16 > hscore And (Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Or Timesb.Text = "1:00" Or Timesb.Text = "1:15" Or Timesb.Text = "1:30") Then
                    ElseIf vscore - 8 > hscore And (Timesb.Text = "0:15" Or Timesb.Text = "0:30") Then
                    ElseIf hscore > vscore And hscore - 8 > vscore Then
                    ElseIf k = "knee." And Down <= 2 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                    ElseIf hscore < vscore And Down < 4 And Timesb.Text = "0:15" Then
                    ElseIf hscore >= vscore And vscore + 3 >= hscore And yardline > 77 And Timesb.Text <> "0:15" Then 'when tied or leading narrowly with the opponent in the red zone
                        cpudtimeout = 1
                    ElseIf Down = 4 And vscore > hscore Or vscore > hscore And Distance > 10 Then 'when losing on 4th down or facing long yardage
                        cpudtimeout = 1
                    ElseIf hscore + 8 < vscore And hscore + 16 >= vscore And Timesb.Text <> "0:15" Then '2 scores or less behind
                        cpudtimeout = 1
                    ElseIf hscore < vscore And hscore + 8 >= vscore Then '1 score or less behind
                        cpudtimeout = 1
                    End If
                End If
            End If
        End If
        ' A timeout clears hdefensecpucontrolled and goes through HTIMEOUT_Click instead of
        ' marking the defense set, so none of the clock or timer handling below runs on that path.
        If cpudtimeout = 1 Then
            hdefensecpucontrolled = 0
            HTIMEOUT_Click(Nothing, Nothing)
        Else
            defenseisset = True
            vQBComboBox1.Visible = False

            'automatically recognizes that the CPU is on defense and identifies the defensive effect
            'allows the defensive side to know when the computer is going to run it's defense
            If clockRunning Then
                Clock()
                If halfover = 1 Then
                    clockRunning = False
                    halftimeSTART = True
                    Timer3.Enabled = True
                    Timer3.Start()
                ElseIf gameover = -1 Then
                    clockRunning = False
                    game_is_over = True
                    Timer3.Start()
                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then '2 minute warning math
                    clockRunning = False
                    twominutewarning = True
                    vcpuotimecheck = False
                    If safetykick = 1 Then '2 minute warning and safety kick at the same time
                        safetykick = 0
                        safetykickSTART = True
                    Else
                        nextPlayQBpicker = True
                        Timer3.Start()
                    End If
                ElseIf Time = "0:00" And safetykick = 1 Then 'handles the safety kick at the end of the quarter
                    clockRunning = False
                    quarter_is_over = True
                    safetykick = 0
                    safetykickSTART = True
                ElseIf Time = "0:00" Then
                    clockRunning = False
                    quarter_is_over = True
                    vcpuotimecheck = False
                    nextPlayQBpicker = True
                    Timer3.Start()
                ElseIf safetykick = 1 Then 'handles a safety kick if the play was not the end of the half/game and the CPU is defending the safety kick
                    safetykick = 0
                    safetykickSTART = True
                    clockRunning = False
                Else
                    ' When vocontrol is False, the snap starts through Timer3 with an interval of
                    ' speeed times 1.1; for example, a speeed of 500 gives 550. Otherwise the play
                    ' buttons are shown instead of starting the timer.
                    If vocontrol = False Then 'skips the play timer if the CPU is on the defensive side of the ball
                        vcpuotimecheck = False
                        startthecpu = True
                        Timer3.Interval = speeed * 1.1
                        Timer3.Start()
                    Else
                        Run.Visible = True
                        PASS.Visible = True
                        SPECIAL.Visible = True
                        QBKNEEL.Visible = True
                        ' And binds tighter than Or, so kneeling is disabled at yardline under 2
                        ' when vposssb is visible, or at yardline above 98 when hposssb is
                        ' visible.
                        If yardline < 2 And vposssb.Visible = True Or yardline > 98 And hposssb.Visible Then
                            QBKNEEL.Enabled = False
                        Else
                            QBKNEEL.Enabled = True
                        End If
                    End If
                End If
            Else
                ' With the clock stopped there are no end-of-period checks, only a pending safety
                ' kick or the same snap start as above.
                If safetykick = 1 Then 'handles a safety kick if the play was not the end of the half/game and the CPU is defending the safety kick
                    safetykick = 0
                    safetykickSTART = True
                    clockRunning = False
                Else
                    If vocontrol = False Then 'skips the play timer if the CPU is on the defensive side of the ball
                        vcpuotimecheck = False
                        startthecpu = True
                        Timer3.Interval = speeed * 1.1
                        Timer3.Start()
                    Else
                        Run.Visible = True
                        PASS.Visible = True
                        SPECIAL.Visible = True
                        QBKNEEL.Visible = True
                        If yardline < 2 And vposssb.Visible = True Or yardline > 98 And hposssb.Visible Then
                            QBKNEEL.Enabled = False
                        Else
                            QBKNEEL.Enabled = True
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
