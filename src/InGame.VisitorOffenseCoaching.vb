' Decides the computer's call for the visiting offense on each snap and then starts that play. A
' first pass reads quarter, score margin (hscore minus vscore), down, yardline and the clock text
' in Timesb to set a broad style letter in vcpuplaystyle, or, near the end of a half, a special
' call directly in vcpuspecplaystyle. A second pass turns the letter into a concrete call with
' Dice rolls. When neither field is set, it draws instead from down-and-distance tables weighted
' by the team's pace value in vraw. Late-lead kneel rules and a fourth-down kick-or-go block run
' afterwards and may overwrite that call. The result goes to the kneel, punt or field-goal click
' handler, after the kicker lists are filled, or to the run or pass coaching routine after the
' sideline checkboxes are set.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Every path through the method ends in exactly one of QBKNEEL_Click, PUNT_Click,
    ''' FIELDGOAL_Click, Vcpuruncoaching or Vcpupasscoaching. The string "NULL" marks a choice not
    ''' made yet. Both fields are reset to it here because later stages test for that exact text. A
    ''' value left over from the previous snap would skip the dice tables and steer the dispatch at
    ''' the end.
    ''' </summary>
    Public Sub Vocoaching()
        ' Cleared on entry; nothing else in this method reads or sets it.
        timergotovoffense = False
        vcpuplaystyle = "NULL"
        vcpuspecplaystyle = "NULL"
        ' Quarters 1 and 3 have few rules, and 2 and 6-or-later share the end-of-half clock logic.
        ' Periods 4 and 5 use the score-and-clock table. A qtr of 0 or below, or above 100,
        ' matches no arm, so both fields stay "NULL" and the pace tables make the call.
        Select Case qtr
            Case 1
                ' On first or second down at yardline 2 or less the style becomes D, whose roll
                ' below returns RUN for rolls 1 to 99 outside the final-snap cases. Third and
                ' fourth down there stay "NULL" and go to the pace tables.
                If yardline <= 2 And Down < 3 Then
                    vcpuplaystyle = "D"
                Else
                    vcpuplaystyle = "NULL"
                End If
            ' Second quarter. Each clock test compares the exact text of Timesb, and the lists
            ' below step in 15-second units. A reading named in no list drops to the final Else
            ' and leaves the style "NULL". The goal-line test comes first, so it wins even at
            ' 0:15.
            Case 2
                If yardline <= 2 And Down < 3 Then
                    vcpuplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    ' Last listed reading of the half. The special calls set here pass the dice
                    ' stage untouched because vcpuplaystyle stays "NULL". The second stage lands
                    ' in its no-style branch, qtr 2 matches neither final-snap test there, and the
                    ' dice block is skipped since vcpuspecplaystyle is no longer "NULL". Example:
                    ' yardline 60 is not above 95 but is above 57, so FIELD GOAL; yardline 52
                    ' gives HAIL MARY; 40 gives QBKNEEL.
                    If yardline > 98 Then
                        vcpuplaystyle = "D"
                    ElseIf yardline > 95 Then
                        vcpuplaystyle = "C"
                    ElseIf yardline > 57 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 50 Then
                        vcpuspecplaystyle = "HAIL MARY"
                    Else
                        vcpuspecplaystyle = "QBKNEEL"
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or Down = 3 And hTOL = 0) Then
                    ' And binds tighter than Or, so the test above reads Down < 3 Or (Down = 3 And
                    ' hTOL = 0). Below yardline 30 the call is a kneel, and from 30 to 91 the
                    ' style is C. From 92 on it stays NULL, leaving the goal-line rule and pace
                    ' tables to decide.
                    If yardline < 30 Then
                        vcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline < 92 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And hTOL < 3 And (Down = 1 Or Down = 2 And hTOL < 2) Then
                    ' The test above parses as hTOL < 3 And (Down = 1 Or (Down = 2 And hTOL < 2)).
                    ' Example: second down with hTOL 2 fails and falls to the next arm, which also
                    ' lists 0:45 and gives C below yardline 65. Here, below 25 the call is a
                    ' kneel, 25 to 91 gives style C, and 92 on gives NULL.
                    If yardline < 25 Then
                        vcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline < 92 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                    ' Readings 0:45 and 0:30 appear again in this list, so they arrive here only
                    ' after the narrower tests above failed for that down and hTOL. Any reading
                    ' from 2:00 to 0:30 gives C below yardline 65 and NULL from 65 on.
                    If yardline < 65 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                Else
                    vcpuplaystyle = "NULL"
                End If
            Case 3
                ' Third quarter. The margin is hscore - vscore, so a negative value means the
                ' visitor leads. A lead of 35 or more forces D on downs 1 and 2; every other
                ' margin only applies the goal-line rule. A margin outside -1000 to 1000 matches
                ' neither arm and leaves NULL.
                Select Case hscore - vscore
                    Case -1000 To -35
                        If Down < 3 Then
                            vcpuplaystyle = "D"
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case -34 To 1000
                        If yardline <= 2 And Down < 3 Then
                            vcpuplaystyle = "D"
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                End Select
            Case 4 To 5
                ' Periods 4 and 5 share this table, keyed by margin: negative values are visitor
                ' leads, positive ones visitor deficits. Leads move toward style D as the clock
                ' runs down. Deficits use C, B and A depending on clock and down. A tie, or a
                ' deficit of 30 or more, leaves NULL for the pace tables.
                Select Case hscore - vscore
                    Case -1000 To -25
                        ' Visitor ahead by 25 or more: the style is D on every down and clock,
                        ' except third or fourth down while the clock reads 10:00 or more, which
                        ' stays NULL. Example: 3rd down at 11:30 gives NULL; 3rd down at 9:45
                        ' gives D.
                        If Down > 2 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            vcpuplaystyle = "NULL"
                        Else
                            vcpuplaystyle = "D"
                        End If
                    Case -24 To -17
                        ' Visitor ahead by 17 to 24. With 10:00 or more showing, the style stays
                        ' NULL on any down. From 9:45 to 6:00, third and fourth down stay NULL
                        ' while first and second get D. From 5:45 down every down gets D, as does
                        ' any reading missing from both lists.
                        If Timesb.Text <> "15:00" And Timesb.Text <> "14:45" And Timesb.Text <> "14:30" And Timesb.Text <> "14:15" And Timesb.Text <> "14:00" And Timesb.Text <> "13:45" And Timesb.Text <> "13:30" And Timesb.Text <> "13:15" And Timesb.Text <> "13:00" And Timesb.Text <> "12:45" And Timesb.Text <> "12:30" And Timesb.Text <> "12:15" And Timesb.Text <> "12:00" And Timesb.Text <> "11:45" And Timesb.Text <> "11:30" And Timesb.Text <> "11:15" And Timesb.Text <> "11:00" And Timesb.Text <> "10:45" And Timesb.Text <> "10:30" And Timesb.Text <> "10:15" And Timesb.Text <> "10:00" Then
                            If Down > 2 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                                vcpuplaystyle = "NULL"
                            Else
                                vcpuplaystyle = "D"
                            End If
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case -16 To -1
                        ' Visitor ahead by 1 to 16. Only readings from 5:45 to 0:15 can set a
                        ' style; earlier clocks leave NULL. Within that window, third and fourth
                        ' down from 5:45 to 3:00 stay NULL. Everything else gets D, including any
                        ' down from 2:45 on.
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            If Down > 2 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                                vcpuplaystyle = "NULL"
                            Else
                                vcpuplaystyle = "D"
                            End If
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case 0
                        vcpuplaystyle = "NULL"
                    Case 1 To 3
                        ' Visitor behind by 1 to 3: a style is set only on first or second down in
                        ' the last 3:00, B beyond yardline 60 and C otherwise. Example: 1st down
                        ' at 1:00 on yardline 70 gives B; the same snap at yardline 40 gives C;
                        ' 3rd down gives NULL.
                        If Down < 3 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                            If yardline > 60 Then
                                vcpuplaystyle = "B"
                            Else
                                vcpuplaystyle = "C"
                            End If
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case 4 To 7
                        ' Visitor behind by 4 to 7. From 2:45 on every down gets C. From 5:45 to
                        ' 3:00, first and second down get A and the others NULL. Earlier readings
                        ' leave NULL.
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuplaystyle = "C"
                        ElseIf Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Then
                            If Down < 3 Then
                                vcpuplaystyle = "A"
                            Else
                                vcpuplaystyle = "NULL"
                            End If
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case 8 To 10
                        ' Visitor behind by 8 to 10. Any down from 2:45 on gets C, as do first and
                        ' second down from 5:45 to 3:00. First and second down from 9:45 to 6:00
                        ' get B, and everything else is NULL.
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                            vcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                            vcpuplaystyle = "B"
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case 11 To 16
                        ' Visitor behind by 11 to 16: C on any down from 5:45 on. On first and
                        ' second down it is B from 9:45 to 6:00 and A from 15:00 to 10:00. Third
                        ' and fourth down before 5:45 stay NULL.
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then
                            vcpuplaystyle = "B"
                        ElseIf Down < 3 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            vcpuplaystyle = "A"
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case 17 To 29
                        ' Visitor behind by 17 to 29: C on any down from 9:45 on, B on first and
                        ' second down from 15:00 to 10:00, NULL otherwise.
                        If Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuplaystyle = "C"
                        ElseIf Down < 3 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            vcpuplaystyle = "B"
                        Else
                            vcpuplaystyle = "NULL"
                        End If
                    Case Else
                        ' A deficit of 30 or more, or a margin outside the listed ranges, sets no
                        ' style.
                        vcpuplaystyle = "NULL"
                End Select
            Case 6 To 100
                ' Periods 6 and later repeat the second-quarter logic with one change at 0:15: C
                ' starts above yardline 91 instead of 95. Example: yardline 93 at 0:15 gives C
                ' here but FIELD GOAL in the second quarter.
                If yardline <= 2 And Down < 3 Then
                    vcpuplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    If yardline > 98 Then
                        vcpuplaystyle = "D"
                    ElseIf yardline > 91 Then
                        vcpuplaystyle = "C"
                    ElseIf yardline > 57 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 50 Then
                        vcpuspecplaystyle = "HAIL MARY"
                    Else
                        vcpuspecplaystyle = "QBKNEEL"
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or Down = 3 And hTOL = 0) Then
                    If yardline < 30 Then
                        vcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline < 92 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And hTOL < 3 And (Down = 1 Or Down = 2 And hTOL < 2) Then
                    If yardline < 25 Then
                        vcpuspecplaystyle = "QBKNEEL"
                    ElseIf yardline < 92 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                    If yardline < 65 Then
                        vcpuplaystyle = "C"
                    Else
                        vcpuplaystyle = "NULL"
                    End If
                Else
                    vcpuplaystyle = "NULL"
                End If
        End Select
        ' Second stage: a style letter becomes a concrete call. Each letter tests the fourth
        ' quarter's 0:15 snap, then the 0:15 snap of a later period with OTends True, then every
        ' other snap. The two 0:15 cases share a margin table and roll only when the visitor
        ' trails by 9 or more. A rolls RUN on 1 to 33 and B on 1 to 25, both with SHORT, NORMAL
        ' and LONG above. C runs only on a roll of 1, and D almost always runs.
        If vcpuplaystyle = "A" Then
            ' Final snap of regulation, keyed on hscore - vscore. Trailing by 0 to 3 (tie
            ' included): FIELD GOAL from yardline 56, otherwise HAIL MARY. Trailing by 4 to 8:
            ' NORMAL from 95, LONG from 85 to 94, HAIL MARY further back. Ahead: QBKNEEL. Trailing
            ' by more than 8: the normal roll for this letter. Example: down 6 at yardline 88
            ' gives LONG.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        ' The roll is drawn with Next(1, 101), and the arms below cover 1 to 101.
                        ' Beyond yardline 74, rolls under 98 are lowered by 5 and held at 1 or
                        ' more. This shifts weight from SHORT and NORMAL toward RUN while leaving
                        ' LONG rolls untouched. Example: a roll of 38 at yardline 80 becomes 33,
                        ' RUN instead of SHORT.
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        If yardline > 74 And cpudice < 98 Then
                            cpudice -= 5
                            If cpudice < 1 Then cpudice = 1
                        End If
                        Select Case cpudice
                            Case 1 To 33
                                vcpuspecplaystyle = "RUN"
                            Case 34 To 40
                                vcpuspecplaystyle = "SHORT"
                            Case 41 To 97
                                vcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends = True And Timesb.Text = "0:15" Then
                ' The same margin table applies to the last snap of a period past the fourth, but
                ' only while OTends is True. With OTends False, the 0:15 snap of such a period
                ' uses the ordinary roll.
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        If yardline > 74 And cpudice < 98 Then
                            cpudice -= 5
                            If cpudice < 1 Then cpudice = 1
                        End If
                        Select Case cpudice
                            Case 1 To 33
                                vcpuspecplaystyle = "RUN"
                            Case 34 To 40
                                vcpuspecplaystyle = "SHORT"
                            Case 41 To 97
                                vcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                'Pass
                Dim cpudice As Integer = Dice.Next(1, 101)
                If yardline > 74 And cpudice < 98 Then
                    cpudice -= 5
                    If cpudice < 1 Then cpudice = 1
                End If
                Select Case cpudice
                    Case 1 To 33
                        vcpuspecplaystyle = "RUN"
                    Case 34 To 40
                        vcpuspecplaystyle = "SHORT"
                    Case 41 To 97
                        vcpuspecplaystyle = "NORMAL"
                    Case 98 To 101
                        vcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf vcpuplaystyle = "B" Then
            ' Style B uses the same end-of-game table and yardline shift as A but a smaller RUN
            ' band: 1 to 25 RUN, 26 to 32 SHORT, 33 to 97 NORMAL, 98 and up LONG. Example: a roll
            ' of 30 at yardline 80 becomes 25, RUN.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        If yardline > 74 And cpudice < 98 Then
                            cpudice -= 5
                            If cpudice < 1 Then cpudice = 1
                        End If
                        Select Case cpudice
                            Case 1 To 25
                                vcpuspecplaystyle = "RUN"
                            Case 26 To 32
                                vcpuspecplaystyle = "SHORT"
                            Case 33 To 97
                                vcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends = True And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        If yardline > 74 And cpudice < 98 Then
                            cpudice -= 5
                            If cpudice < 1 Then cpudice = 1
                        End If
                        Select Case cpudice
                            Case 1 To 25
                                vcpuspecplaystyle = "RUN"
                            Case 26 To 32
                                vcpuspecplaystyle = "SHORT"
                            Case 33 To 97
                                vcpuspecplaystyle = "NORMAL"
                            Case 98 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                'Pass
                Dim cpudice As Integer = Dice.Next(1, 101)
                If yardline > 74 And cpudice < 98 Then
                    cpudice -= 5
                    If cpudice < 1 Then cpudice = 1
                End If
                Select Case cpudice
                    Case 1 To 25
                        vcpuspecplaystyle = "RUN"
                    Case 26 To 32
                        vcpuspecplaystyle = "SHORT"
                    Case 33 To 97
                        vcpuspecplaystyle = "NORMAL"
                    Case 98 To 101
                        vcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf vcpuplaystyle = "C" Then
            ' Style C applies no yardline shift and gives RUN only on a roll of 1. The LONG band
            ' starts at 85 on the last regulation snap and at 95 on the last later-period snap
            ' with OTends True. On other snaps it starts at 83. Example: an ordinary snap rolling
            ' 84 gives LONG; the same roll on the final regulation snap gives NORMAL.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        Select Case cpudice
                            Case 1
                                vcpuspecplaystyle = "RUN"
                            Case 2 To 84
                                vcpuspecplaystyle = "NORMAL"
                            Case 85 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends = True And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        Select Case cpudice
                            Case 1
                                vcpuspecplaystyle = "RUN"
                            Case 2 To 94
                                vcpuspecplaystyle = "NORMAL"
                            Case 95 To 101
                                vcpuspecplaystyle = "LONG"
                        End Select
                End Select
            Else
                'Pass
                Dim cpudice As Integer = Dice.Next(1, 101)
                Select Case cpudice
                    Case 1
                        vcpuspecplaystyle = "RUN"
                    Case 2 To 82
                        vcpuspecplaystyle = "NORMAL"
                    Case 83 To 101
                        vcpuspecplaystyle = "LONG"
                End Select
            End If
        ElseIf vcpuplaystyle = "D" Then
            ' Style D has no yardline shift: RUN on 1 to 98 at either 0:15 snap and 1 to 99
            ' otherwise, SHORT on anything higher. The 0:15 margin table still comes first, so a
            ' visitor ahead kneels and one trailing by 0 to 3 gets FIELD GOAL or HAIL MARY.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        'Run
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        Select Case cpudice
                            Case 1 To 98
                                vcpuspecplaystyle = "RUN"
                            Case 99 To 101
                                vcpuspecplaystyle = "SHORT"
                        End Select
                End Select
            ElseIf qtr > 4 And OTends = True And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        'Run
                        Dim cpudice As Integer = Dice.Next(1, 101)
                        Select Case cpudice
                            Case 1 To 98
                                vcpuspecplaystyle = "RUN"
                            Case 99 To 101
                                vcpuspecplaystyle = "SHORT"
                        End Select
                End Select
            Else
                'Run
                Dim cpudice As Integer = Dice.Next(1, 101)
                Select Case cpudice
                    Case 1 To 99
                        vcpuspecplaystyle = "RUN"
                    Case 100 To 101
                        vcpuspecplaystyle = "SHORT"
                End Select
            End If
        Else
            ' No style letter. At either 0:15 snap the same margin table applies, but a deficit
            ' beyond 8 resets the call to NULL instead of rolling. That reset sends the snap into
            ' the pace tables below. On every other snap nothing is set here, so any special call
            ' from the first stage is kept.
            If qtr = 4 And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        vcpuspecplaystyle = "NULL"
                End Select
            ElseIf qtr > 4 And OTends = True And Timesb.Text = "0:15" Then
                Select Case hscore - vscore
                    Case 0 To 3
                        If yardline >= 56 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case 4 To 8
                        If yardline >= 95 Then
                            vcpuspecplaystyle = "NORMAL"
                        ElseIf yardline >= 85 Then
                            vcpuspecplaystyle = "LONG"
                        Else
                            vcpuspecplaystyle = "HAIL MARY"
                        End If
                    Case Is < 0
                        vcpuspecplaystyle = "QBKNEEL"
                    Case Else
                        vcpuspecplaystyle = "NULL"
                End Select
            Else
                '50-50
            End If
            ' Reached only without a style letter, and entered only while no call exists, so
            ' end-of-half calls from the first stage pass through untouched.
            If vcpuspecplaystyle = "NULL" Then
                Dim cpudice As Integer = Dice.Next(1, 101)
                ' Unlike the letter rolls, this shift lowers every roll by 10, high ones included,
                ' with a floor of 1. Example: a roll of 100 at yardline 80 becomes 90, so the
                ' short-yardage table returns NORMAL instead of LONG.
                If yardline > 74 Then
                    cpudice -= 10
                    If cpudice < 1 Then cpudice = 1
                End If
                'Run/Pass for 50-50s and off of Coach A/B/C/D 
                'vcpuplaystyle holds the Team PlayStyle
                Dim oPACE As Integer = vraw(407)
                ' Weather adjustment for the slowest pace only: a -2 team is treated as -1 when
                ' temperature is under 25 or windnumber equals one of the listed values. Only the
                ' local copy changes; vraw(407) itself is untouched.
                If CInt(vraw(407)) = -2 Then
                    If temperature < 25 Or windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        oPACE = -1
                    End If
                End If
                ' Branch order matters. And binds tighter than Or, and these first two arms
                ' together take every first and second down (Distance under 20 or over 19, under 8
                ' or over 7). Later arms therefore see only third, fourth or out-of-range downs.
                ' Example: 2nd and 7 uses the short table, while 2nd and 8 and 1st and 20 use the
                ' long one.
                If Down = 1 And Distance < 20 Or Down = 2 And Distance < 8 Then
                    '1st or 2nd and Short
                    Select Case oPACE
                        ' Short-yardage early-down table. The RUN band shrinks with pace, from 72
                        ' rolls at 2 down to 33 at -2, while SHORT stays at one or two values and
                        ' LONG is only a roll of 100. Example: pace 0 rolling 53 gives SHORT;
                        ' beyond yardline 74 the same roll is lowered to 43, RUN.
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 72
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 73
                                    vcpuspecplaystyle = "SHORT"
                                Case 74 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 63
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 64
                                    vcpuspecplaystyle = "SHORT"
                                Case 65 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 52
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 53 To 54
                                    vcpuspecplaystyle = "SHORT"
                                Case 55 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 45
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 46 To 47
                                    vcpuspecplaystyle = "SHORT"
                                Case 48 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 33
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 34 To 35
                                    vcpuspecplaystyle = "SHORT"
                                Case 36 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 1 And Distance > 19 Or Down = 2 And Distance > 7 Then
                    ' Long-yardage early-down table with the same shape and a much smaller RUN
                    ' band: 31 rolls at pace 2, then 21, 13, 5, and 3 at pace -2. Example: 1st and
                    ' 25 at pace 0 rolling 14 gives SHORT, rolling 15 gives NORMAL.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 31
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 32
                                    vcpuspecplaystyle = "SHORT"
                                Case 33 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 21
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 22
                                    vcpuspecplaystyle = "SHORT"
                                Case 23 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 13
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 14
                                    vcpuspecplaystyle = "SHORT"
                                Case 15 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 5
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 6
                                    vcpuspecplaystyle = "SHORT"
                                Case 7 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 3
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 4
                                    vcpuspecplaystyle = "SHORT"
                                Case 5 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 4 And Distance = 1 Or Distancesb.Text = "G" And yardline = 99 Then
                    '4th and GOAL-LINE
                    Select Case oPACE
                        ' The test above parses as (Down 4 And Distance 1) Or (Distancesb showing
                        ' G And yardline 99). Since first and second downs were taken earlier, it
                        ' also catches third down showing G at yardline 99. Faster paces run more
                        ' often: RUN on 1 to 99 at pace 1 or 2, 1 to 97 at 0, and 1 to 96 at -1
                        ' and -2, SHORT otherwise.
                        Case 1 To 2
                            Select Case cpudice
                                Case 1 To 99
                                    vcpuspecplaystyle = "RUN"
                                Case 100 To 101
                                    vcpuspecplaystyle = "SHORT"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 97
                                    vcpuspecplaystyle = "RUN"
                                Case 98 To 101
                                    vcpuspecplaystyle = "SHORT"
                            End Select
                        Case -2 To -1
                            Select Case cpudice
                                Case 1 To 96
                                    vcpuspecplaystyle = "RUN"
                                Case 97 To 101
                                    vcpuspecplaystyle = "SHORT"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 3 Then
                    ' Third and 3 mixes RUN, SHORT and NORMAL with no LONG. RUN falls from 45
                    ' rolls at pace 2 to 5 at -2, SHORT takes the next 32 to 37 values, and NORMAL
                    ' takes the rest. Example: pace 0 rolling 30 gives SHORT.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 45
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 46 To 82
                                    vcpuspecplaystyle = "SHORT"
                                Case Else
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 35
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 36 To 67
                                    vcpuspecplaystyle = "SHORT"
                                Case 68 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 25
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 26 To 57
                                    vcpuspecplaystyle = "SHORT"
                                Case 58 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 10
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 11 To 45
                                    vcpuspecplaystyle = "SHORT"
                                Case 46 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 5
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 6 To 41
                                    vcpuspecplaystyle = "SHORT"
                                Case 42 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 2 Then
                    ' Third and 2: RUN takes 65, 50, 40, 30 and 20 rolls from pace 2 down to -2.
                    ' SHORT follows up to 95, 89, 80, 76 and 76, with NORMAL above. Example: pace
                    ' -1 rolling 50 gives SHORT.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 65
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 66 To 95
                                    vcpuspecplaystyle = "SHORT"
                                Case Else
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 50
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 51 To 89
                                    vcpuspecplaystyle = "SHORT"
                                Case 90 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 40
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 41 To 80
                                    vcpuspecplaystyle = "SHORT"
                                Case 81 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 30
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 31 To 76
                                    vcpuspecplaystyle = "SHORT"
                                Case 77 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 20
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 21 To 76
                                    vcpuspecplaystyle = "SHORT"
                                Case 77 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance = 1 Then
                    '3rd and one
                    Select Case oPACE
                        ' Third and 1 is mostly RUN, from 91 rolls at pace 2 to 65 at -2, with
                        ' small SHORT and NORMAL bands. Example: pace 0 rolling 80 gives SHORT,
                        ' but beyond yardline 74 that roll becomes 70 and gives RUN.
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 91
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 92 To 97
                                    vcpuspecplaystyle = "SHORT"
                                Case 98 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 85
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 86 To 97
                                    vcpuspecplaystyle = "SHORT"
                                Case 98 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 75
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 76 To 90
                                    vcpuspecplaystyle = "SHORT"
                                Case 91 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 70
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 71 To 88
                                    vcpuspecplaystyle = "SHORT"
                                Case 89 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 65
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 66 To 87
                                    vcpuspecplaystyle = "SHORT"
                                Case 88 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance > 3 And Distance < 7 Or Distancesb.Text = "G" And yardline > 94) Then
                    ' Third and 4 to 6, or third down with Distancesb showing G beyond yardline
                    ' 94; the test parses as Down 3 And ((Distance 4 to 6) Or (G And yardline >
                    ' 94)). It is mostly NORMAL. RUN falls from 15 rolls at pace 2 to 1 at -2,
                    ' SHORT is a single value, and LONG is only 100.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 15
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 16
                                    vcpuspecplaystyle = "SHORT"
                                Case 17 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 10
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 11
                                    vcpuspecplaystyle = "SHORT"
                                Case 12 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 5
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 6
                                    vcpuspecplaystyle = "SHORT"
                                Case 7 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 2
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 3
                                    vcpuspecplaystyle = "SHORT"
                                Case 4 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 2
                                    vcpuspecplaystyle = "SHORT"
                                Case 3 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 4 And (Distance = 2 Or Distance = 3) Then
                    ' Fourth and 2 or 3. RUN takes 80, 75, 70, 55 and 50 rolls from pace 2 down to
                    ' -2, then a small SHORT band, and NORMAL for the rest. Like every fourth-down
                    ' pick, this can still be replaced by the kick rules further down.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 80
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 81 To 85
                                    vcpuspecplaystyle = "SHORT"
                                Case 86 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 75
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 76 To 80
                                    vcpuspecplaystyle = "SHORT"
                                Case 81 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 70
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 71 To 78
                                    vcpuspecplaystyle = "SHORT"
                                Case 79 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1 To 55
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 56 To 75
                                    vcpuspecplaystyle = "SHORT"
                                Case 76 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1 To 50
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 51 To 65
                                    vcpuspecplaystyle = "SHORT"
                                Case 66 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance = 7 Or Distance = 8 Or Distance = 9) Then
                    ' Third and 7 to 9 has no SHORT option. RUN covers only the lowest 1 to 3
                    ' rolls and LONG only 100, with NORMAL in between.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 3
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 4 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 2
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 3 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -1
                            'Huddle on One Knee O
                            Select Case cpudice
                                Case 1
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -2
                            'Huddle on Two Knees O
                            Select Case cpudice
                                Case 1
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 2 To 99
                                    vcpuspecplaystyle = "NORMAL"
                                Case 100 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 3 And (Distance > 9 And Distance < 13 Or Distancesb.Text = "G" And yardline < 96) Then
                    ' Third and 10 to 12, or third down showing G below yardline 95 that no
                    ' earlier arm took; no running play here. NORMAL takes 85, 85, 79 and 72 rolls
                    ' for paces 2, 1, 0 and -1/-2. Example: third and goal from yardline 85 with
                    ' Distance 15 lands here, not in the 13-to-19 arm, because this test comes
                    ' first.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 85
                                    vcpuspecplaystyle = "NORMAL"
                                Case 86 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 85
                                    vcpuspecplaystyle = "NORMAL"
                                Case 86 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1 To 79
                                    vcpuspecplaystyle = "NORMAL"
                                Case 80 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                        Case -2 To -1
                            Select Case cpudice
                                Case 1 To 72
                                    vcpuspecplaystyle = "NORMAL"
                                Case 73 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 4 And (Distance > 3 And Distance < 7 Or Distancesb.Text = "G" And yardline < 98 And yardline > 95) Then
                    ' Fourth and 4 to 6, or fourth down showing G at yardline 96 or 97. Pace 0
                    ' runs only on a roll of 1, and paces -1 and -2 take NORMAL with no roll at
                    ' all.
                    Select Case oPACE
                        Case 2
                            'No Huddle O
                            Select Case cpudice
                                Case 1 To 20
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 21 To 22
                                    vcpuspecplaystyle = "SHORT"
                                Case 23 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 1
                            'Hurry-Up O
                            Select Case cpudice
                                Case 1 To 10
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 11
                                    vcpuspecplaystyle = "SHORT"
                                Case 12 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case 0
                            'Normal O
                            Select Case cpudice
                                Case 1
                                    'Run
                                    vcpuspecplaystyle = "RUN"
                                Case 2 To 101
                                    vcpuspecplaystyle = "NORMAL"
                            End Select
                        Case -2 To -1
                            vcpuspecplaystyle = "NORMAL"
                    End Select
                ElseIf Down = 3 And (Distance >= 13 And Distance <= 19) Then
                    ' Third and 13 to 19: one table for every pace from -2 to 2, NORMAL on 1 to 10
                    ' and LONG above. Any other pace value matches nothing and leaves NULL.
                    Select Case oPACE
                        Case -2 To 2
                            Select Case cpudice
                                Case 1 To 10
                                    vcpuspecplaystyle = "NORMAL"
                                Case 11 To 101
                                    vcpuspecplaystyle = "LONG"
                            End Select
                    End Select
                ElseIf Down = 3 And Distance > 19 Then
                    ' Third and 20 or more ignores pace: NORMAL on 1 or 2, LONG otherwise.
                    ' Example: a roll of 12 at yardline 80 is lowered to 2 and gives NORMAL.
                    Select Case cpudice
                        Case 1 To 2
                            vcpuspecplaystyle = "NORMAL"
                        Case 3 To 101
                            vcpuspecplaystyle = "LONG"
                    End Select
                ElseIf Down = 4 And (Distance = 7 Or Distance = 8 Or Distance = 9 Or Distancesb.Text = "G" And yardline < 96) Then
                    ' Fourth and 7 to 9, or fourth down showing G below yardline 96: an even split
                    ' regardless of pace, NORMAL on 1 to 50, LONG on 51 and up.
                    Select Case cpudice
                        Case 1 To 50
                            vcpuspecplaystyle = "NORMAL"
                        Case 51 To 101
                            vcpuspecplaystyle = "LONG"
                    End Select
                ElseIf Down = 4 And Distance >= 10 Then
                    ' Fourth and 10 or more: NORMAL only on 1 to 5. Example: a roll of 15 at
                    ' yardline 80 is lowered to 5 and gives NORMAL.
                    Select Case cpudice
                        Case 1 To 5
                            vcpuspecplaystyle = "NORMAL"
                        Case 6 To 101
                            vcpuspecplaystyle = "LONG"
                    End Select
                Else
                    ' Fallback for down-and-distance pairs no arm above takes, such as a Distance
                    ' of zero or less without G, or a Down outside 1 to 4. It gives RUN on 1 to
                    ' 55, SHORT on 56 to 63, NORMAL on 64 to 97 and LONG on 98 up.
                    Select Case cpudice
                        Case 1 To 55
                            'Run
                            vcpuspecplaystyle = "RUN"
                        Case 56 To 63
                            vcpuspecplaystyle = "SHORT"
                        Case 64 To 97
                            vcpuspecplaystyle = "NORMAL"
                        Case 98 To 101
                            vcpuspecplaystyle = "LONG"
                    End Select
                End If
            End If
        End If
        ' Kneel rules for a visitor lead in the fourth quarter on downs 1 to 3, applied after
        ' every pick above. Conditions loosen as the clock runs: 1:30 needs first down with hTOL
        ' 0, and 1:15 or 1:00 need first down with hTOL under 2. At 0:45 any first or second down
        ' qualifies, at 0:30 third down also does when hTOL is 0, and at 0:15 any of these downs
        ' does. Example: leading on 1st down at 1:15 with hTOL 1 gives QBKNEEL.
        If qtr = 4 And vscore > hscore And Down < 4 Then
            If Timesb.Text = "1:30" And Down = 1 And hTOL = 0 Then
                vcpuspecplaystyle = "QBKNEEL"
            ElseIf Timesb.Text = "1:15" And Down = 1 And hTOL < 2 Then
                vcpuspecplaystyle = "QBKNEEL"
            ElseIf Timesb.Text = "1:00" And Down = 1 And hTOL < 2 Then
                vcpuspecplaystyle = "QBKNEEL"
            ElseIf Timesb.Text = "0:45" And Down < 3 Then
                vcpuspecplaystyle = "QBKNEEL"
            ElseIf Timesb.Text = "0:30" And (Down < 3 Or Down = 3 And hTOL = 0) Then
                vcpuspecplaystyle = "QBKNEEL"
            ElseIf Timesb.Text = "0:15" Then
                vcpuspecplaystyle = "QBKNEEL"
            End If
        End If
        ' Fourth-down kick rules, evaluated after everything else so they may replace the pick
        ' with FIELD GOAL or PUNT. Where an arm below is empty, the pick from above stands and the
        ' offense goes for it. sccE is hscore - vscore, so a positive value is a visitor deficit.
        If Down = 4 Then
            Dim sccE As Integer = hscore - vscore
            ' highestaccuracy starts at 0 and only rises. Kickers whose adjusted figure is 0 or
            ' below never count. With every kicker injured or missing it stays 0, failing every
            ' accuracy test below.
            Dim FGaccuracy As Decimal = 0
            Dim highestaccuracy As Decimal = 0
            ' FGlength is the kick distance used for the accuracy lookups: 117 - yardline while
            ' vposssb is visible, yardline + 17 otherwise. Example: yardline 70 gives 47 with
            ' vposssb visible and 87 without.
            If vposssb.Visible = True Then
                FGlength = 100 - yardline + 17
            Else
                FGlength = yardline + 17
            End If
            ' Each of the five kickers has a block of nine vraw entries, this one 223 to 228 and
            ' the next starting at 232. A kicker counts only if not injured and its last entry,
            ' here vraw(228), is non-empty. That entry is a distance past which 6 points come off
            ' per extra yard. The first, second or third accuracy entry applies to kicks under 31,
            ' under 50, or 50 and up. Example: FGlength 45, vraw(226) 80 and vraw(228) 40 give 80
            ' - 6 * 5 = 50.
            If Not vK1injured Then
                If vraw(228) <> "" Then
                    If FGlength < 31 Then
                        FGaccuracy = vraw(225)
                    ElseIf FGlength < 50 Then
                        FGaccuracy = vraw(226)
                    Else
                        FGaccuracy = vraw(227)
                    End If
                    If vraw(228) < FGlength Then FGaccuracy -= 6 * (FGlength - CInt(vraw(228)))
                    If FGaccuracy > highestaccuracy Then highestaccuracy = FGaccuracy
                End If
            End If
            ' Kicker two repeats the rule on vraw(232) to vraw(237); kickers three to five follow
            ' at 241, 250 and 259. FGaccuracy is reassigned for each kicker, so only
            ' highestaccuracy carries over.
            If Not vK2injured Then
                If vraw(237) <> "" Then
                    If FGlength < 31 Then
                        FGaccuracy = vraw(234)
                    ElseIf FGlength < 50 Then
                        FGaccuracy = vraw(235)
                    Else
                        FGaccuracy = vraw(236)
                    End If
                    If vraw(237) < FGlength Then FGaccuracy -= 6 * (FGlength - CInt(vraw(237)))
                    If FGaccuracy > highestaccuracy Then highestaccuracy = FGaccuracy
                End If
            End If
            If Not vK3injured Then
                If vraw(246) <> "" Then
                    If FGlength < 31 Then
                        FGaccuracy = vraw(243)
                    ElseIf FGlength < 50 Then
                        FGaccuracy = vraw(244)
                    Else
                        FGaccuracy = vraw(245)
                    End If
                    If vraw(246) < FGlength Then FGaccuracy -= 6 * (FGlength - CInt(vraw(246)))
                    If FGaccuracy > highestaccuracy Then highestaccuracy = FGaccuracy
                End If
            End If
            If Not vK4injured Then
                If vraw(255) <> "" Then
                    If FGlength < 31 Then
                        FGaccuracy = vraw(252)
                    ElseIf FGlength < 50 Then
                        FGaccuracy = vraw(253)
                    Else
                        FGaccuracy = vraw(254)
                    End If
                    If vraw(255) < FGlength Then FGaccuracy -= 6 * (FGlength - CInt(vraw(255)))
                    If FGaccuracy > highestaccuracy Then highestaccuracy = FGaccuracy
                End If
            End If
            If Not vK5injured Then
                If vraw(264) <> "" Then
                    If FGlength < 31 Then
                        FGaccuracy = vraw(261)
                    ElseIf FGlength < 50 Then
                        FGaccuracy = vraw(262)
                    Else
                        FGaccuracy = vraw(263)
                    End If
                    If vraw(264) < FGlength Then FGaccuracy -= 6 * (FGlength - CInt(vraw(264)))
                    If FGaccuracy > highestaccuracy Then highestaccuracy = FGaccuracy
                End If
            End If
            ' Kick-or-go by period. Quarters 2 and 6 share one arm, and Case Else covers period 5,
            ' period 7 onward and any other value. In quarters 1 to 3, yardline 63 or beyond
            ' always kicks. Below that, a kick needs highestaccuracy above 32 under yardline 61,
            ' or above 38 under 64. Everything else punts.
            Select Case qtr
                Case 1
                    ' First quarter: on fourth and 1 while trailing between yardlines 51 and 62,
                    ' the empty arm keeps the pick from above. Example: yardline 62 with
                    ' highestaccuracy 35 otherwise fails all three kick tests and punts, since 62
                    ' is not under 61, 35 is not above 38, and 62 is below 63.
                    If Distance = 1 And sccE > 0 And yardline > 50 And yardline < 63 Then
                    ElseIf yardline < 61 And highestaccuracy > 32 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline < 64 And highestaccuracy > 38 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 63 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    Else
                        vcpuspecplaystyle = "PUNT"
                    End If
                Case 2, 6
                    ' Quarters 2 and 6 keep the pick on fourth and 3 or less while trailing
                    ' between yardlines 56 and 61. Otherwise they use the same kick thresholds as
                    ' quarter 1.
                    If Distance < 4 And sccE > 0 And yardline > 55 And yardline < 62 Then
                    ElseIf yardline < 61 And highestaccuracy > 32 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline < 64 And highestaccuracy > 38 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 63 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    Else
                        vcpuspecplaystyle = "PUNT"
                    End If
                Case 3
                    ' Third quarter adds two keep arms. One covers fourth down with under 15 to go
                    ' while trailing by 35 or more beyond yardline 50. The other covers fourth and
                    ' 1 while trailing between yardlines 51 and 60.
                    If Distance < 15 And sccE > 34 And yardline > 50 Then
                    ElseIf Distance = 1 And sccE > 0 And yardline > 50 And yardline < 61 Then
                    ElseIf yardline < 61 And highestaccuracy > 32 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline < 64 And highestaccuracy > 38 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 63 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    Else
                        vcpuspecplaystyle = "PUNT"
                    End If
                Case 4
                    ' Fourth quarter. The test parses as (Distance 1 Or yardline 99) And sccE > 0
                    ' And yardline > 39, meaning trailing on fourth and 1 or at yardline 99. A
                    ' deficit of 1 or 2 with highestaccuracy above 50 kicks, and a deficit of 3
                    ' beyond yardline 97 goes to the coin below. Any other case keeps the pick.
                    If (Distance = 1 Or yardline = 99) And sccE > 0 And yardline > 39 Then
                        If sccE < 3 And highestaccuracy > 50 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        ElseIf yardline > 97 And sccE = 3 Then
                            ' RanVal123 is drawn with Next(1, 3), and only the value 2 turns the
                            ' call into a field goal. A RUN pick with hrdSTAR under 80 takes the
                            ' first coin. Otherwise hpdSTAR under 80 takes the second, and with
                            ' neither the kick is certain. Both labels must hold numeric text for
                            ' CInt.
                            Dim RanVal123 As Integer = Dice.Next(1, 3)
                            If vcpuspecplaystyle = "RUN" And CInt(hrdSTAR.Text) < 80 Then
                                If RanVal123 = 2 Then
                                    vcpuspecplaystyle = "FIELD GOAL"
                                Else
                                    'Run
                                End If
                            ElseIf CInt(hpdSTAR.Text) < 80 Then
                                If RanVal123 = 2 Then
                                    vcpuspecplaystyle = "FIELD GOAL"
                                Else
                                    'Pass
                                End If
                            Else
                                vcpuspecplaystyle = "FIELD GOAL"
                            End If
                        Else
                            'COACHING
                        End If
                    ElseIf (Timesb.Text = "10:00" Or Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15") And sccE > 12 And yardline > 49 And Distance < 11 Then
                    ElseIf (Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00") And sccE > 8 And sccE < 30 Then
                    ElseIf (Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And sccE > 3 And sccE < 30 Then
                    ElseIf Distance < 15 And sccE > 27 And yardline > 50 Then
                    ElseIf yardline > 56 And highestaccuracy > 38 Then
                        ' A kick beyond yardline 56 needs highestaccuracy above 38 and is tried
                        ' only after four keep tests fail. Those are: 10:00 to 5:15 trailing by 13
                        ' or more beyond yardline 49 with under 11 to go; 5:00 to 4:00 trailing by
                        ' 9 to 29; 3:45 to 0:15 trailing by 4 to 29; and under 15 to go trailing
                        ' by 28 or more beyond yardline 50. Example: trailing by 10 at 3:00 keeps
                        ' the pick whatever the field position.
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And sccE < 4 And sccE > 0 And yardline < 59 Then
                    ElseIf yardline < 61 And highestaccuracy > 32 Then
                        ' Reached only after a 1-to-3-point deficit from 2:45 on below yardline 59
                        ' has kept the pick. From here the thresholds match quarters 1 to 3.
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline < 64 And highestaccuracy > 38 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    ElseIf yardline >= 63 Then
                        vcpuspecplaystyle = "FIELD GOAL"
                    Else
                        ' Instead of punting, a deficit of 1 to 16 from 2:45 on between yardlines
                        ' 59 and 62 keeps the pick.
                        If (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And sccE > 0 And sccE < 17 And yardline > 58 And yardline < 63 Then
                        Else
                            vcpuspecplaystyle = "PUNT"
                        End If
                    End If
                    ' Applied last in quarter 4, so a visitor lead at 0:15 always ends in a kneel
                    ' on fourth down, in line with the rule for downs 1 to 3.
                    If vscore > hscore And Timesb.Text = "0:15" Then vcpuspecplaystyle = "QBKNEEL"
                Case Else
                    ' Period 5 and 7 onward. While the visitor trails, nothing below yardline 54
                    ' or at 98 and beyond is changed. From 54 to 59 a kick needs highestaccuracy
                    ' above 38 and more than 2 to go. From 60 to 65 it needs above 32 with more
                    ' than 1 to go, or more than 9 to go. At 66 and 67 it needs above 50 with more
                    ' than 1, or more than 6, and 68 to 97 always kicks. Example: yardline 62, 4th
                    ' and 10, highestaccuracy 0 still kicks.
                    If vscore < hscore Then
                        If yardline < 54 Then
                        ElseIf yardline > 53 And yardline < 60 Then
                            If highestaccuracy > 38 And Distance > 2 Then
                                vcpuspecplaystyle = "FIELD GOAL"
                            Else
                            End If
                        ElseIf yardline > 59 And yardline < 66 Then
                            If highestaccuracy > 32 And Distance > 1 Or Distance > 9 Then
                                vcpuspecplaystyle = "FIELD GOAL"
                            Else
                            End If
                        ElseIf yardline > 65 And yardline < 68 Then
                            If highestaccuracy > 50 And Distance > 1 Or Distance > 6 Then
                                vcpuspecplaystyle = "FIELD GOAL"
                            Else
                            End If
                        ElseIf yardline > 67 And yardline < 98 Then
                            vcpuspecplaystyle = "FIELD GOAL"
                        Else
                        End If
                    Else
                        ' Visitor level or ahead: punt below yardline 54, and from 54 to 58 punt
                        ' unless it is fourth and 1, which keeps the pick. Kick from 59 on.
                        If yardline < 54 Then
                            vcpuspecplaystyle = "PUNT"
                        ElseIf yardline > 53 And yardline < 59 Then
                            If Distance = 1 Then
                            Else
                                vcpuspecplaystyle = "PUNT"
                            End If
                        Else
                            vcpuspecplaystyle = "FIELD GOAL"
                        End If
                    End If
            End Select
        Else
            ' Not fourth down: on first or second down below yardline 3 the call becomes RUN. This
            ' runs after the kneel rules, so it replaces a kneel chosen there too.
            If Down < 3 And yardline < 3 Then
                vcpuspecplaystyle = "RUN"
            Else
            End If
        End If
        ' Dispatch. The click handlers are called directly with Nothing for sender and event
        ' arguments, so they must not use either. Any call other than QBKNEEL, PUNT or FIELD GOAL
        ' reaches the run or pass routine at the end.
        If vcpuspecplaystyle = "QBKNEEL" Then
            Call QBKNEEL_Click(Nothing, Nothing)
        ElseIf vcpuspecplaystyle = "PUNT" Then
            TabControl1.SelectedTab = TabPage3
            TabControl2.SelectedTab = TabPage6 'clears
            TabControl1.Refresh()
            TabControl2.Refresh()
            ' The punt list is rebuilt on every punt, one entry per uninjured kicker. Each entry
            ' comes from column 3 of TeamSelect.vKdata at the kicker's row, 0 to 4 for kickers 1
            ' to 5.
            playerchooser.Items.Clear()
            For xa As Integer = 0 To 4
                Select Case xa
                    Case 0
                        If Not vK1injured Then playerchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 1
                        If Not vK2injured Then playerchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 2
                        If Not vK3injured Then playerchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 3
                        If Not vK4injured Then playerchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 4
                        If Not vK5injured Then playerchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                End Select
            Next
            Dim locprob As Integer
            ' Selection is vraw(416) if it is in the list. Otherwise it is the uninjured kicker
            ' with the highest entry among vraw(224), 233, 242, 251 and 260. Only a strictly
            ' higher value replaces the current one, so on a tie the earlier kicker stays. If
            ' every value is 0 or below, nothing is selected here. Example: values 70, 75, 75
            ' select kicker two.
            If playerchooser.Items.Contains(vraw(416)) Then
                playerchooser.SelectedItem = vraw(416)
            Else
                locprob = 0
                If Not vK1injured AndAlso CInt(vraw(224)) > locprob Then
                    locprob = vraw(224)
                    playerchooser.SelectedItem = vraw(223)
                End If
                If Not vK2injured AndAlso CInt(vraw(233)) > locprob Then
                    locprob = vraw(233)
                    playerchooser.SelectedItem = vraw(232)
                End If
                If Not vK3injured AndAlso CInt(vraw(242)) > locprob Then
                    locprob = vraw(242)
                    playerchooser.SelectedItem = vraw(241)
                End If
                If Not vK4injured AndAlso CInt(vraw(251)) > locprob Then
                    locprob = vraw(251)
                    playerchooser.SelectedItem = vraw(250)
                End If
                If Not vK5injured AndAlso CInt(vraw(260)) > locprob Then
                    locprob = vraw(260)
                    playerchooser.SelectedItem = vraw(259)
                End If
            End If
            ' FGchooser is rebuilt from the punt list and given a selection as well: vraw(417) if
            ' listed, otherwise the first entry. With every kicker injured the list is empty
            ' and no entry is selected.
            FGchooser.Items.Clear()
            For xa As Integer = 0 To playerchooser.Items.Count - 1
                FGchooser.Items.Add(playerchooser.Items(xa))
            Next
            If FGchooser.Items.Contains(vraw(417)) Then
                FGchooser.SelectedItem = vraw(417)
            Else
                If FGchooser.Items.Count > 0 Then FGchooser.SelectedIndex = 0
            End If
            Call PUNT_Click(Nothing, Nothing)
        ElseIf vcpuspecplaystyle = "FIELD GOAL" Then
            TabControl1.SelectedTab = TabPage3
            TabControl2.SelectedTab = TabPage6
            'clears
            TabControl1.Refresh()
            TabControl2.Refresh()
            ' The field-goal list is rebuilt the same way. Which kicker is then selected depends
            ' on yardline, in three bands: 88 and up, 69 to 87, and 68 and below.
            FGchooser.Items.Clear()
            For xa As Integer = 0 To 4
                Select Case xa
                    Case 0
                        If Not vK1injured Then FGchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 1
                        If Not vK2injured Then FGchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 2
                        If Not vK3injured Then FGchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 3
                        If Not vK4injured Then FGchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                    Case 4
                        If Not vK5injured Then FGchooser.Items.Add(TeamSelect.vKdata(3, xa).Value)
                End Select
            Next
            Dim locprob As Integer
            locprob = 0
            ' Beyond yardline 87 only each kicker's first accuracy entry is compared, and range is
            ' ignored. The kicker named by vraw(417) is taken first and seeds locprob. Another
            ' uninjured kicker replaces it only with a strictly higher figure, so the named kicker
            ' wins ties. Without a named match, locprob starts at 0.
            If yardline > 87 Then
                If vraw(223) = vraw(417) AndAlso Not vK1injured Then
                    locprob = vraw(225)
                    FGchooser.SelectedItem = vraw(223)
                ElseIf vraw(232) = vraw(417) AndAlso Not vK2injured Then
                    locprob = vraw(234)
                    FGchooser.SelectedItem = vraw(232)
                ElseIf vraw(241) = vraw(417) AndAlso Not vK3injured Then
                    locprob = vraw(243)
                    FGchooser.SelectedItem = vraw(241)
                ElseIf vraw(250) = vraw(417) AndAlso Not vK4injured Then
                    locprob = vraw(252)
                    FGchooser.SelectedItem = vraw(250)
                ElseIf vraw(259) = vraw(417) AndAlso Not vK5injured Then
                    locprob = vraw(261)
                    FGchooser.SelectedItem = vraw(259)
                End If
                ' Challengers: every uninjured kicker is compared, the named one included.
                ' Comparing the named kicker against its own figure changes nothing because the
                ' test is strictly greater.
                If Not vK1injured AndAlso CInt(vraw(225)) > locprob Then
                    locprob = vraw(225)
                    FGchooser.SelectedItem = vraw(223)
                End If
                If Not vK2injured AndAlso CInt(vraw(234)) > locprob Then
                    locprob = vraw(234)
                    FGchooser.SelectedItem = vraw(232)
                End If
                If Not vK3injured AndAlso CInt(vraw(243)) > locprob Then
                    locprob = vraw(243)
                    FGchooser.SelectedItem = vraw(241)
                End If
                If Not vK4injured AndAlso CInt(vraw(252)) > locprob Then
                    locprob = vraw(252)
                    FGchooser.SelectedItem = vraw(250)
                End If
                If Not vK5injured AndAlso CInt(vraw(261)) > locprob Then
                    locprob = vraw(261)
                    FGchooser.SelectedItem = vraw(259)
                End If
            ElseIf yardline > 68 Then
                ' For yardline 69 to 87, ydtG is 117 - yardline, giving 30 to 48 yards. The second
                ' accuracy entry is used, less 6 per yard beyond the kicker's range entry.
                ' Example: yardline 80 gives ydtG 37, so a kicker with range 35 and entry 85
                ' scores 85 - 12 = 73.
                Dim ydtG As Integer = (100 - yardline + 17)
                Dim accuracy As Integer = 0
                Dim tlocprob As Integer = 0
                ' The named kicker seeds locprob only if it is uninjured and its range entry is
                ' non-empty. The ElseIf chain stops at the first kicker whose entry equals
                ' vraw(417).
                If vraw(223) = vraw(417) AndAlso Not vK1injured AndAlso vraw(228) <> "" Then
                    accuracy = ydtG - CInt(vraw(228))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(226)) - (6 * accuracy)
                    Else
                        locprob = vraw(226)
                    End If
                    FGchooser.SelectedItem = vraw(223)
                ElseIf vraw(232) = vraw(417) AndAlso Not vK2injured AndAlso vraw(237) <> "" Then
                    accuracy = ydtG - CInt(vraw(237))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(235)) - (6 * accuracy)
                    Else
                        locprob = vraw(235)
                    End If
                    FGchooser.SelectedItem = vraw(232)
                ElseIf vraw(241) = vraw(417) AndAlso Not vK3injured AndAlso vraw(246) <> "" Then
                    accuracy = ydtG - CInt(vraw(246))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(244)) - (6 * accuracy)
                    Else
                        locprob = vraw(244)
                    End If
                    FGchooser.SelectedItem = vraw(241)
                ElseIf vraw(250) = vraw(417) AndAlso Not vK4injured AndAlso vraw(255) <> "" Then
                    accuracy = ydtG - CInt(vraw(255))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(253)) - (6 * accuracy)
                    Else
                        locprob = vraw(253)
                    End If
                    FGchooser.SelectedItem = vraw(250)
                ElseIf vraw(259) = vraw(417) AndAlso Not vK5injured AndAlso vraw(264) <> "" Then
                    accuracy = ydtG - CInt(vraw(264))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(262)) - (6 * accuracy)
                    Else
                        locprob = vraw(262)
                    End If
                    FGchooser.SelectedItem = vraw(259)
                End If
                ' Every uninjured kicker with a range entry is scored the same way. It takes the
                ' selection only if strictly above the current locprob, so with no named kicker a
                ' score of 0 or below never wins.
                If Not vK1injured AndAlso vraw(228) <> "" Then
                    accuracy = ydtG - CInt(vraw(228))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(226)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(226)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(223)
                    End If
                End If
                If Not vK2injured AndAlso vraw(237) <> "" Then
                    accuracy = ydtG - CInt(vraw(237))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(235)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(235)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(232)
                    End If
                End If
                If Not vK3injured AndAlso vraw(246) <> "" Then
                    accuracy = ydtG - CInt(vraw(246))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(244)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(244)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(241)
                    End If
                End If
                If Not vK4injured AndAlso vraw(255) <> "" Then
                    accuracy = ydtG - CInt(vraw(255))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(253)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(253)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(250)
                    End If
                End If
                If Not vK5injured AndAlso vraw(264) <> "" Then
                    accuracy = ydtG - CInt(vraw(264))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(262)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(262)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(259)
                    End If
                End If
            Else
                ' For yardline 68 and below, ydtG is 49 or more and the third accuracy entry is
                ' used with the same range penalty. Example: yardline 60 gives 57 yards, and a
                ' kicker with range 50 and entry 70 scores 70 - 42 = 28.
                Dim ydtG As Integer = (100 - yardline + 17)
                Dim accuracy As Integer = 0
                Dim tlocprob As Integer = 0
                If vraw(223) = vraw(417) And Not vK1injured And vraw(228) <> "" Then
                    accuracy = ydtG - CInt(vraw(228))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(227)) - (6 * accuracy)
                    Else
                        locprob = vraw(227)
                    End If
                    FGchooser.SelectedItem = vraw(223)
                ElseIf vraw(232) = vraw(417) And Not vK2injured And vraw(237) <> "" Then
                    accuracy = ydtG - CInt(vraw(237))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(236)) - (6 * accuracy)
                    Else
                        locprob = vraw(236)
                    End If
                    FGchooser.SelectedItem = vraw(232)
                ElseIf vraw(241) = vraw(417) And Not vK3injured And vraw(246) <> "" Then
                    accuracy = ydtG - CInt(vraw(246))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(245)) - (6 * accuracy)
                    Else
                        locprob = vraw(245)
                    End If
                    FGchooser.SelectedItem = vraw(241)
                ElseIf vraw(250) = vraw(417) And Not vK4injured And vraw(255) <> "" Then
                    accuracy = ydtG - CInt(vraw(255))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(254)) - (6 * accuracy)
                    Else
                        locprob = vraw(254)
                    End If
                    FGchooser.SelectedItem = vraw(250)
                ElseIf vraw(259) = vraw(417) And Not vK5injured And vraw(264) <> "" Then
                    accuracy = ydtG - CInt(vraw(264))
                    If accuracy > 0 Then
                        locprob = CInt(vraw(263)) - (6 * accuracy)
                    Else
                        locprob = vraw(263)
                    End If
                    FGchooser.SelectedItem = vraw(259)
                End If
                If Not vK1injured And vraw(228) <> "" Then
                    accuracy = ydtG - CInt(vraw(228))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(227)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(227)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(223)
                    End If
                End If
                If Not vK2injured And vraw(237) <> "" Then
                    accuracy = ydtG - CInt(vraw(237))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(236)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(236)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(232)
                    End If
                End If
                If Not vK3injured And vraw(246) <> "" Then
                    accuracy = ydtG - CInt(vraw(246))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(245)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(245)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(241)
                    End If
                End If
                If Not vK4injured And vraw(255) <> "" Then
                    accuracy = ydtG - CInt(vraw(255))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(254)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(254)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(250)
                    End If
                End If
                If Not vK5injured And vraw(264) <> "" Then
                    accuracy = ydtG - CInt(vraw(264))
                    If accuracy > 0 Then
                        tlocprob = CInt(vraw(263)) - (6 * accuracy)
                    Else
                        tlocprob = vraw(263)
                    End If
                    If tlocprob > locprob Then
                        locprob = tlocprob
                        FGchooser.SelectedItem = vraw(259)
                    End If
                End If
            End If
            ' If no kicker was named and none scored above 0, this code sets no selection before
            ' the handler runs.
            Call FIELDGOAL_Click(Nothing, Nothing)
        Else
            'No Punt N/A Field goal N/A
            'Outofbounds logic
            If vscore > hscore And qtr = 4 And (Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' Not a kick or kneel, so the sideline boxes are set first. With the visitor ahead
                ' in the fourth quarter from 9:00 on, Inbounds is checked and OutofBounds cleared.
                OutofBounds.Checked = False
                Inbounds.Checked = True
            ElseIf qtr = 2 And yardline > 49 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                '2:00 warning
                Inbounds.Checked = False
                ' Second quarter beyond yardline 49 from 3:00 on: OutofBounds checked, Inbounds
                ' cleared.
                OutofBounds.Checked = True
            ElseIf qtr = 6 And yardline > 49 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' Period 6 repeats the second-quarter rule.
                Inbounds.Checked = False
                OutofBounds.Checked = True
            ElseIf qtr = 4 And (hscore = vscore Or vscore < hscore And (vscore + 22) > hscore) And (Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' Fourth quarter from 6:00 on, tied or trailing by 1 to 21; the test parses as
                ' hscore = vscore Or (vscore < hscore And vscore + 22 > hscore). Example: visitor
                ' 10, home 28 gives 32 > 28, so OutofBounds. Visitor 6, home 28 gives 28 > 28
                ' false, so both boxes end cleared.
                Inbounds.Checked = False
                OutofBounds.Checked = True
            ElseIf qtr = 5 And OTends = True And (hscore = vscore Or vscore < hscore And (vscore + 16) > hscore) And (Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' Period 5 with OTends True uses the same test with a deficit under 16.
                Inbounds.Checked = False
                OutofBounds.Checked = True
            Else
                ' Every other situation clears both boxes, so a setting from an earlier snap does
                ' not carry over.
                Inbounds.Checked = False
                OutofBounds.Checked = False
            End If
            ' Only RUN goes to the run routine. Every other value, including NULL, SHORT, NORMAL,
            ' LONG and HAIL MARY, goes to Vcpupasscoaching.
            If vcpuspecplaystyle = "RUN" Then
                Call Vcpuruncoaching()
            Else
                Call Vcpupasscoaching()
            End If
        End If
    End Sub
End Class
