' Applies the two pre-snap penalties, false start and offsides, to the ball spot and drive state
' of the game form. Each routine uses whether vposssb is showing to choose which side is charged.
' It takes either a 5-yard loss or half the distance to the nearer goal line, logs the call to pbp
' and Gamesummary, adds to that side's penalty counters, and keeps yardline within 1 to 99. Both
' routines then adjust Distance and call Yardlinetoballon. Finally each sets nextPlayQBpicker, or
' for a covered line to gain, postpen1STDOWN.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Public Sub FalsestartENDaction()

        ' A speeed of exactly 1990 gets a 2.5 multiplier (4975) instead of 3 (5970); any other
        ' value is tripled.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3

        End If


        Dim penaltyloss As Integer = 0

        Dim offposs As Boolean
        ' A visible vposssb selects the v branch, which charges vpens, vpenyds and the vraw(27)
        ' name and lowers yardline; otherwise the h fields are charged and yardline rises.
        If vposssb.Visible = True Then
            offposs = True
        Else
            offposs = False
        End If

        'for converting penalty to a yard loss
        If offposs = True Then

            ' Inside the 10 the loss is half the distance to the 0 line, rounded down: yardline 7
            ' gives 3 and leaves the ball at 4, while 1 or less gives 0.
            If yardline <= 9 Then
                Select Case yardline
                    Case 8 To 9
                        penaltyloss = 4
                    Case 6 To 7
                        penaltyloss = 3
                    Case 4 To 5
                        penaltyloss = 2
                    Case 2 To 3
                        penaltyloss = 1
                    Case Else
                        penaltyloss = 0
                End Select
                pbp.Text = "That'll be half the distance to the goal."
                ' The summary uses priorside and prioryardline and Distancesb's current text, so
                ' it records the situation before this penalty is applied.
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & vraw(27) & " False start")

            Else
                penaltyloss = 5
                pbp.Text = "They'll back it up 5 yards."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & vraw(27) & " False start")


            End If
            pbp.Refresh()
            Gamesummary.Refresh()

            vpens = vpens + 1
            vpenyds += penaltyloss

            ' The clamp keeps the ball at 1 or higher, which matters only when yardline starts
            ' below 1.
            yardline = yardline - penaltyloss
            If yardline < 1 Then
                yardline = 1
            End If


        Else

            ' Mirror of the table above, measured from 100: yardline 93 is 7 from that end, so the
            ' loss is 3 and the ball moves to 96; 99 gives 0.
            If yardline >= 91 Then
                Select Case yardline
                    Case 91 To 92
                        penaltyloss = 4
                    Case 93 To 94
                        penaltyloss = 3
                    Case 95 To 96
                        penaltyloss = 2
                    Case 97 To 98
                        penaltyloss = 1
                    Case Else
                        penaltyloss = 0
                End Select

                pbp.Text = "That'll be half the distance to the goal."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & hraw(27) & " False start")

            Else
                penaltyloss = 5
                pbp.Text = "They'll back it up 5 yards."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & hraw(27) & " False start")


            End If

            pbp.Refresh()
            Gamesummary.Refresh()


            hpens = hpens + 1
            hpenyds += penaltyloss

            yardline = yardline + penaltyloss
            If yardline > 99 Then
                yardline = 99
            End If
        End If
        'set the distance to the new penalty distance. 

        ' In goal-to-go (-1) the label keeps "G" and Distance stays -1.
        If Distance <> -1 Then Distance = Distance + penaltyloss
        ' Outside goal-to-go the label takes the longer distance, so 2nd and 10 with a 5-yard
        ' false start becomes 2nd and 15 on the same down.
        If Distancesb.Text <> "G" Then
            Distancesb.Text = Distance
        End If

        Yardlinetoballon()


        ' Set unconditionally, because a false start changes neither Down nor any first-down state
        ' here.
        nextPlayQBpicker = True


    End Sub

    ''' <summary>
    ''' The side test is the reverse of FalsestartENDaction's: the v side is charged when vposssb is
    ''' hidden, and Distance shrinks instead of growing.
    ''' </summary>
    Public Sub OffsidesPREendaction()

        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3

        End If

        Dim penaltyloss As Integer = 0
        Dim offposs As Boolean
        If vposssb.Visible = False Then
            offposs = True
        Else
            offposs = False
        End If

        'for converting penalty to a yard loss
        If offposs = True Then

            If yardline <= 9 Then
                Select Case yardline
                    Case 8 To 9
                        penaltyloss = 4
                    Case 6 To 7
                        penaltyloss = 3
                    Case 4 To 5
                        penaltyloss = 2
                    Case 2 To 3
                        penaltyloss = 1
                    Case Else
                        penaltyloss = 0
                End Select
                pbp.Text = "That'll be half the distance to the goal."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & vraw(27) & " Offsides")

            Else
                penaltyloss = 5
                pbp.Text = "They'll move it up 5 yards."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & vraw(27) & " Offsides")


            End If
            pbp.Refresh()
            Gamesummary.Refresh()

            vpens = vpens + 1
            vpenyds += penaltyloss

            yardline = yardline - penaltyloss
            If yardline < 1 Then
                yardline = 1
            End If

        Else
            If yardline >= 91 Then
                Select Case yardline
                    Case 91 To 92
                        penaltyloss = 4
                    Case 93 To 94
                        penaltyloss = 3
                    Case 95 To 96
                        penaltyloss = 2
                    Case 97 To 98
                        penaltyloss = 1
                    Case Else
                        penaltyloss = 0
                End Select
                pbp.Text = "That'll be half the distance to the goal."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & hraw(27) & " Offsides")

            Else
                penaltyloss = 5
                pbp.Text = "They'll move it up 5 yards."
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text + YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & hraw(27) & " Offsides")


            End If

            pbp.Refresh()
            Gamesummary.Refresh()

            hpens = hpens + 1
            hpenyds += penaltyloss

            yardline = yardline + penaltyloss
            If yardline > 99 Then
                yardline = 99
            End If
        End If

        ' 3rd and 8 with a 5-yard offsides becomes 3rd and 3, and 3rd and 5 reaches 0, which the
        ' check below treats as a first down.
        If Distance <> -1 Then Distance = Distance - penaltyloss
        ' The ball is redrawn before the first-down check, so it moves even when the penalty
        ' covers the distance.
        Yardlinetoballon()

        If Distancesb.Text <> "G" Then
            ' Zero or less means the yards to gain are used up, so postpen1STDOWN is set instead,
            ' and neither the label nor nextPlayQBpicker is touched here.
            If Distance <= 0 Then
                postpen1STDOWN = True
            Else
                Distancesb.Text = Distance
                nextPlayQBpicker = True
            End If
        Else
            ' With G showing, the first-down check is skipped and only the next-play flag is set.
            nextPlayQBpicker = True
        End If

    End Sub

End Class
