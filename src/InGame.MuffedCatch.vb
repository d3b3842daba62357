' Resolves a muffed catch on a free kick or punt. It first credits the catch attempt to the
' receiving side's kick-return or punt-return grid, then flips a two-way random draw to decide
' whether the receiving side keeps the ball or the kicking side recovers it. Each outcome writes
' the play-by-play text and two Gamesummary lines, and sets possession, ball spot and distance.
' The method reads form state prepared before it runs (puntORsafety, kickreturner, fumbleretainer,
' puntlength, priorside, prioryardline, vposssb). It ends by resetting to first down and running
' the clock and end-of-half checks.
Imports System.Math
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Sub SafetypuntmuffENDaction()
        ' Next's upper bound is exclusive, so fumb is 1 or 2 with equal odds: 1 means the
        ' receiving side keeps the ball, 2 means the kicking side recovers.
        Dim fumb As Integer = Dice.Next(1, 3)


        ' This is an exact string match; any other puntORsafety text takes the punt-return branch
        ' further down.
        If puntORsafety = "sends the free kick" Then
            ' A visible vposssb means the visitors kicked, so the home side's return grid is
            ' credited.
            If vposssb.Visible = True Then
                ' Only the kickoff count rises, because the muff leaves the touchback count
                ' unchanged.
                KickerCount("v", "KO")


                ' Each grid keeps two returner rows, with the name in column 0 and the count in
                ' column 1. A name that matches either row only has column 1 raised by one.
                If kickreturner = hKRdata(0, 0).Value Then
                    hKRdata(1, 0).Value = hKRdata(1, 0).Value + 1
                ElseIf kickreturner = hKRdata(0, 1).Value Then
                    hKRdata(1, 1).Value = hKRdata(1, 1).Value + 1
                Else
                    ' A new returner goes into row 0 when that row's count cell is not numeric,
                    ' which means it is still empty. Otherwise the returner goes into row 1 with
                    ' its counts set to 1, 0, 0, 0, whether or not row 1 already holds someone.
                    If IsNumeric(hKRdata(1, 0).Value) = False Then
                        hKRdata(0, 0).Value = kickreturner
                        hKRdata(1, 0).Value = 1
                        hKRdata(2, 0).Value = 0
                        hKRdata(3, 0).Value = 0
                        hKRdata(4, 0).Value = 0
                    Else
                        hKRdata(0, 1).Value = kickreturner
                        hKRdata(1, 1).Value = 1
                        hKRdata(2, 1).Value = 0
                        hKRdata(3, 1).Value = 0
                        hKRdata(4, 1).Value = 0
                    End If
                End If
                hKRdata.Refresh()
            Else

                ' The home side kicked, so the visitors' kick-return grid is credited instead.
                KickerCount("h", "KO")


                ' Same two-row placement rule as hKRdata. Only the count in column 1
                ' changes.
                If kickreturner = vKRData(0, 0).Value Then
                    vKRData(1, 0).Value = vKRData(1, 0).Value + 1
                    vKRData(2, 0).Value = vKRData(2, 0).Value + 0
                    vKRData(3, 0).Value = vKRData(3, 0).Value + 0
                    vKRData(4, 0).Value = vKRData(4, 0).Value + 0
                ElseIf kickreturner = vKRData(0, 1).Value Then
                    vKRData(1, 1).Value = vKRData(1, 1).Value + 1
                    vKRData(2, 1).Value = vKRData(2, 1).Value + 0
                    vKRData(3, 1).Value = vKRData(3, 1).Value + 0
                    vKRData(4, 1).Value = vKRData(4, 1).Value + 0
                Else
                    If IsNumeric(vKRData(1, 0).Value) = False Then
                        vKRData(0, 0).Value = kickreturner
                        vKRData(1, 0).Value = 1
                        vKRData(2, 0).Value = 0
                        vKRData(3, 0).Value = 0
                        vKRData(4, 0).Value = 0
                    Else
                        vKRData(0, 1).Value = kickreturner
                        vKRData(1, 1).Value = 1
                        vKRData(2, 1).Value = 0
                        vKRData(3, 1).Value = 0
                        vKRData(4, 1).Value = 0
                    End If
                End If
                vKRData.Refresh()
            End If

        Else
            ' Punts and other non-free kicks skip KickerCount, but they use the same two-row
            ' placement rule on the punt-return grids.
            If vposssb.Visible = True Then
                If kickreturner = hPRdata(0, 0).Value Then
                    hPRdata(1, 0).Value = hPRdata(1, 0).Value + 1
                ElseIf kickreturner = hPRdata(0, 1).Value Then
                    hPRdata(1, 1).Value = hPRdata(1, 1).Value + 1
                Else
                    If IsNumeric(hPRdata(1, 0).Value) = False Then
                        hPRdata(0, 0).Value = kickreturner
                        hPRdata(1, 0).Value = 1
                        hPRdata(2, 0).Value = 0
                        hPRdata(3, 0).Value = 0
                        hPRdata(4, 0).Value = 0
                    Else
                        hPRdata(0, 1).Value = kickreturner
                        hPRdata(1, 1).Value = 1
                        hPRdata(2, 1).Value = 0
                        hPRdata(3, 1).Value = 0
                        hPRdata(4, 1).Value = 0
                    End If
                End If
                hPRdata.Refresh()
            Else
                If kickreturner = vPRdata(0, 0).Value Then
                    vPRdata(1, 0).Value = vPRdata(1, 0).Value + 1
                ElseIf kickreturner = vPRdata(0, 1).Value Then
                    vPRdata(1, 1).Value = vPRdata(1, 1).Value + 1
                Else
                    If IsNumeric(vPRdata(1, 0).Value) = False Then
                        vPRdata(0, 0).Value = kickreturner
                        vPRdata(1, 0).Value = 1
                        vPRdata(2, 0).Value = 0
                        vPRdata(3, 0).Value = 0
                        vPRdata(4, 0).Value = 0
                    Else
                        vPRdata(0, 1).Value = kickreturner
                        vPRdata(1, 1).Value = 1
                        vPRdata(2, 1).Value = 0
                        vPRdata(3, 1).Value = 0
                        vPRdata(4, 1).Value = 0
                    End If
                End If
                vPRdata.Refresh()
            End If
        End If
        ' Outcome 1: the receiving side falls on its own muff and keeps possession.
        If fumb = 1 Then
            specialfumblekept()
            soundwhistle()

            If vposssb.Visible = True Then
                ' Possession goes to the home side here, so the home team's name from hraw(0) is
                ' shown.
                pbp.Text = "The " & hraw(0) & " recover the fumble..." & " " & fumbleretainer & " fell on top of it."
                If puntORsafety = "sends the free kick" Then
                    ' A free kick has no down or distance, so "- & --" stands where the
                    ' down-and-distance text would go.
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained by " & fumbleretainer)
                End If
                Timeforsum()
                ' Leader first: vscore 14 and hscore 7 give "14-7 " followed by vraw(27). A 7-7
                ' tie gives "7-7" with no suffix.
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                ' The header line names the team that now has the ball, followed by the clock text
                ' that Timeforsum has just set and the quarter.
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
            Else
                ' This is the mirror case: the home side kicked, and the visitors keep the ball.
                pbp.Text = "The " & vraw(0) & " recover the fumble..." & " " & fumbleretainer & " fell on top of it."
                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained by " & fumbleretainer)
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
            End If
            ' In this branch the ball spot is set before the possession call. The lost-ball branch
            ' makes the two calls in the opposite order.
            Yardlinetoballon()
            Distance = 10
            Distancesb.Text = Distance
            ' Possession goes to the side that did not kick, which is the home side when vposssb
            ' is visible.
            If vposssb.Visible = True Then
                BalltoHometeam()
            Else
                BalltoVisteam()
            End If
        Else
            ' Outcome 2: the kicking side recovers and takes the ball.
            specialfumblename()
            Soundscore()
            If vposssb.Visible = True Then
                ' The visitors kicked, so the visitors are announced as the recovering team.
                pbp.Text = "The " & vraw(0) & " recover the fumble! " & fumbleretainer & "!"
                If puntORsafety = "sends the free kick" Then
                    ' The returner was already placed in row 0 or row 1 above, so any name not in
                    ' row 0 has row 1's column 4 raised.
                    If kickreturner = hKRdata(0, 0).Value Then
                        hKRdata(4, 0).Value = hKRdata(4, 0).Value + 1
                    Else
                        hKRdata(4, 1).Value = hKRdata(4, 1).Value + 1
                    End If
                Else
                    If kickreturner = hPRdata(0, 0).Value Then
                        hPRdata(4, 0).Value = hPRdata(4, 0).Value + 1
                    Else
                        hPRdata(4, 1).Value = hPRdata(4, 1).Value + 1
                    End If
                End If
                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")

                ' The charge goes to the home side's hturn counter, because the home side muffed
                ' the kick.
                hturn = hturn + 1

                ' In this branch possession changes before Yardlinetoballon runs.
                BalltoVisteam()
                Yardlinetoballon()
                ' The goal-to-go test uses high yardlines for the visitors. For example, yardline
                ' 93 gives Distance -1 and shows "G", while 85 gives 10.
                If yardline < 90 Then
                    Distance = 10
                    Distancesb.Text = Distance.ToString
                    Distancesb.Refresh()
                Else
                    Distance = -1
                    Distancesb.Text = "G"
                    Distancesb.Refresh()
                End If
            Else
                ' The home side kicked and recovered, so the home team is announced.
                pbp.Text = "The " & hraw(0) & " recover the fumble! " & fumbleretainer & "!"

                If puntORsafety = "sends the free kick" Then
                    ' The same row rule applies on the visitors' grids: row 0 if its name matches,
                    ' otherwise row 1.
                    If kickreturner = vKRData(0, 0).Value Then
                        vKRData(4, 0).Value = vKRData(4, 0).Value + 1
                    Else
                        vKRData(4, 1).Value = vKRData(4, 1).Value + 1
                    End If
                Else
                    If kickreturner = vPRdata(0, 0).Value Then
                        vPRdata(4, 0).Value = vPRdata(4, 0).Value + 1
                    Else
                        vPRdata(4, 1).Value = vPRdata(4, 1).Value + 1
                    End If
                End If

                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")

                ' The visitors muffed the kick, so vturn is raised.
                vturn = vturn + 1

                BalltoHometeam()
                Yardlinetoballon()
                ' This is the mirror of the visitors' test. Yardline 8 gives goal to go ("G" and
                ' -1), while 25 gives 10.
                If yardline > 10 Then
                    Distance = 10
                    Distancesb.Text = Distance.ToString
                    Distancesb.Refresh()
                Else
                    Distance = -1
                    Distancesb.Text = "G"
                    Distancesb.Refresh()
                End If
            End If

        End If
        ' Both text areas are refreshed so that the new lines show before the timer delay starts.
        Gamesummary.Refresh()
        pbp.Refresh()
        ' Speed 1990 gives a 4975 ms delay (1990 × 2.5). Any other speed is tripled, so 1000 gives
        ' 3000. The product is a Double and is converted implicitly to the Integer Interval.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If

        ' Both outcomes give the team with the ball a fresh first down.
        Down = 1
        downsb.Text = Down
        downsb.Refresh()
        ' The play is fully recorded and possession is set before Clock and Checkendhalfgame run,
        ' so those calls see the new possession and spot.
        Clock()
        Checkendhalfgame()
    End Sub

End Class
