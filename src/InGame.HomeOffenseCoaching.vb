' Chooses the home side's computer-controlled offensive call for the current snap, then runs it
' through the form's play handlers. Hocoaching works in stages that read and write two shared
' strings. First, a coaching mode in hcpuplaystyle (A, B, C, D or NULL) is picked from the
' quarter, clock text, score difference, down and yardline. Next, a concrete call in
' hcpuspecplaystyle is rolled from that mode's odds, or from down-and-distance tables keyed on
' hraw(407). Late-game kneel rules and a fourth-down kick evaluation over the five kickers' rating
' slots in hraw can then replace the call. The stages must run in this order because each later
' one overwrites what came before, and the final string alone picks the handler: QBKNEEL_Click,
' PUNT_Click, FIELDGOAL_Click, Hcpuruncoaching or Hcpupasscoaching.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its result is the handler it calls at the end. It
    ''' reads shared game state (qtr, Down, Distance, yardline, vscore, hscore, vTOL, OTends, the
    ''' kicker injury flags and the hraw slots) plus the scoreboard text in Timesb and Distancesb.
    ''' Every clock test compares exact strings in 15-second steps, so a clock text such as "1:10"
    ''' matches none of them and falls to the default branch of each test.
    ''' </summary>
    Public Sub Hocoaching()
        timergotohoffense = False
        ' "NULL" is an ordinary string used as a marker, not Nothing. Both strings are reset on
        ' every call because later stages test for "NULL" to see whether a choice is still open,
        ' and a value left from the previous snap would otherwise be replayed.
        hcpuplaystyle = "NULL"
        hcpuspecplaystyle = "NULL"
        'This section determines the coaching mode or calls a special play. Hcpuplaystyle stands for coaching mode
        '"A"=offensive dominance; almost anything goes at any field position. HL mode avoided at all times
        '"B"=defensive/field position mode; not exaggerated, plays from center of field into contact with own endzone if far enough along and will attempt to punt or go for puntouts at all times
        '"C"=field position coaching; avoid contact to score a touchdown at all times and will punt or go for puntouts if necessary/available
        '"D"=use defense to score a touchdown at all times when the ball is inside the red zone; intolerant of plays into contact even if thrown; not tolerant of red zone play down to conserve playing time
        Select Case qtr
            ' In the first quarter the only rule is yardline 98 or more on a down below 3, which
            ' gives mode D. Every other situation stays NULL, so the down-and-distance tables make
            ' the call.
            Case = 1 'First Quarter
                If yardline >= 98 And Down < 3 Then
                    hcpuplaystyle = "D"
                Else
                    hcpuplaystyle = "NULL"
                End If
            Case = 2 'Second Quarter
                ' This test comes before every clock check. At yardline 99 on second down the mode
                ' is therefore D even at 0:15.
                If yardline >= 98 And Down < 3 Then
                    hcpuplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    If yardline < 2 Then
                        hcpuplaystyle = "D"
                    ElseIf yardline < 5 Then
                        hcpuplaystyle = "C"
                    Else
                        If yardline < 43 Then
                            hcpuspecplaystyle = "FIELD GOAL"
                        ElseIf yardline < 51 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "QBKNEEL"
                        End If
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or (Down = 3 And vTOL = 0)) Then
                    ' Yardline 71 or more kneels, 9 to 70 gives C, and 8 or less leaves the mode
                    ' NULL.
                    If yardline > 70 Then
                        hcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline > 8 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And vTOL < 3 And (Down = 1 Or (Down = 2 And vTOL < 2)) Then
                    If yardline > 75 Then
                        hcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline > 8 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                    If yardline > 35 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                Else
                    hcpuplaystyle = "NULL"
                End If
            Case 3 'Third Quarter
                ' vscore - hscore is positive when the visitors lead and negative when the home
                ' side leads. A value of -35 or lower therefore means the home side is ahead by at
                ' least 35.
                Dim halftimescorediff As Integer = vscore - hscore
                Select Case halftimescorediff
                    ' With the home side ahead by 35 or more, mode D applies on first and second
                    ' down at any yardline. Example: 42-7 gives -35, so second down at yardline 40
                    ' is D.
                    Case -1000 To -35
                        If Down < 3 Then
                            hcpuplaystyle = "D"
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Any closer score uses the first-quarter rule: D only at yardline 98 or more
                    ' on first or second down.
                    Case -34 To 1000
                        If yardline >= 98 And Down < 3 Then
                            hcpuplaystyle = "D"
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                End Select
            Case 4 To 5 '4th Quarter or OT
                ' Same sign convention as the third quarter: negative means the home side leads,
                ' positive means it trails. Quarter 5 (overtime) shares this whole table with the
                ' fourth quarter.
                Dim silentherdscorediff As Integer = vscore - hscore
                Select Case silentherdscorediff
                    ' Home ahead by 25 or more: D on every down, except third and fourth down
                    ' while the clock still reads 10:00 or more. Example: third down at 12:30
                    ' stays NULL, while third down at 9:45 is D.
                    Case -1000 To -25
                        If Down > 2 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            hcpuplaystyle = "NULL"
                        Else
                            hcpuplaystyle = "D"
                        End If
                    ' Home ahead by 17 to 24: nothing while the clock reads 10:00 or more. From
                    ' 9:45 to 6:00, D only on first and second down. From 5:45 on, the inner test
                    ' fails and its Else gives D on every down.
                    Case -24 To -17
                        If Timesb.Text <> "15:00" And Timesb.Text <> "14:45" And Timesb.Text <> "14:30" And Timesb.Text <> "14:15" And Timesb.Text <> "14:00" And Timesb.Text <> "13:45" And Timesb.Text <> "13:30" And Timesb.Text <> "13:15" And Timesb.Text <> "13:00" And Timesb.Text <> "12:45" And Timesb.Text <> "12:30" And Timesb.Text <> "12:15" And Timesb.Text <> "12:00" And Timesb.Text <> "11:45" And Timesb.Text <> "11:30" And Timesb.Text <> "11:15" And Timesb.Text <> "11:00" And Timesb.Text <> "10:45" And Timesb.Text <> "10:30" And Timesb.Text <> "10:15" And Timesb.Text <> "10:00" Then
                            If Down > 2 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                                hcpuplaystyle = "NULL"
                            Else
                                hcpuplaystyle = "D"
                            End If
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Home ahead by 1 to 16: acts only from 5:45 down, so 6:00 and earlier stay
                    ' NULL. Between 5:45 and 3:00, third and fourth downs stay NULL and the
                    ' earlier downs get D. From 2:45 on, every down is D.
                    Case -16 To -1
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            If Down > 2 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                                hcpuplaystyle = "NULL"
                            Else
                                hcpuplaystyle = "D"
                            End If
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' A tied game leaves the mode NULL in the fourth quarter and in overtime, so
                    ' the down-and-distance tables decide.
                    Case = 0
                        hcpuplaystyle = "NULL"
                    ' Home behind by 1 to 3: acts only in the last 3:00 and only on first or
                    ' second down. Yardline under 40 gives B, 40 or more gives C. Example: second
                    ' down at 1:15 on yardline 55 is C.
                    Case 1 To 3
                        If Down < 3 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                            If yardline < 40 Then
                                hcpuplaystyle = "B"
                            Else
                                hcpuplaystyle = "C"
                            End If
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Home behind by 4 to 7: C on every down from 2:45. A on first and second down
                    ' between 5:45 and 3:00. Earlier clocks, and third or fourth down in the 5:45
                    ' to 3:00 window, stay NULL.
                    Case 4 To 7
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuplaystyle = "C"
                        ElseIf Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Then
                            If Down < 3 Then
                                hcpuplaystyle = "A"
                            Else
                                hcpuplaystyle = "NULL"
                            End If
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Home behind by 8 to 10: C on every down from 2:45, C on first and second
                    ' down from 5:45 to 3:00, and B on first and second down from 9:45 to 6:00.
                    ' Everything else stays NULL.
                    Case 8 To 10
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                            hcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                            hcpuplaystyle = "B"
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Home behind by 11 to 16: C on every down from 5:45. B on first and second
                    ' down from 9:45 to 6:00. A on first and second down from 15:00 to 10:00.
                    Case 11 To 16
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                            hcpuplaystyle = "B"
                        ElseIf Down < 3 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            hcpuplaystyle = "A"
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' Home behind by 17 to 29: C on every down from 9:45 down. B on first and
                    ' second down while the clock reads 10:00 or more.
                    Case 17 To 29
                        If Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            hcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            hcpuplaystyle = "B"
                        Else
                            hcpuplaystyle = "NULL"
                        End If
                    ' A deficit of 30 or more, or any difference the cases above do not cover,
                    ' leaves the mode NULL.
                    Case Else
                        hcpuplaystyle = "NULL"
                End Select
            ' Quarter values 6 and above repeat the second-quarter rules, with one difference at
            ' 0:15: C covers yardline 2 to 8 instead of 2 to 4. Example: 0:15 at yardline 7 gives
            ' C here but FIELD GOAL in the second quarter.
            Case 6 To 100
                If yardline >= 98 And Down < 3 Then
                    hcpuplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    If yardline < 2 Then
                        hcpuplaystyle = "D"
                    ElseIf yardline < 9 Then
                        hcpuplaystyle = "C"
                    Else
                        If yardline < 43 Then
                            hcpuspecplaystyle = "FIELD GOAL"
                        ElseIf yardline < 51 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "QBKNEEL"
                        End If
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or (Down = 3 And vTOL = 0)) Then
                    If yardline > 70 Then
                        hcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline > 8 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And vTOL < 3 And (Down = 1 Or (Down = 2 And vTOL < 2)) Then
                    If yardline > 75 Then
                        hcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline > 8 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                    If yardline > 35 Then
                        hcpuplaystyle = "C"
                    Else
                        hcpuplaystyle = "NULL"
                    End If
                Else
                    hcpuplaystyle = "NULL"
                End If
        End Select
        'end of coaching assignments


        If hcpuplaystyle = "A" Then
            ' Mode A. The end-of-game table applies only at the 0:15 text, either in the fourth
            ' quarter or in a later quarter while OTends is True. Otherwise the mode's dice roll
            ' decides.
            If qtr = 4 And Timesb.Text = "0:15" Then
                ' vscore - hscore from 0 to 3 means tied or home behind by up to 3, and 4 to 8
                ' means behind by 4 to 8. A negative value means the home side leads. A deficit of
                ' 9 or more reaches Case Else and uses the normal roll.
                Select Case vscore - hscore
                    Case 0 To 3
                        ' Yardline above 44 throws a HAIL MARY, 44 or less kicks. Example: tied at
                        ' yardline 30 gives FIELD GOAL, which the dispatch at the end runs through
                        ' the kicker selection.
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        ' Home behind by 4 to 8: yardline above 15 gives HAIL MARY, 6 to 15 gives
                        ' LONG, and 5 or less gives NORMAL.
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        ' The roll is shifted down by 5 when yardline is under 26, except for
                        ' rolls of 98 or more, and is clamped at 1. With the mode A bands, rolls
                        ' 1-38 all land in RUN, SHORT takes 39-45 and NORMAL 46-97, while LONG
                        ' keeps 98 and up.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        If yardline < 26 And runpassdice2 < 98 Then
                            runpassdice2 = runpassdice2 - 5
                            If runpassdice2 < 1 Then
                                runpassdice2 = 1
                            End If
                        End If
                        Select Case runpassdice2
                            Case 1 To 33
                                hcpuspecplaystyle = "RUN"
                            Case 34 To 40
                                hcpuspecplaystyle = "SHORT"
                            Case 41 To 97
                                hcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends And Timesb.Text = "0:15" Then
                ' This overtime version differs from the fourth-quarter one above only in the
                ' 4-to-8 case, where the yardline split is reversed.
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            ' Here yardline 85 or more gives LONG and 6 to 84 gives HAIL MARY, the
                            ' reverse of the fourth-quarter split. Example: yardline 10 gives HAIL
                            ' MARY here but LONG at the end of the fourth quarter.
                            If yardline >= 85 Then
                                hcpuspecplaystyle = "LONG"
                            Else
                                hcpuspecplaystyle = "HAIL MARY"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        ' Same shifted roll and mode A bands as at the end of the fourth quarter.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        If yardline < 26 And runpassdice2 < 98 Then
                            runpassdice2 = runpassdice2 - 5
                            If runpassdice2 < 1 Then
                                runpassdice2 = 1
                            End If
                        End If
                        Select Case runpassdice2
                            Case 1 To 33
                                hcpuspecplaystyle = "RUN"
                            Case 34 To 40
                                hcpuspecplaystyle = "SHORT"
                            Case 41 To 97
                                hcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                ' Outside the final 0:15 the mode A roll always applies, with the same -5 shift
                ' under yardline 26.
                Dim runpassdice2 As Integer = Dice.Next(1, 101)
                If yardline < 26 And runpassdice2 < 98 Then
                    runpassdice2 = runpassdice2 - 5
                    If runpassdice2 < 1 Then
                        runpassdice2 = 1
                    End If
                End If
                Select Case runpassdice2
                    Case 1 To 33
                        hcpuspecplaystyle = "RUN"
                    Case 34 To 40
                        hcpuspecplaystyle = "SHORT"
                    Case 41 To 97
                        hcpuspecplaystyle = "NORMAL"
                    Case 98 To 101
                        hcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf hcpuplaystyle = "B" Then
            ' Mode B keeps the fourth-quarter end-of-game splits in both the fourth-quarter and
            ' overtime versions. Its rolls give passes more room than mode A's.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        ' Mode B bands: RUN 1-25, SHORT 26-32, NORMAL 33-97, LONG 98 and up, with
                        ' the same -5 shift under yardline 26. Example: a roll of 28 at yardline
                        ' 20 becomes 23 and runs, though unshifted it would be SHORT.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        If yardline < 26 And runpassdice2 < 98 Then
                            runpassdice2 = runpassdice2 - 5
                            If runpassdice2 < 1 Then
                                runpassdice2 = 1
                            End If
                        End If
                        Select Case runpassdice2
                            Case 1 To 25
                                hcpuspecplaystyle = "RUN"
                            Case 26 To 32
                                hcpuspecplaystyle = "SHORT"
                            Case 33 To 97
                                hcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends And Timesb.Text = "0:15" Then
                ' Overtime end-of-game rules for mode B, identical to its fourth-quarter ones.
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        If yardline < 26 And runpassdice2 < 98 Then
                            runpassdice2 = runpassdice2 - 5
                            If runpassdice2 < 1 Then
                                runpassdice2 = 1
                            End If
                        End If
                        Select Case runpassdice2
                            Case 1 To 25
                                hcpuspecplaystyle = "RUN"
                            Case 26 To 32
                                hcpuspecplaystyle = "SHORT"
                            Case 33 To 97
                                hcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                ' Outside the final 0:15 mode B rolls with the same bands and shift as its
                ' end-of-game Case Else.
                Dim runpassdice2 As Integer = Dice.Next(1, 101)
                If yardline < 26 And runpassdice2 < 98 Then
                    runpassdice2 = runpassdice2 - 5
                    If runpassdice2 < 1 Then
                        runpassdice2 = 1
                    End If
                End If
                Select Case runpassdice2
                    Case 1 To 25
                        hcpuspecplaystyle = "RUN"
                    Case 26 To 32
                        hcpuspecplaystyle = "SHORT"
                    Case 33 To 97
                        hcpuspecplaystyle = "NORMAL"
                    Case 98 To 101
                        hcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf hcpuplaystyle = "C" Then
            ' Mode C uses the same end-of-game splits as mode B. Its rolls have no yardline shift
            ' and almost never run: only a roll of exactly 1 gives RUN, and SHORT is never chosen.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        ' End of the fourth quarter: NORMAL on 2-84, LONG on 85 and up.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        Select Case runpassdice2
                            Case = 1
                                hcpuspecplaystyle = "RUN"
                            Case 2 To 84
                                hcpuspecplaystyle = "NORMAL"
                            Case 85 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends And Timesb.Text = "0:15" Then
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        ' End of overtime: LONG narrows to 95 and up, so NORMAL covers 2-94.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        Select Case runpassdice2
                            Case = 1
                                hcpuspecplaystyle = "RUN"
                            Case 2 To 94
                                hcpuspecplaystyle = "NORMAL"
                            Case 95 To 101
                                hcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                ' Outside the final 0:15: NORMAL on 2-82, LONG from 83 up, the widest LONG band of
                ' mode C.
                Dim runpassdice2 As Integer = Dice.Next(1, 101)
                Select Case runpassdice2
                    Case = 1
                        hcpuspecplaystyle = "RUN"
                    Case 2 To 82
                        hcpuspecplaystyle = "NORMAL"
                    Case 83 To 101
                        hcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf hcpuplaystyle = "D" Then
            ' Mode D has the same end-of-game splits. Its rolls are almost all RUN, with only the
            ' top of the range as SHORT, and never NORMAL or LONG.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        ' At the end of the fourth quarter SHORT starts at 99.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        Select Case runpassdice2
                            Case 1 To 98
                                hcpuspecplaystyle = "RUN"
                            Case 99 To 101
                                hcpuspecplaystyle = "SHORT"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends And Timesb.Text = "0:15" Then
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        ' At the end of overtime SHORT also starts at 99.
                        Dim runpassdice2 As Integer = Dice.Next(1, 101)
                        Select Case runpassdice2
                            Case 1 To 98
                                hcpuspecplaystyle = "RUN"
                            Case 99 To 101
                                hcpuspecplaystyle = "SHORT"
                        End Select
                End Select
            Else
                ' Outside the final 0:15, SHORT starts at 100.
                Dim runpassdice2 As Integer = Dice.Next(1, 101)
                Select Case runpassdice2
                    Case 1 To 99
                        hcpuspecplaystyle = "RUN"
                    Case 100 To 101
                        hcpuspecplaystyle = "SHORT"
                End Select
            End If
            'End of redzone roulette
        Else
            'Beginning of advanced play calling based on distance and field position
            'This part of the subroutine determines plays based on the specific situation/field position from here until end of "if"
            If qtr = 4 And Timesb.Text = "0:15" Then
                ' NULL mode uses the same end-of-game table, but its Case Else writes "NULL" so
                ' the down-and-distance tables below make the call. Outside these two 0:15 cases,
                ' hcpuspecplaystyle keeps what stage one set. A special call such as a
                ' second-quarter FIELD GOAL therefore skips the tables.
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        hcpuspecplaystyle = "NULL"
                End Select
            ElseIf qtr > 4 And OTends And Timesb.Text = "0:15" Then
                ' The overtime version has the same splits as the fourth-quarter one, including
                ' the 4-to-8 case.
                Select Case vscore - hscore
                    Case 0 To 3
                        If yardline > 44 Then
                            hcpuspecplaystyle = "HAIL MARY"
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Case 4 To 8
                        If yardline > 5 Then
                            If yardline > 15 Then
                                hcpuspecplaystyle = "HAIL MARY"
                            Else
                                hcpuspecplaystyle = "LONG"
                            End If
                        Else
                            hcpuspecplaystyle = "NORMAL"
                        End If
                    Case Is < 0
                        hcpuspecplaystyle = "QBKNEEL"
                    Case Else 'This is the part where a normal prediction is made
                        hcpuspecplaystyle = "NULL"
                End Select
            End If
            ' The tables run only when no call has been chosen yet.
            If hcpuspecplaystyle = "NULL" Then
                ' hlongdice drops by 10 under yardline 26 and is clamped at 1, with no exception
                ' for high rolls, so every band shifts toward the low, run-heavy end. Example: a
                ' roll of 60 on first-and-10 with houtdoors 0 would be NORMAL, but at yardline 20
                ' it becomes 50 and runs.
                Dim hlongdice As Integer = Dice.Next(1, 101)
                If yardline < 26 Then
                    hlongdice = hlongdice - 10
                    If hlongdice < 1 Then
                        hlongdice = 1
                    End If
                End If

                ' houtdoors comes from hraw(407) and keys most tables below; larger values favour
                ' the run. CInt fails on text that is not a number. A value outside -2 to 2
                ' matches no Case in the keyed tables and leaves the call "NULL", which the
                ' dispatch sends to Hcpupasscoaching.
                Dim houtdoors As Integer = CInt(hraw(407))
                ' Only -2 can change. Temperature under 25, or one of the listed windnumber
                ' values, raises it to -1 so the -1 column is used. No other value is touched by
                ' the weather test.
                If CInt(hraw(407)) = -2 Then
                    If temperature < 25 Or windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        houtdoors = -1
                    End If
                End If

                ' First down with Distance under 20, or second down with Distance under 8.
                ' Example: at houtdoors 2, rolls 1-72 run, 73 is SHORT, 74-99 NORMAL and 100 up
                ' LONG; at -2 only 1-33 run.
                If (Down = 1 And Distance < 20) Or (Down = 2 And Distance < 8) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 72
                                    hcpuspecplaystyle = "RUN"
                                Case 73
                                    hcpuspecplaystyle = "SHORT"
                                Case 74 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 63
                                    hcpuspecplaystyle = "RUN"
                                Case 64
                                    hcpuspecplaystyle = "SHORT"
                                Case 65 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 52
                                    hcpuspecplaystyle = "RUN"
                                Case 53 To 54
                                    hcpuspecplaystyle = "SHORT"
                                Case 55 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 45
                                    hcpuspecplaystyle = "RUN"
                                Case 46 To 47
                                    hcpuspecplaystyle = "SHORT"
                                Case 48 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 33
                                    hcpuspecplaystyle = "RUN"
                                Case 34 To 35
                                    hcpuspecplaystyle = "SHORT"
                                Case 36 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select

                ElseIf (Down = 1 And Distance > 19) Or (Down = 2 And Distance > 7) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 31
                                    hcpuspecplaystyle = "RUN"
                                Case 32
                                    hcpuspecplaystyle = "SHORT"
                                Case 33 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 21
                                    hcpuspecplaystyle = "RUN"
                                Case 22
                                    hcpuspecplaystyle = "SHORT"
                                Case 23 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 13
                                    hcpuspecplaystyle = "RUN"
                                Case 14
                                    hcpuspecplaystyle = "SHORT"
                                Case 15 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 5
                                    hcpuspecplaystyle = "RUN"
                                Case 6
                                    hcpuspecplaystyle = "SHORT"
                                Case 7 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 3
                                    hcpuspecplaystyle = "RUN"
                                Case 4
                                    hcpuspecplaystyle = "SHORT"
                                Case 5 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select

                ElseIf (Down = 4 And Distance = 1) Or (Distancesb.Text = "G" And yardline = 1) Then
                    Select Case houtdoors
                        Case 1 To 2
                            Select Case hlongdice
                                Case 1 To 99
                                    hcpuspecplaystyle = "RUN"
                                Case 100 To 101
                                    hcpuspecplaystyle = "SHORT"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 97
                                    hcpuspecplaystyle = "RUN"
                                Case 98 To 101
                                    hcpuspecplaystyle = "SHORT"
                            End Select
                        Case -2 To -1
                            Select Case hlongdice
                                Case 1 To 96
                                    hcpuspecplaystyle = "RUN"
                                Case 97 To 101
                                    hcpuspecplaystyle = "SHORT"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 3 Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 45
                                    hcpuspecplaystyle = "RUN"
                                Case 46 To 82
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 35
                                    hcpuspecplaystyle = "RUN"
                                Case 36 To 67
                                    hcpuspecplaystyle = "SHORT"
                                Case 68 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 25
                                    hcpuspecplaystyle = "RUN"
                                Case 26 To 57
                                    hcpuspecplaystyle = "SHORT"
                                Case 58 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 10
                                    hcpuspecplaystyle = "RUN"
                                Case 11 To 45
                                    hcpuspecplaystyle = "SHORT"
                                Case 46 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 5
                                    hcpuspecplaystyle = "RUN"
                                Case 6 To 41
                                    hcpuspecplaystyle = "SHORT"
                                Case 42 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 2 Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 65
                                    hcpuspecplaystyle = "RUN"
                                Case 66 To 95
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 50
                                    hcpuspecplaystyle = "RUN"
                                Case 51 To 89
                                    hcpuspecplaystyle = "SHORT"
                                Case 90 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 40
                                    hcpuspecplaystyle = "RUN"
                                Case 41 To 80
                                    hcpuspecplaystyle = "SHORT"
                                Case 81 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 30
                                    hcpuspecplaystyle = "RUN"
                                Case 31 To 76
                                    hcpuspecplaystyle = "SHORT"
                                Case 77 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 20
                                    hcpuspecplaystyle = "RUN"
                                Case 21 To 76
                                    hcpuspecplaystyle = "SHORT"
                                Case 77 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 1 Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 91
                                    hcpuspecplaystyle = "RUN"
                                Case 92 To 97
                                    hcpuspecplaystyle = "SHORT"
                                Case 98 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 85
                                    hcpuspecplaystyle = "RUN"
                                Case 86 To 97
                                    hcpuspecplaystyle = "SHORT"
                                Case 98 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 75
                                    hcpuspecplaystyle = "RUN"
                                Case 76 To 90
                                    hcpuspecplaystyle = "SHORT"
                                Case 91 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 70
                                    hcpuspecplaystyle = "RUN"
                                Case 71 To 88
                                    hcpuspecplaystyle = "SHORT"
                                Case 89 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 65
                                    hcpuspecplaystyle = "RUN"
                                Case 66 To 87
                                    hcpuspecplaystyle = "SHORT"
                                Case 88 To 101
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And ((Distance > 3 And Distance < 7) Or (Distancesb.Text = "G" And yardline < 6)) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 15
                                    hcpuspecplaystyle = "RUN"
                                Case 16
                                    hcpuspecplaystyle = "SHORT"
                                Case 17 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 10
                                    hcpuspecplaystyle = "RUN"
                                Case 11
                                    hcpuspecplaystyle = "SHORT"
                                Case 12 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 0
                            Select Case hlongdice
                                Case 1 To 5
                                    hcpuspecplaystyle = "RUN"
                                Case 6
                                    hcpuspecplaystyle = "SHORT"
                                Case 7 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 2
                                    hcpuspecplaystyle = "RUN"
                                Case 3
                                    hcpuspecplaystyle = "SHORT"
                                Case 4 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case = 1
                                    hcpuspecplaystyle = "RUN"
                                Case = 2
                                    hcpuspecplaystyle = "SHORT"
                                Case 3 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 4 And (Distance = 2 Or Distance = 3) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 80
                                    hcpuspecplaystyle = "RUN"
                                Case 81 To 85
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 75
                                    hcpuspecplaystyle = "RUN"
                                Case 76 To 80
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select

                        Case = 0
                            Select Case hlongdice
                                Case 1 To 70
                                    hcpuspecplaystyle = "RUN"
                                Case 71 To 78
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case 1 To 55
                                    hcpuspecplaystyle = "RUN"
                                Case 56 To 75
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case 1 To 50
                                    hcpuspecplaystyle = "RUN"
                                Case 51 To 65
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance = 7 Or Distance = 8 Or Distance = 9) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 3
                                    hcpuspecplaystyle = "RUN"
                                Case 4 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 2
                                    hcpuspecplaystyle = "RUN"
                                Case 3 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select

                        Case = 0
                            Select Case hlongdice
                                Case = 1
                                    hcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -1
                            Select Case hlongdice
                                Case = 1
                                    hcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = -2
                            Select Case hlongdice
                                Case = 1
                                    hcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    hcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 3 And ((Distance > 9 And Distance < 13) Or (Distancesb.Text = "G" And yardline > 4)) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 85
                                    hcpuspecplaystyle = "NORMAL"

                                Case Else
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 85
                                    hcpuspecplaystyle = "NORMAL"
                                Case Else
                                    hcpuspecplaystyle = "LONG"
                            End Select

                        Case = 0
                            Select Case hlongdice
                                Case 1 To 79
                                    hcpuspecplaystyle = "NORMAL"
                                Case Else
                                    hcpuspecplaystyle = "LONG"
                            End Select
                        Case -2 To -1
                            Select Case hlongdice
                                Case 1 To 72
                                    hcpuspecplaystyle = "NORMAL"
                                Case Else
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 4 And ((Distance > 3 And Distance < 7) Or (Distancesb.Text = "G" And yardline > 2 And yardline < 5)) Then
                    Select Case houtdoors
                        Case = 2
                            Select Case hlongdice
                                Case 1 To 20
                                    hcpuspecplaystyle = "RUN"
                                Case 21 To 22
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case = 1
                            Select Case hlongdice
                                Case 1 To 10
                                    hcpuspecplaystyle = "RUN"
                                Case 11
                                    hcpuspecplaystyle = "SHORT"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select

                        Case = 0
                            Select Case hlongdice
                                Case = 1
                                    hcpuspecplaystyle = "RUN"
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2 To -1
                            Select Case hlongdice
                                Case Else
                                    hcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance >= 13 And Distance <= 19) Then
                    Select Case houtdoors
                        Case -2 To 2
                            Select Case hlongdice
                                Case 1 To 10
                                    hcpuspecplaystyle = "NORMAL"
                                Case Else
                                    hcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance > 19) Then
                    Select Case hlongdice
                        Case 1 To 2
                            hcpuspecplaystyle = "NORMAL"
                        Case Else
                            hcpuspecplaystyle = "LONG"
                    End Select
                ElseIf Down = 4 And ((Distance = 7 Or Distance = 8 Or Distance = 9) Or (Distancesb.Text = "G" And yardline > 4)) Then
                    Select Case hlongdice
                        Case 1 To 50
                            hcpuspecplaystyle = "NORMAL"
                        Case Else
                            hcpuspecplaystyle = "LONG"
                    End Select
                ElseIf Down = 4 And (Distance >= 10) Then
                    ' Fourth-and-10 or more: LONG except on the lowest five rolls.
                    Select Case hlongdice
                        Case 1 To 5
                            hcpuspecplaystyle = "NORMAL"
                        Case Else
                            hcpuspecplaystyle = "LONG"
                    End Select
                Else
                    ' Default for any down and distance not claimed above. It ignores houtdoors:
                    ' RUN 1-55, SHORT 56-63, NORMAL 64-97, LONG 98 up.
                    Select Case hlongdice
                        Case 1 To 55
                            hcpuspecplaystyle = "RUN"
                        Case 56 To 63
                            hcpuspecplaystyle = "SHORT"
                        Case 64 To 97
                            hcpuspecplaystyle = "NORMAL"
                        Case 98 To 101
                            hcpuspecplaystyle = "LONG"
                    End Select
                End If
            End If
            'End of play calling based on field position and down-and-distance
        End If


        ' Applies only on downs 1 to 3 while the home side leads in the fourth quarter, and
        ' replaces whatever the earlier stages chose. The down limit tightens as time and vTOL
        ' allow: at 1:30 only first down with vTOL 0, at 0:45 first or second down, at 0:15 any of
        ' downs 1 to 3. Fourth down has its own kneel check further down.
        If qtr = 4 And hscore > vscore And Down < 4 Then 'Force the QB Kneel if one is justified
            If Timesb.Text = "1:30" And Down = 1 And vTOL = 0 Then hcpuspecplaystyle = "QBKNEEL"
            If Timesb.Text = "1:15" And Down = 1 And vTOL < 2 Then hcpuspecplaystyle = "QBKNEEL"
            If Timesb.Text = "1:00" And Down = 1 And vTOL < 2 Then hcpuspecplaystyle = "QBKNEEL"
            If Timesb.Text = "0:45" And Down < 3 Then hcpuspecplaystyle = "QBKNEEL"
            If Timesb.Text = "0:30" And (Down < 3 Or (Down = 3 And vTOL = 0)) Then hcpuspecplaystyle = "QBKNEEL"
            If Timesb.Text = "0:15" Then hcpuspecplaystyle = "QBKNEEL"
        End If

        ' Fourth-down evaluation. It computes the kick distance and the best adjusted kicker
        ' rating, then, quarter by quarter, keeps the call from above, kicks a field goal or
        ' punts.
        If Down = 4 Then
            ' Positive when the visitors lead, meaning the home side trails.
            Dim tempscorediff As Integer = vscore - hscore
            ' longestFG holds the best adjusted rating found, not a distance. It stays 0 when no
            ' kicker qualifies, which fails every rating test below.
            Dim longestFG As Decimal = 0
            Dim tryfg As Decimal = 0
            ' FGlength is a shared field. When vposssb is visible the distance runs from 100 -
            ' yardline, otherwise from yardline, and 17 is added either way. Example: yardline 30
            ' with vposssb hidden gives 47.
            If vposssb.Visible = True Then
                FGlength = (100 - yardline) + 17
            Else
                FGlength = yardline + 17
            End If
            ' Each healthy kicker with a filled fourth slot is rated. Under 31 yards the first
            ' slot is used, under 50 the second, otherwise the third. If the fourth slot is below
            ' FGlength, 6 points come off per yard beyond it. Example: FGlength 52, third slot 70
            ' and fourth slot 48 give 70 - 6*4 = 46.
            If hK1injured = False And hraw(228) <> "" Then
                If FGlength < 31 Then
                    tryfg = CDec(hraw(225))
                ElseIf FGlength < 50 Then
                    tryfg = CDec(hraw(226))
                Else
                    tryfg = CDec(hraw(227))
                End If
                If CDbl(hraw(228)) < FGlength Then
                    tryfg = tryfg - (6 * (FGlength - CInt(hraw(228))))
                End If
                ' Keeps the maximum over kickers. A negative tryfg never replaces the starting 0.
                If tryfg > longestFG Then
                    longestFG = tryfg
                End If
            End If
            ' Kicker 2 uses the same layout nine slots further on (234 to 237); kickers 3 to 5
            ' continue in steps of nine.
            If hK2injured = False And hraw(237) <> "" Then
                If FGlength < 31 Then
                    tryfg = CDec(hraw(234))
                ElseIf FGlength < 50 Then
                    tryfg = CDec(hraw(235))
                Else
                    tryfg = CDec(hraw(236))
                End If
                If CDbl(hraw(237)) < FGlength Then
                    tryfg = tryfg - (6 * (FGlength - CInt(hraw(237))))
                End If
                If tryfg > longestFG Then
                    longestFG = tryfg
                End If
            End If
            If hK3injured = False And hraw(246) <> "" Then
                If FGlength < 31 Then
                    tryfg = CDec(hraw(243))
                ElseIf FGlength < 50 Then
                    tryfg = CDec(hraw(244))
                Else
                    tryfg = CDec(hraw(245))
                End If
                If CDbl(hraw(246)) < FGlength Then
                    tryfg = tryfg - (6 * (FGlength - CInt(hraw(246))))
                End If
                If tryfg > longestFG Then
                    longestFG = tryfg
                End If
            End If
            If hK4injured = False And hraw(255) <> "" Then
                If FGlength < 31 Then
                    tryfg = CDec(hraw(252))
                ElseIf FGlength < 50 Then
                    tryfg = CDec(hraw(253))
                Else
                    tryfg = CDec(hraw(254))
                End If
                If CDbl(hraw(255)) < FGlength Then
                    tryfg = tryfg - (6 * (FGlength - CInt(hraw(255))))
                End If
                If tryfg > longestFG Then
                    longestFG = tryfg
                End If
            End If
            If hK5injured = False And hraw(264) <> "" Then
                If FGlength < 31 Then
                    tryfg = CDec(hraw(261))
                ElseIf FGlength < 50 Then
                    tryfg = CDec(hraw(262))
                Else
                    tryfg = CDec(hraw(263))
                End If
                If CDbl(hraw(264)) < FGlength Then
                    tryfg = tryfg - (6 * (FGlength - CInt(hraw(264))))
                End If
                If tryfg > longestFG Then
                    longestFG = tryfg
                End If
            End If
            ' First quarter: keep the call on fourth-and-1 while trailing at yardline 38 to 49.
            ' Otherwise yardline 37 or less always kicks, 38 or 39 need a rating above 38, and 40
            ' and up need above 32; everything else punts. Example: yardline 38 with best rating
            ' 35 punts, while yardline 45 with the same 35 kicks.
            If qtr = 1 Then
                If Distance = 1 And tempscorediff > 0 And yardline < 50 And yardline > 37 Then
                    'Keep the play called earlier
                ElseIf yardline > 39 And longestFG > 32 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                ElseIf yardline > 36 And longestFG > 38 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                ElseIf yardline <= 37 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                Else
                    hcpuspecplaystyle = "PUNT"
                End If
            ElseIf qtr = 2 Or qtr = 6 Then
                ' Second quarter and quarter 6 use the same tests, but the go-for-it window is
                ' Distance under 4 while trailing at yardline 39 to 44.
                If Distance < 4 And tempscorediff > 0 And yardline < 45 And yardline > 38 Then
                    'Keep the play called earlier
                ElseIf yardline > 39 And longestFG > 32 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                ElseIf yardline > 36 And longestFG > 38 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                ElseIf yardline <= 37 Then
                    hcpuspecplaystyle = "FIELD GOAL"
                Else
                    hcpuspecplaystyle = "PUNT"
                End If
            ElseIf qtr = 3 Then
                ' Third quarter: trailing by more than 34 with Distance under 15 inside yardline
                ' 50 always keeps the call. Otherwise the first-quarter tests apply, with the
                ' fourth-and-1 window at yardline 40 to 49.
                If Distance < 15 And tempscorediff > 34 And yardline < 50 Then
                    'Keep the play called earlier
                Else
                    If Distance = 1 And tempscorediff > 0 And yardline < 50 And yardline > 39 Then
                        'Keep the play called earlier
                    ElseIf yardline > 39 And longestFG > 32 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline > 36 And longestFG > 38 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline <= 37 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    Else
                        hcpuspecplaystyle = "PUNT"
                    End If
                End If
            ElseIf qtr = 4 Then
                ' Fourth quarter, trailing, on fourth-and-1 or at yardline 1, inside yardline 61:
                ' the call stands unless the deficit is 1 or 2 with a rating above 50, which
                ' kicks. A deficit of exactly 3 inside yardline 3 instead goes to the coin flip
                ' below.
                If (Distance = 1 Or yardline = 1) And tempscorediff > 0 And yardline < 61 Then
                    If tempscorediff < 3 And longestFG > 50 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline < 3 And tempscorediff = 3 Then
                        'Down by 3 inside the 3: sometimes go for it
                        Dim goforit As Integer = Dice.Next(1, 3)
                        ' goforit is only compared with 2. A called RUN with vrdSTAR under 80
                        ' kicks when goforit is 2. A RUN with vrdSTAR 80 or more, or any other
                        ' call, falls to the vpdSTAR test, so RUN with vrdSTAR 85 and vpdSTAR 70
                        ' still flips the coin. The kick is forced only when both numbers reach
                        ' 80, and CInt fails if either label is not a number.
                        If hcpuspecplaystyle = "RUN" And CInt(vrdSTAR.Text) < 80 Then
                            If goforit = 2 Then
                                hcpuspecplaystyle = "FIELD GOAL"
                            Else
                                'Keep the run play called earlier
                            End If
                        ElseIf CInt(vpdSTAR.Text) < 80 Then
                            If goforit = 2 Then
                                hcpuspecplaystyle = "FIELD GOAL"
                            Else
                                'Keep the pass play called earlier
                            End If
                        Else
                            hcpuspecplaystyle = "FIELD GOAL"
                        End If
                    Else
                        'Keep the play called earlier
                    End If
                Else
                    ' Otherwise the first matching test wins, in this order: keep-the-call windows
                    ' by clock and deficit, then a kick at any yardline under 64 with a rating
                    ' above 38, a late close-game keep, the generic kick tests, and finally a
                    ' punt. Example: trailing by 2 at 1:00 at yardline 50 with rating 30 misses
                    ' the kick test and keeps the call at the late close-game test.
                    If (Timesb.Text = "10:00" Or Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15") And tempscorediff > 12 And yardline < 51 And Distance < 11 Then
                        'Keep the play called earlier
                    ElseIf (Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00") And tempscorediff > 8 And tempscorediff < 30 Then
                        'Keep the play called earlier
                    ElseIf (Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And tempscorediff > 3 And tempscorediff < 30 Then
                        'Keep the play called earlier
                    ElseIf Distance < 15 And tempscorediff > 27 And yardline < 50 Then
                        'Keep the play called earlier
                    ElseIf yardline < 64 And longestFG > 38 Then
                        ' This kick test sits ahead of the late close-game keep, so a rating above
                        ' 38 kicks at yardline 50 even when trailing by 2 at 1:00.
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And tempscorediff < 4 And tempscorediff > 0 And yardline > 41 Then
                        'Keep the play called earlier
                    ElseIf yardline > 39 And longestFG > 32 Then
                        ' From here on the quarter uses the same generic kick tests as the first
                        ' quarter.
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline > 36 And longestFG > 38 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline <= 37 Then
                        hcpuspecplaystyle = "FIELD GOAL"
                    Else
                        ' Late in the game, trailing by 1 to 16 at yardline 38 to 41 keeps the
                        ' call instead of punting.
                        If (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And tempscorediff > 0 And tempscorediff < 17 And yardline > 37 And yardline < 42 Then
                            'Keep the play called earlier
                        Else
                            'Go for the punt in all other cases
                            hcpuspecplaystyle = "PUNT"
                        End If
                    End If
                End If
                ' Runs after all fourth-quarter choices: a lead at 0:15 on fourth down kneels.
                ' This covers the down that the earlier kneel block skips.
                If hscore > vscore And Timesb.Text = "0:15" Then hcpuspecplaystyle = "QBKNEEL"
            Else 'overtime end game decisions
                ' Any other quarter value, such as 5 or 7 and up; 6 was handled with the second
                ' quarter. When trailing: keep the call beyond yardline 46, and at 41 to 46 kick
                ' only with a rating above 38 and Distance above 2.
                If hscore < vscore Then
                    If yardline > 46 Then
                        'Keep the play called earlier
                    ElseIf yardline < 47 And yardline > 40 Then
                        If longestFG > 38 And Distance > 2 Then
                            hcpuspecplaystyle = "FIELD GOAL"
                        Else
                            'Keep the play called earlier
                        End If
                    ElseIf yardline < 41 And yardline > 34 Then
                        ' And binds tighter than Or, so this reads (rating above 32 And Distance
                        ' above 1) Or Distance above 9. At yardline 38 on fourth-and-10 it kicks
                        ' even with rating 0.
                        If longestFG > 32 And Distance > 1 Or Distance > 9 Then
                            hcpuspecplaystyle = "FIELD GOAL"
                        Else
                            'Keep the play called earlier
                        End If
                    ElseIf yardline < 35 And yardline > 32 Then
                        ' At yardline 33 or 34 it kicks with a rating above 50 and Distance above
                        ' 1, or with any rating once Distance is above 6.
                        If longestFG > 50 And Distance > 1 Or Distance > 6 Then
                            hcpuspecplaystyle = "FIELD GOAL"
                        Else
                            'Keep the play called earlier
                        End If
                    ElseIf yardline < 33 And yardline > 2 Then
                        ' Yardline 3 to 32 always kicks; yardline 1 or 2 keeps the call.
                        hcpuspecplaystyle = "FIELD GOAL"
                    Else
                        'Keep the play called earlier
                    End If
                Else
                    ' Tied or ahead: punt beyond yardline 46. At 42 to 46 punt unless it is
                    ' fourth-and-1. At 41 or less always kick.
                    If yardline > 46 Then
                        hcpuspecplaystyle = "PUNT"
                    ElseIf yardline < 47 And yardline > 41 Then
                        If Distance = 1 Then
                            'Keep the play called earlier
                        Else
                            hcpuspecplaystyle = "PUNT"
                        End If
                    Else
                        hcpuspecplaystyle = "FIELD GOAL"
                    End If
                End If

            End If
        Else
            ' Not fourth down: first or second down beyond yardline 97 always runs, overriding any
            ' kneel or special call from the steps above. Example: fourth quarter, ahead, 0:45,
            ' first down at yardline 98 gives RUN, not QBKNEEL.
            If Down < 3 Then
                If yardline > 97 Then
                    hcpuspecplaystyle = "RUN"
                End If
            End If
        End If


        If hcpuspecplaystyle = "QBKNEEL" Then
            ' The handlers are called directly, with Nothing for both the sender and the event
            ' arguments.
            QBKNEEL_Click(Nothing, Nothing)
        ElseIf hcpuspecplaystyle = "PUNT" Then
            ' Switches to TabPage3 and TabPage6 and refreshes both tab controls before the kicker
            ' lists are filled.
            TabControl1.SelectedTab = TabPage3
            TabControl2.SelectedTab = TabPage6
            TabControl1.Refresh()
            TabControl2.Refresh()
            ' playerchooser gets the display value of column 3 of TeamSelect.hKdata for each
            ' healthy kicker, in kicker order 1 to 5. Injured kickers are left out, and the list
            ' can end up empty.
            playerchooser.Items.Clear()
            For represent = 0 To 4 Step 1
                Select Case represent
                    Case = 0
                        If hK1injured = False Then playerchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 1
                        If hK2injured = False Then playerchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 2
                        If hK3injured = False Then playerchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 3
                        If hK4injured = False Then playerchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 4
                        If hK5injured = False Then playerchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                End Select
            Next
            ' If hraw(416) matches a listed name, it is selected. Otherwise the healthy kicker
            ' with the largest value in slots 224, 233, 242, 251 and 260 is selected by his name
            ' in slots 223, 232, 241, 250 and 259. The strict > means the earlier kicker wins
            ' ties, and a kicker whose value is 0 or less is never picked.
            If playerchooser.Items.Contains(hraw(416)) Then
                playerchooser.SelectedItem = hraw(416)
            Else
                Dim longestkick As Integer = 0
                If hK1injured = False Then
                    If CInt(hraw(224)) > longestkick Then
                        longestkick = CInt(hraw(224))
                        playerchooser.SelectedItem = hraw(223)
                    End If
                End If
                If hK2injured = False Then
                    If CInt(hraw(233)) > longestkick Then
                        longestkick = CInt(hraw(233))
                        playerchooser.SelectedItem = hraw(232)
                    End If
                End If
                If hK3injured = False Then
                    If CInt(hraw(242)) > longestkick Then
                        longestkick = CInt(hraw(242))
                        playerchooser.SelectedItem = hraw(241)
                    End If
                End If
                If hK4injured = False Then
                    If CInt(hraw(251)) > longestkick Then
                        longestkick = CInt(hraw(251))
                        playerchooser.SelectedItem = hraw(250)
                    End If
                End If
                If hK5injured = False Then
                    If CInt(hraw(260)) > longestkick Then
                        longestkick = CInt(hraw(260))
                        playerchooser.SelectedItem = hraw(259)
                    End If
                End If
            End If
            ' FGchooser is rebuilt as a copy of playerchooser's names so that both lists hold the
            ' same healthy kickers when PUNT_Click runs.
            FGchooser.Items.Clear()
            For represent = 0 To playerchooser.Items.Count - 1 Step 1
                FGchooser.Items.Add(playerchooser.Items(represent))
            Next
            If FGchooser.Items.Contains(hraw(417)) Then
                FGchooser.SelectedItem = hraw(417)
            Else
                ' FGchooser holds only the healthy kickers copied from playerchooser. If all
                ' five are injured the list is empty and no entry is selected.
                If FGchooser.Items.Count > 0 Then FGchooser.SelectedIndex = 0
            End If
            ' Runs only after both lists and their selections are set.
            PUNT_Click(Nothing, Nothing)
        ElseIf hcpuspecplaystyle = "FIELD GOAL" Then 'here we have a different routine altogether for a kicker being ready.
            TabControl1.SelectedTab = TabPage3
            TabControl2.SelectedTab = TabPage6
            TabControl1.Refresh()
            TabControl2.Refresh()
            ' FGchooser is filled with the same healthy-kicker names as in the punt branch.
            FGchooser.Items.Clear()
            For represent = 0 To 4 Step 1
                Select Case represent
                    Case = 0
                        If hK1injured = False Then FGchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 1
                        If hK2injured = False Then FGchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 2
                        If hK3injured = False Then FGchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 3
                        If hK4injured = False Then FGchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                    Case = 4
                        If hK5injured = False Then FGchooser.Items.Add(TeamSelect.hKdata(3, represent).Value)
                End Select
            Next
            ' FGstrength is the rating to beat. The band is chosen by yardline: under 23 uses each
            ' kicker's first rating slot with no range check, under 32 the second slot, and
            ' otherwise the third. The last two apply the 6-per-yard range penalty. These yardline
            ' bands are separate from the FGlength bands used in the fourth-down evaluation.
            Dim FGstrength As Integer = 0
            If yardline < 23 Then
                'The preferred field goal kicker is selected first; a stronger healthy kicker replaces him
                If hraw(223) = hraw(417) And hK1injured = False Then
                    FGstrength = CInt(hraw(225))
                    FGchooser.SelectedItem = hraw(223)
                ElseIf hraw(232) = hraw(417) And hK2injured = False Then
                    FGstrength = CInt(hraw(234))
                    FGchooser.SelectedItem = hraw(232)
                ElseIf hraw(241) = hraw(417) And hK3injured = False Then
                    FGstrength = CInt(hraw(243))
                    FGchooser.SelectedItem = hraw(241)
                ElseIf hraw(250) = hraw(417) And hK4injured = False Then
                    FGstrength = CInt(hraw(252))
                    FGchooser.SelectedItem = hraw(250)
                ElseIf hraw(259) = hraw(417) And hK5injured = False Then
                    FGstrength = CInt(hraw(261))
                    FGchooser.SelectedItem = hraw(259)
                End If
                ' Only a strictly greater rating replaces the current choice, so the hraw(417)
                ' kicker keeps the kick on a tie. Example: hraw(417) names kicker 1 rated 80 and
                ' kicker 3 is also rated 80, so kicker 1 stays; with kicker 3 at 81, kicker 3
                ' kicks.
                If hK1injured = False And CInt(hraw(225)) > FGstrength Then
                    FGstrength = CInt(hraw(225))
                    FGchooser.SelectedItem = hraw(223)
                End If
                If hK2injured = False And CInt(hraw(234)) > FGstrength Then
                    FGstrength = CInt(hraw(234))
                    FGchooser.SelectedItem = hraw(232)
                End If
                If hK3injured = False And CInt(hraw(243)) > FGstrength Then
                    FGstrength = CInt(hraw(243))
                    FGchooser.SelectedItem = hraw(241)
                End If
                If hK4injured = False And CInt(hraw(252)) > FGstrength Then
                    FGstrength = CInt(hraw(252))
                    FGchooser.SelectedItem = hraw(250)
                End If
                If hK5injured = False And CInt(hraw(261)) > FGstrength Then
                    FGstrength = CInt(hraw(261))
                    FGchooser.SelectedItem = hraw(259)
                End If
            ElseIf yardline < 32 Then
                ' DesFGDist is yardline + 17. Example: yardline 28 gives 45, so a kicker with
                ' range 42 and second-slot rating 75 scores 75 - 6*3 = 57.
                Dim DesFGDist As Integer = yardline + 17
                Dim yardsplacedunder As Integer = 0
                Dim calctemp As Integer = 0
                'The preferred field goal kicker is selected first; a stronger healthy kicker replaces him
                If hraw(223) = hraw(417) And hK1injured = False And hraw(228) <> "" Then
                    ' yardsplacedunder is how many yards the distance exceeds the kicker's range;
                    ' zero or negative means no penalty.
                    yardsplacedunder = DesFGDist - CInt(hraw(228))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(226)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(226))
                    End If
                    FGchooser.SelectedItem = hraw(223)
                ElseIf hraw(232) = hraw(417) And hK2injured = False And hraw(237) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(237))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(235)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(235))
                    End If
                    FGchooser.SelectedItem = hraw(232)
                ElseIf hraw(241) = hraw(417) And hK3injured = False And hraw(246) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(246))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(244)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(244))
                    End If
                    FGchooser.SelectedItem = hraw(241)
                ElseIf hraw(250) = hraw(417) And hK4injured = False And hraw(255) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(255))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(253)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(253))
                    End If
                    FGchooser.SelectedItem = hraw(250)
                ElseIf hraw(259) = hraw(417) And hK5injured = False And hraw(264) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(264))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(262)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(262))
                    End If
                    FGchooser.SelectedItem = hraw(259)
                End If
                ' Each healthy kicker with a filled range slot is then scored the same way,
                ' replacing the choice only when strictly higher.
                If hK1injured = False And hraw(228) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(228))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(226)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(226))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(223)
                    End If
                End If
                If hK2injured = False And hraw(237) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(237))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(235)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(235))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(232)
                    End If
                End If
                If hK3injured = False And hraw(246) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(246))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(244)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(244))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(241)
                    End If
                End If
                If hK4injured = False And hraw(255) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(255))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(253)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(253))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(250)
                    End If
                End If
                If hK5injured = False And hraw(264) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(264))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(262)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(262))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(259)
                    End If
                End If
            Else
                ' Yardline 32 and above uses the third rating slot. Example: yardline 40 gives 57
                ' yards, so a range of 50 and a rating of 65 give 65 - 6*7 = 23.
                Dim DesFGDist As Integer = yardline + 17
                Dim yardsplacedunder As Integer = 0
                Dim calctemp As Integer = 0
                'The preferred field goal kicker is selected first; a stronger healthy kicker replaces him
                If hraw(223) = hraw(417) And hK1injured = False And hraw(228) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(228))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(227)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(227))
                    End If
                    FGchooser.SelectedItem = hraw(223)
                ElseIf hraw(232) = hraw(417) And hK2injured = False And hraw(237) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(237))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(236)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(236))
                    End If
                    FGchooser.SelectedItem = hraw(232)
                ElseIf hraw(241) = hraw(417) And hK3injured = False And hraw(246) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(246))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(245)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(245))
                    End If
                    FGchooser.SelectedItem = hraw(241)
                ElseIf hraw(250) = hraw(417) And hK4injured = False And hraw(255) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(255))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(254)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(254))
                    End If
                    FGchooser.SelectedItem = hraw(250)
                ElseIf hraw(259) = hraw(417) And hK5injured = False And hraw(264) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(264))
                    If yardsplacedunder > 0 Then
                        FGstrength = CInt(hraw(263)) - 6 * yardsplacedunder
                    Else
                        FGstrength = CInt(hraw(263))
                    End If
                    FGchooser.SelectedItem = hraw(259)
                End If
                ' The same strictly-greater sweep over all healthy kickers follows, now with the
                ' long-range ratings.
                If hK1injured = False And hraw(228) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(228))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(227)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(227))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(223)
                    End If
                End If
                If hK2injured = False And hraw(237) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(237))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(236)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(236))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(232)
                    End If
                End If
                If hK3injured = False And hraw(246) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(246))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(245)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(245))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(241)
                    End If
                End If
                If hK4injured = False And hraw(255) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(255))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(254)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(254))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(250)
                    End If
                End If
                If hK5injured = False And hraw(264) <> "" Then
                    yardsplacedunder = DesFGDist - CInt(hraw(264))
                    If yardsplacedunder > 0 Then
                        calctemp = CInt(hraw(263)) - 6 * yardsplacedunder
                    Else
                        calctemp = CInt(hraw(263))
                    End If
                    If calctemp > FGstrength Then
                        FGstrength = calctemp
                        FGchooser.SelectedItem = hraw(259)
                    End If
                End If
            End If
            ' FIELDGOAL_Click runs with whatever FGchooser holds. If no kicker was listed, or no
            ' name matched, nothing is selected.
            FIELDGOAL_Click(Nothing, Nothing)
        Else

            ' Run and pass calls first set the Inbounds/OutofBounds pair, and the first matching
            ' test wins. Every branch sets both boxes, so nothing carries over from the previous
            ' snap. Home ahead in the fourth quarter with 9:00 or less checks Inbounds.
            If hscore > vscore And qtr = 4 And (Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                OutofBounds.Checked = False
                Inbounds.Checked = True
            ElseIf qtr = 2 And yardline < 51 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                Inbounds.Checked = False
                OutofBounds.Checked = True
            ElseIf qtr = 6 And yardline < 51 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                Inbounds.Checked = False
                OutofBounds.Checked = True
            ElseIf qtr = 4 And (hscore = vscore Or (hscore < vscore And hscore + 22 > vscore)) And (Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                Inbounds.Checked = False
                OutofBounds.Checked = True
            ElseIf qtr = 5 And OTends And (hscore = vscore Or (hscore < vscore And hscore + 16 > vscore)) And (Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                Inbounds.Checked = False
                OutofBounds.Checked = True
            Else
                ' No rule matched, so both boxes are cleared.
                Inbounds.Checked = False
                OutofBounds.Checked = False
            End If
            ' Only RUN goes to Hcpuruncoaching. SHORT, NORMAL, LONG, HAIL MARY and a call still
            ' "NULL" all go to Hcpupasscoaching.
            If hcpuspecplaystyle = "RUN" Then
                Hcpuruncoaching()
            Else
                Hcpupasscoaching()
            End If
        End If
    End Sub
End Class
