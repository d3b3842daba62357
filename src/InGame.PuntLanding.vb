Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Resolves where a punt ends up, testing three cases in order: a touchback when yardline has
    ''' reached 100 or more or 0 or less, an out-of-bounds kick when puntoutofbounds is 1, and
    ''' otherwise a kick to a returner. yardline runs from 0 at the visitor goal to 100 at the home
    ''' goal, so visitor punts move it up and home punts move it down. The touchback and
    ''' out-of-bounds cases finish the change of possession here. The returner case only sets flags
    ''' and Timer3.Interval for code that runs afterwards.
    ''' </summary>
    Sub Punt_awayACTION()
        'This Sub performs the actual mechanics of punting the ball away.
        If yardline >= 100 Or yardline <= 0 Then
            'It is a touchback.
            pbp.Text = "...and it's into the end zone for a touchback."
            ' Touchback is tested first, so once yardline is at or past either goal line the kick
            ' is scored as a touchback, even if puntoutofbounds is 1.
            soundballhitswhistle()
            ' Refresh repaints the play-by-play label at once, so the touchback text shows before
            ' the summary and stat updates below run.
            pbp.Refresh()
            'Update the gamesummary...
            If vposssb.Visible = True Then
                'Visitor has the ball.
                If ballOnsb.Text = "50" Then
                    'The ball is at midfield.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & playerchooser.SelectedItem & " " & "punts " & (100 - (yardline - puntlength)) & " yards for a touchback" & " " & PRstyle)
                ElseIf ballonvsb.Visible = True Then
                    'The ball is on the v side.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & (100 - (yardline - puntlength)) & " yards for a touchback" & " " & PRstyle)
                Else
                    'The ball is on the h side.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & (100 - (yardline - puntlength)) & " yards for a touchback" & " " & PRstyle)
                End If
                ' Timeforsum() runs before timetosumm is read in the divider line below. The
                ' summary line just appended gives the punt as 100 minus the kick spot, where the
                ' kick spot is yardline - puntlength: kicked from 40 with puntlength 65, the ball
                ' lands at 105 and is logged as 60 yards.
                Timeforsum()
                ' The score is written leader first, followed by the leader's vraw(27) or
                ' hraw(27). For example, vscore 14 and hscore 7 gives "14-7 " plus vraw(27). A tie
                ' prints both scores with no name.
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                ' The divider closes this summary entry with hraw(0), the time text, the quarter
                ' and the score built above.
                Gamesummary.AppendText(Environment.NewLine + "--- " + hraw(0) + " @ " + timetosumm + " (" + qtr.ToString() + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                'Update the vPuntdata table.
                puntlength = (Val((80 - (yardline - puntlength))))
                ' puntlength was just rewritten to 80 minus the kick spot, so the credited yards
                ' run to the 20 where the receiving side starts: kicked from 40, the punter gets
                ' 40 yards. Rows 0 to 3 are matched by the punter's name in column 0, and any
                ' other name falls through to row 4 without a name check.
                If vPuntdata(0, 0).Value = playerchooser.SelectedItem Then
                    ' Column 2 holds total yards, column 3 the average and column 4 the long.
                    ' Column 1 is only read, so the average divides by whatever punt count it
                    ' already holds.
                    vPuntdata(2, 0).Value = CInt(vPuntdata(2, 0).Value) + puntlength
                    ' The average is total divided by count, turned to text through Val and cut to
                    ' four characters. For example, 130 over 3 gives 43.333... and is shown as
                    ' 43.3.
                    vPuntdata(3, 0).Value = Strings.Left(Val((CInt(vPuntdata(2, 0).Value) / CInt(vPuntdata(1, 0).Value))), 4)
                    ' The long only changes when this punt is strictly longer than the stored
                    ' value, so a tie leaves it as it is.
                    If CInt(vPuntdata(4, 0).Value) < puntlength Then vPuntdata(4, 0).Value = puntlength
                ElseIf vPuntdata(0, 1).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 1).Value = CInt(vPuntdata(2, 1).Value) + puntlength
                    vPuntdata(3, 1).Value = Strings.Left(Val((CInt(vPuntdata(2, 1).Value) / CInt(vPuntdata(1, 1).Value))), 4)
                    If CInt(vPuntdata(4, 1).Value) < puntlength Then vPuntdata(4, 1).Value = puntlength
                ElseIf vPuntdata(0, 2).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 2).Value = CInt(vPuntdata(2, 2).Value) + puntlength
                    vPuntdata(3, 2).Value = Strings.Left(Val((CInt(vPuntdata(2, 2).Value) / CInt(vPuntdata(1, 2).Value))), 4)
                    If CInt(vPuntdata(4, 2).Value) < puntlength Then vPuntdata(4, 2).Value = puntlength
                ElseIf vPuntdata(0, 3).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 3).Value = CInt(vPuntdata(2, 3).Value) + puntlength
                    vPuntdata(3, 3).Value = Strings.Left(Val((CInt(vPuntdata(2, 3).Value) / CInt(vPuntdata(1, 3).Value))), 4)
                    If CInt(vPuntdata(4, 3).Value) < puntlength Then vPuntdata(4, 3).Value = puntlength
                Else
                    vPuntdata(2, 4).Value = CInt(vPuntdata(2, 4).Value) + puntlength
                    vPuntdata(3, 4).Value = Strings.Left(Val((CInt(vPuntdata(2, 4).Value) / CInt(vPuntdata(1, 4).Value))), 4)
                    If CInt(vPuntdata(4, 4).Value) < puntlength Then vPuntdata(4, 4).Value = puntlength
                End If
                vPuntdata.Refresh()
                pbp.Refresh()
                'Change possession to home.
                yardline = 80
                ' Home takes over at its own 20: yardline 80 is set before Yardlinetoballon()
                ' runs, and BallOn is then set to 20 directly.
                Yardlinetoballon()
                BallOn = 20
                BalltoHometeam()
                ' Both touchback branches and both out-of-bounds branches reset to first and 10,
                ' writing the variables and the scoreboard text boxes alike.
                Down = 1
                downsb.Text = Down
                Distance = 10
                Distancesb.Text = Distance
                ' Clock() then Otcheckvposs() close the visitor's possession. The home branches
                ' close with Otcheckhposs() instead, matching the side that kicked.
                Clock()
                Otcheckvposs()
                'Time to change possessions.
            Else
                'Home team has the ball.
                'Update the gamesummary...
                If ballOnsb.Text = "50" Then
                    'The ball is at midfield.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & playerchooser.SelectedItem & " " & "punts " & (yardline + puntlength) & " yards for a touchback" & " " & PRstyle)
                ElseIf ballonvsb.Visible = True Then
                    'The ball is on the v side.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & (yardline + puntlength) & " yards for a touchback" & " " & PRstyle)
                Else
                    'The ball is on the h side.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & (yardline + puntlength) & " yards for a touchback" & " " & PRstyle)
                End If
                ' Home punted, so the kick spot is yardline + puntlength: kicked from 60 with
                ' puntlength 70, the ball lands at -10 and the summary above logs 60 yards.
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                ' This divider carries vraw(0) where the visitor branch uses hraw(0).
                Gamesummary.AppendText(Environment.NewLine + "--- " + vraw(0) + " @ " + timetosumm + " (" + qtr.ToString() + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                ' misco takes the landing point's distance past the goal off the punt, giving the
                ' kick spot, and 20 more is then removed so the credit ends at the 20. From 60
                ' with puntlength 70, misco is 70 - 10 = 60 and puntlength becomes 40. A landing
                ' exactly on 0 subtracts nothing.
                Dim misco As Integer = Val(puntlength - Math.Abs(yardline))
                puntlength = Val(misco - 20)
                ' hpuntyds adds the yards after puntlength is rewritten, so it gets 40 in that
                ' example, not 70.
                hpuntyds = hpuntyds + puntlength
                'Update the hpuntdata table.
                If hpuntdata(0, 0).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 0).Value = CInt(hpuntdata(2, 0).Value) + puntlength
                    hpuntdata(3, 0).Value = Strings.Left(Val((CInt(hpuntdata(2, 0).Value) / CInt(hpuntdata(1, 0).Value))), 4)
                    If CInt(hpuntdata(4, 0).Value) < puntlength Then hpuntdata(4, 0).Value = puntlength
                ElseIf hpuntdata(0, 1).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 1).Value = CInt(hpuntdata(2, 1).Value) + puntlength
                    hpuntdata(3, 1).Value = Strings.Left(Val((CInt(hpuntdata(2, 1).Value) / CInt(hpuntdata(1, 1).Value))), 4)
                    If CInt(hpuntdata(4, 1).Value) < puntlength Then hpuntdata(4, 1).Value = puntlength
                ElseIf hpuntdata(0, 2).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 2).Value = CInt(hpuntdata(2, 2).Value) + puntlength
                    hpuntdata(3, 2).Value = Strings.Left(Val((CInt(hpuntdata(2, 2).Value) / CInt(hpuntdata(1, 2).Value))), 4)
                    If CInt(hpuntdata(4, 2).Value) < puntlength Then hpuntdata(4, 2).Value = puntlength
                ElseIf hpuntdata(0, 3).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 3).Value = CInt(hpuntdata(2, 3).Value) + puntlength
                    hpuntdata(3, 3).Value = Strings.Left(Val((CInt(hpuntdata(2, 3).Value) / CInt(hpuntdata(1, 3).Value))), 4)
                    If CInt(hpuntdata(4, 3).Value) < puntlength Then hpuntdata(4, 3).Value = puntlength
                Else
                    hpuntdata(2, 4).Value = CInt(hpuntdata(2, 4).Value) + puntlength
                    hpuntdata(3, 4).Value = Strings.Left(Val((CInt(hpuntdata(2, 4).Value) / CInt(hpuntdata(1, 4).Value))), 4)
                    If CInt(hpuntdata(4, 4).Value) < puntlength Then hpuntdata(4, 4).Value = puntlength
                End If
                pbp.Refresh()
                'Change possession to visitor.
                Down = 1
                downsb.Text = Down
                Distance = 10
                Distancesb.Text = Distance
                BalltoVisteam()
                yardline = 20
                Yardlinetoballon()
                BallOn = 20
                ballOnsb.Text = BallOn
                Clock()
                Otcheckhposs()
            End If
            'Make sure this is bypassed if it's a touchback.
        ElseIf puntoutofbounds = 1 Then
            ' Reached only when yardline is above 0 and below 100, so the out-of-bounds spot is
            ' the landing yardline as it stands. puntlength is credited unchanged here, unlike in
            ' the touchback branches.
            soundballhitswhistle()
            'Just like with the punt_to fair catch, update the
            'proper PuntData table.
            If vposssb.Visible = True Then
                ' Visitor punted; the same five-row name match credits puntlength to total,
                ' average and long.
                If vPuntdata(0, 0).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 0).Value = CInt(vPuntdata(2, 0).Value) + puntlength
                    vPuntdata(3, 0).Value = Strings.Left(Val((CInt(vPuntdata(2, 0).Value) / CInt(vPuntdata(1, 0).Value))), 4)
                    If CInt(vPuntdata(4, 0).Value) < puntlength Then vPuntdata(4, 0).Value = puntlength
                ElseIf vPuntdata(0, 1).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 1).Value = CInt(vPuntdata(2, 1).Value) + puntlength
                    vPuntdata(3, 1).Value = Strings.Left(Val((CInt(vPuntdata(2, 1).Value) / CInt(vPuntdata(1, 1).Value))), 4)
                    If CInt(vPuntdata(4, 1).Value) < puntlength Then vPuntdata(4, 1).Value = puntlength
                ElseIf vPuntdata(0, 2).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 2).Value = CInt(vPuntdata(2, 2).Value) + puntlength
                    vPuntdata(3, 2).Value = Strings.Left(Val((CInt(vPuntdata(2, 2).Value) / CInt(vPuntdata(1, 2).Value))), 4)
                    If CInt(vPuntdata(4, 2).Value) < puntlength Then vPuntdata(4, 2).Value = puntlength
                ElseIf vPuntdata(0, 3).Value = playerchooser.SelectedItem Then
                    vPuntdata(2, 3).Value = CInt(vPuntdata(2, 3).Value) + puntlength
                    vPuntdata(3, 3).Value = Strings.Left(Val((CInt(vPuntdata(2, 3).Value) / CInt(vPuntdata(1, 3).Value))), 4)
                    If CInt(vPuntdata(4, 3).Value) < puntlength Then vPuntdata(4, 3).Value = puntlength
                Else
                    vPuntdata(2, 4).Value = CInt(vPuntdata(2, 4).Value) + puntlength
                    vPuntdata(3, 4).Value = Strings.Left(Val((CInt(vPuntdata(2, 4).Value) / CInt(vPuntdata(1, 4).Value))), 4)
                    If CInt(vPuntdata(4, 4).Value) < puntlength Then vPuntdata(4, 4).Value = puntlength
                End If
                vPuntdata.Refresh()
                'Update the gamesummary.
                If ballOnsb.Text = "50" Then
                    ' The summary line records the full puntlength followed by "(ob)".
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                ElseIf ballonvsb.Visible = True Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                End If
                Timeforsum()
                ' Same leader-first score text as in the touchback branches, with hraw(0) in the
                ' divider.
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                Gamesummary.AppendText(Environment.NewLine + "--- " + hraw(0) + " @ " + timetosumm + " (" + qtr.ToString() + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                'Announce the play by play.
                If yardline > 39 And yardline < 50 Then
                    'This is the vis side.
                    specificity = vraw(465) + " "
                ElseIf yardline > 50 And yardline < 61 Then
                    'This is the home side.
                    specificity = hraw(465) + " "
                Else
                    ' Only yardlines 40 to 49 get the visitor name from vraw(465), and only 51 to
                    ' 60 get the home name from hraw(465). Exactly 50 and every other spot get no
                    ' side name; for example, yardline 45 reads vraw(465) followed by the ball-on
                    ' number.
                    specificity = ""
                End If
                ' Yardlinetoballon() runs before BallOn is read into the announcement, so the text
                ' uses the spot where the ball went out.
                Yardlinetoballon()
                ' The first down goes to hraw(465), the side receiving from the visitor.
                pbp.Text = "...and the kick lands out of bounds at the " + specificity & BallOn.ToString() + "-yard line!  " + _
                "A " + puntlength.ToString() + "-yard punt from " + playerchooser.SelectedItem + ".  First down, " + hraw(465) + "."
                pbp.Refresh()
                ' The interval is in milliseconds. A speeed of exactly 1990 waits three times
                ' that, 5970, while any other value waits four times; for example, 1000 gives
                ' 4000.
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                ' yardline is not moved, so the receiving team starts from the out-of-bounds spot
                ' with first and 10.
                Down = 1
                downsb.Text = Down
                Distance = 10
                Distancesb.Text = Distance
                ' BalltoHometeam() comes after the down and distance reset and before Clock() and
                ' Otcheckvposs().
                BalltoHometeam()
                Clock()
                Otcheckvposs()
            Else
                'Update the hpuntdata table.
                If hpuntdata(0, 0).Value = playerchooser.SelectedItem Then
                    ' Home punted out of bounds: the same steps as the visitor branch, crediting
                    ' hpuntdata through the same five-row match.
                    hpuntdata(2, 0).Value = CInt(hpuntdata(2, 0).Value) + puntlength
                    hpuntdata(3, 0).Value = Strings.Left(Val((CInt(hpuntdata(2, 0).Value) / CInt(hpuntdata(1, 0).Value))), 4)
                    If CInt(hpuntdata(4, 0).Value) < puntlength Then hpuntdata(4, 0).Value = puntlength
                ElseIf hpuntdata(0, 1).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 1).Value = CInt(hpuntdata(2, 1).Value) + puntlength
                    hpuntdata(3, 1).Value = Strings.Left(Val((CInt(hpuntdata(2, 1).Value) / CInt(hpuntdata(1, 1).Value))), 4)
                    If CInt(hpuntdata(4, 1).Value) < puntlength Then hpuntdata(4, 1).Value = puntlength
                ElseIf hpuntdata(0, 2).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 2).Value = CInt(hpuntdata(2, 2).Value) + puntlength
                    hpuntdata(3, 2).Value = Strings.Left(Val((CInt(hpuntdata(2, 2).Value) / CInt(hpuntdata(1, 2).Value))), 4)
                    If CInt(hpuntdata(4, 2).Value) < puntlength Then hpuntdata(4, 2).Value = puntlength
                ElseIf hpuntdata(0, 3).Value = playerchooser.SelectedItem Then
                    hpuntdata(2, 3).Value = CInt(hpuntdata(2, 3).Value) + puntlength
                    hpuntdata(3, 3).Value = Strings.Left(Val((CInt(hpuntdata(2, 3).Value) / CInt(hpuntdata(1, 3).Value))), 4)
                    If CInt(hpuntdata(4, 3).Value) < puntlength Then hpuntdata(4, 3).Value = puntlength
                Else
                    hpuntdata(2, 4).Value = CInt(hpuntdata(2, 4).Value) + puntlength
                    hpuntdata(3, 4).Value = Strings.Left(Val((CInt(hpuntdata(2, 4).Value) / CInt(hpuntdata(1, 4).Value))), 4)
                    If CInt(hpuntdata(4, 4).Value) < puntlength Then hpuntdata(4, 4).Value = puntlength
                End If
                hpuntdata.Refresh()
                'Update the gamesummary.
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                ElseIf ballonvsb.Visible = True Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & playerchooser.SelectedItem & " " & "punts " & puntlength & " yards (ob)" & " " & PRstyle)
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                ' The divider here uses vraw(0).
                Gamesummary.AppendText(Environment.NewLine + "--- " + vraw(0) + " @ " + timetosumm + " (" + qtr.ToString() + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                'Announce the play by play.
                If yardline > 39 And yardline < 50 Then
                    'This is the vis side.
                    specificity = vraw(465) + " "
                ElseIf yardline > 50 And yardline < 61 Then
                    'This is the home side.
                    specificity = hraw(465) + " "
                Else
                    specificity = ""
                End If
                Yardlinetoballon()
                ' The first down goes to vraw(465), the side receiving from home.
                pbp.Text = "...and the kick lands out of bounds at the " + specificity & BallOn.ToString() + "-yard line!  " + _
                "A " + puntlength.ToString() + "-yard punt from " + playerchooser.SelectedItem + ".  First down, " + vraw(465) + "."
                pbp.Refresh()
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                Down = 1
                downsb.Text = Down
                Distance = 10
                Distancesb.Text = Distance
                ' Visitor gets the ball at the landing spot, and Otcheckhposs() ends the home
                ' possession.
                BalltoVisteam()
                Clock()
                Otcheckhposs()
            End If
        Else
            'The ball is being punted to a player of some manner.
            'Decide if the ball will be let go, an attempt will be made
            'to catch it, or to call for a fair catch.
            If yardline >= 90 Or yardline <= 10 Then
                ' Within 10 yards of either goal, the returner lets the ball bounce. The exception
                ' is a clock text of exactly "0:15" in quarter 2 or 4, where both flags are
                ' cleared so the kick will be fielded. Outside that zone, both flags keep whatever
                ' values they held when the method was entered.
                If Timesb.Text = "0:15" And (qtr = 2 Or qtr = 4) Then
                    decidebounce = 0
                    decidefaircatch = 0
                Else
                    decidebounce = 1
                    decidefaircatch = 0
                End If
            End If
            ' safemode replaces the choice above with a roll whenever the clock is not at "0:15":
            ' a roll of 2 lets the ball bounce, and any other roll calls a fair catch.
            If safemode = True And Timesb.Text <> "0:15" Then
                'Decide whether it will bounce or be caught as normal...
                Dim dolar As Integer = Dice.Next(1, 3)
                If dolar = 2 Then
                    decidebounce = 1
                    decidefaircatch = 0
                Else
                    decidebounce = 0
                    decidefaircatch = 1
                End If
            End If
            ' safemode is cleared on every pass through this branch, so it affects one punt only.
            safemode = False
            ' Bounce is tested before fair catch, so if both flags are 1 the ball is let go. If
            ' neither is 1, the kick is fielded in the last branch.
            If decidebounce = 1 Then
                'Let it go...
                pbp.Text = kickreturner + " is going to let this one go..."
                pbp.Refresh()
                ' letpuntgo hands the rest of the play on; no punt yards are credited to the
                ' punter on this path.
                Timer3.Interval = speeed * 2
                'Send the game to the code where balls are let go.
                letpuntgo = True
            ElseIf decidefaircatch = 1 Then
                'Call for the fair catch...
                'Update the appropriate statistical table.
                If vposssb.Visible = True Then
                    ' The fair catch credits the full puntlength to the kicking side's table
                    ' before the announcement.
                    If vPuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 0).Value = CInt(vPuntdata(2, 0).Value) + puntlength
                        vPuntdata(3, 0).Value = Strings.Left(Val((CInt(vPuntdata(2, 0).Value) / CInt(vPuntdata(1, 0).Value))), 4)
                        If CInt(vPuntdata(4, 0).Value) < puntlength Then vPuntdata(4, 0).Value = puntlength
                    ElseIf vPuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 1).Value = CInt(vPuntdata(2, 1).Value) + puntlength
                        vPuntdata(3, 1).Value = Strings.Left(Val((CInt(vPuntdata(2, 1).Value) / CInt(vPuntdata(1, 1).Value))), 4)
                        If CInt(vPuntdata(4, 1).Value) < puntlength Then vPuntdata(4, 1).Value = puntlength
                    ElseIf vPuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 2).Value = CInt(vPuntdata(2, 2).Value) + puntlength
                        vPuntdata(3, 2).Value = Strings.Left(Val((CInt(vPuntdata(2, 2).Value) / CInt(vPuntdata(1, 2).Value))), 4)
                        If CInt(vPuntdata(4, 2).Value) < puntlength Then vPuntdata(4, 2).Value = puntlength
                    ElseIf vPuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 3).Value = CInt(vPuntdata(2, 3).Value) + puntlength
                        vPuntdata(3, 3).Value = Strings.Left(Val((CInt(vPuntdata(2, 3).Value) / CInt(vPuntdata(1, 3).Value))), 4)
                        If CInt(vPuntdata(4, 3).Value) < puntlength Then vPuntdata(4, 3).Value = puntlength
                    Else
                        vPuntdata(2, 4).Value = CInt(vPuntdata(2, 4).Value) + puntlength
                        vPuntdata(3, 4).Value = Strings.Left(Val((CInt(vPuntdata(2, 4).Value) / CInt(vPuntdata(1, 4).Value))), 4)
                        If CInt(vPuntdata(4, 4).Value) < puntlength Then vPuntdata(4, 4).Value = puntlength
                    End If
                    vPuntdata.Refresh()
                Else
                    If hpuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 0).Value = CInt(hpuntdata(2, 0).Value) + puntlength
                        hpuntdata(3, 0).Value = Strings.Left(Val((CInt(hpuntdata(2, 0).Value) / CInt(hpuntdata(1, 0).Value))), 4)
                        If CInt(hpuntdata(4, 0).Value) < puntlength Then hpuntdata(4, 0).Value = puntlength
                    ElseIf hpuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 1).Value = CInt(hpuntdata(2, 1).Value) + puntlength
                        hpuntdata(3, 1).Value = Strings.Left(Val((CInt(hpuntdata(2, 1).Value) / CInt(hpuntdata(1, 1).Value))), 4)
                        If CInt(hpuntdata(4, 1).Value) < puntlength Then hpuntdata(4, 1).Value = puntlength
                    ElseIf hpuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 2).Value = CInt(hpuntdata(2, 2).Value) + puntlength
                        hpuntdata(3, 2).Value = Strings.Left(Val((CInt(hpuntdata(2, 2).Value) / CInt(hpuntdata(1, 2).Value))), 4)
                        If CInt(hpuntdata(4, 2).Value) < puntlength Then hpuntdata(4, 2).Value = puntlength
                    ElseIf hpuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 3).Value = CInt(hpuntdata(2, 3).Value) + puntlength
                        hpuntdata(3, 3).Value = Strings.Left(Val((CInt(hpuntdata(2, 3).Value) / CInt(hpuntdata(1, 3).Value))), 4)
                        If CInt(hpuntdata(4, 3).Value) < puntlength Then hpuntdata(4, 3).Value = puntlength
                    Else
                        hpuntdata(2, 4).Value = CInt(hpuntdata(2, 4).Value) + puntlength
                        hpuntdata(3, 4).Value = Strings.Left(Val((CInt(hpuntdata(2, 4).Value) / CInt(hpuntdata(1, 4).Value))), 4)
                        If CInt(hpuntdata(4, 4).Value) < puntlength Then hpuntdata(4, 4).Value = puntlength
                    End If
                    hpuntdata.Refresh()
                End If
                pbp.Text = kickreturner + " calls for the fair catch..."
                pbp.Refresh()
                ' The pause before the next step is twice speeed.
                Timer3.Interval = speeed * 2
                'A fair catch is muffed one time in 30.
                Dim itsanice As Integer = Dice.Next(1, 31)
                puntORsafety = "punts"
                ' puntORsafety is set to "punts" before either flag. Only a roll of 1 sets
                ' safetypuntMUFF, and every other roll sets safetypuntfaircatchEND.
                If itsanice = 1 Then
                    safetypuntMUFF = True
                Else
                    safetypuntfaircatchEND = True
                End If
            Else
                'Generate a safety kick MUFF or return...
                If vposssb.Visible = True Then
                    ' Fielded kick: the punter is credited the same way before the return is
                    ' resolved.
                    If vPuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 0).Value = CInt(vPuntdata(2, 0).Value) + puntlength
                        vPuntdata(3, 0).Value = Strings.Left(Val((CInt(vPuntdata(2, 0).Value) / CInt(vPuntdata(1, 0).Value))), 4)
                        If CInt(vPuntdata(4, 0).Value) < puntlength Then vPuntdata(4, 0).Value = puntlength
                    ElseIf vPuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 1).Value = CInt(vPuntdata(2, 1).Value) + puntlength
                        vPuntdata(3, 1).Value = Strings.Left(Val((CInt(vPuntdata(2, 1).Value) / CInt(vPuntdata(1, 1).Value))), 4)
                        If CInt(vPuntdata(4, 1).Value) < puntlength Then vPuntdata(4, 1).Value = puntlength
                    ElseIf vPuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 2).Value = CInt(vPuntdata(2, 2).Value) + puntlength
                        vPuntdata(3, 2).Value = Strings.Left(Val((CInt(vPuntdata(2, 2).Value) / CInt(vPuntdata(1, 2).Value))), 4)
                        If CInt(vPuntdata(4, 2).Value) < puntlength Then vPuntdata(4, 2).Value = puntlength
                    ElseIf vPuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        vPuntdata(2, 3).Value = CInt(vPuntdata(2, 3).Value) + puntlength
                        vPuntdata(3, 3).Value = Strings.Left(Val((CInt(vPuntdata(2, 3).Value) / CInt(vPuntdata(1, 3).Value))), 4)
                        If CInt(vPuntdata(4, 3).Value) < puntlength Then vPuntdata(4, 3).Value = puntlength
                    Else
                        vPuntdata(2, 4).Value = CInt(vPuntdata(2, 4).Value) + puntlength
                        vPuntdata(3, 4).Value = Strings.Left(Val((CInt(vPuntdata(2, 4).Value) / CInt(vPuntdata(1, 4).Value))), 4)
                        If CInt(vPuntdata(4, 4).Value) < puntlength Then vPuntdata(4, 4).Value = puntlength
                    End If
                    vPuntdata.Refresh()
                Else
                    If hpuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 0).Value = CInt(hpuntdata(2, 0).Value) + puntlength
                        hpuntdata(3, 0).Value = Strings.Left(Val((CInt(hpuntdata(2, 0).Value) / CInt(hpuntdata(1, 0).Value))), 4)
                        If CInt(hpuntdata(4, 0).Value) < puntlength Then hpuntdata(4, 0).Value = puntlength
                    ElseIf hpuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 1).Value = CInt(hpuntdata(2, 1).Value) + puntlength
                        hpuntdata(3, 1).Value = Strings.Left(Val((CInt(hpuntdata(2, 1).Value) / CInt(hpuntdata(1, 1).Value))), 4)
                        If CInt(hpuntdata(4, 1).Value) < puntlength Then hpuntdata(4, 1).Value = puntlength
                    ElseIf hpuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 2).Value = CInt(hpuntdata(2, 2).Value) + puntlength
                        hpuntdata(3, 2).Value = Strings.Left(Val((CInt(hpuntdata(2, 2).Value) / CInt(hpuntdata(1, 2).Value))), 4)
                        If CInt(hpuntdata(4, 2).Value) < puntlength Then hpuntdata(4, 2).Value = puntlength
                    ElseIf hpuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        hpuntdata(2, 3).Value = CInt(hpuntdata(2, 3).Value) + puntlength
                        hpuntdata(3, 3).Value = Strings.Left(Val((CInt(hpuntdata(2, 3).Value) / CInt(hpuntdata(1, 3).Value))), 4)
                        If CInt(hpuntdata(4, 3).Value) < puntlength Then hpuntdata(4, 3).Value = puntlength
                    Else
                        hpuntdata(2, 4).Value = CInt(hpuntdata(2, 4).Value) + puntlength
                        hpuntdata(3, 4).Value = Strings.Left(Val((CInt(hpuntdata(2, 4).Value) / CInt(hpuntdata(1, 4).Value))), 4)
                        If CInt(hpuntdata(4, 4).Value) < puntlength Then hpuntdata(4, 4).Value = puntlength
                    End If
                    hpuntdata.Refresh()
                End If
                puntORsafety = "punts"
                ' Yardlinetoballon() runs before BallOn is used in ScoutVis.
                Yardlinetoballon()
                Dim ScoutVis As String = ""
                ' The fielding text names a side over a wider band than the out-of-bounds text: 36
                ' to 49 for vraw(465) and 51 to 64 for hraw(465). Exactly 50 gives the plain "50
                ' yard line". For example, yardline 62 gives hraw(465), a space, BallOn and "-yard
                ' line".
                If yardline = 50 Then
                    ScoutVis = "50 yard line"
                ElseIf yardline > 35 And yardline < 50 Then
                    ScoutVis = vraw(465) + " " + BallOn.ToString + "-yard line"
                ElseIf yardline > 50 And yardline < 65 Then
                    ScoutVis = hraw(465) + " " + BallOn.ToString + "-yard line"
                Else
                    ScoutVis = BallOn.ToString + "-yard line"
                End If
                pbp.Text = kickreturner + " will field it at the " + ScoutVis + "..."
                soundcatch()
                ' Only a roll of 1 from Dice.Next(1, 41) muffs the ball; any other value leads to
                ' a return.
                Dim muffRoll As Integer = Dice.Next(1, 41)
                Timer3.Interval = speeed * 2
                If muffRoll = 1 Then
                    'The return man muffs the ball...safety.
                    puntORsafety = "punts"
                    safetypuntMUFF = True
                Else
                    'The return man fields it...
                    puntreturnstat = puntreturnaverage
                    'Update his statistical line.
                    If vposssb.Visible = True Then
                        ' Visitor punted, so the returner's line is in hPRdata, which keeps two
                        ' rows. A name found in row 0 or 1 gets one more return in column 1. An
                        ' unknown name goes into row 0 when its name cell is empty; otherwise it
                        ' takes over row 1.
                        If kickreturner = hPRdata(0, 0).Value Then
                            'The return man is found.
                            'Add to the Returns statistic.
                            hPRdata(1, 0).Value = CInt(hPRdata(1, 0).Value) + 1
                        ElseIf kickreturner = hPRdata(0, 1).Value Then
                            hPRdata(1, 1).Value = CInt(hPRdata(1, 1).Value) + 1
                        ElseIf hPRdata(0, 0).Value = "" Then
                            ' A new row starts at one return, with columns 2 to 4 zeroed.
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
                        ' Possession passes to home only after the returner's line is updated.
                        ' Down and distance are not reset on this path.
                        BalltoHometeam()
                    Else
                        ' Home punted: the same two-row rule applies to vPRdata, and then the ball
                        ' goes to the visitor.
                        If kickreturner = vPRdata(0, 0).Value Then
                            'The return man is found.
                            'Add to the Returns statistic.
                            vPRdata(1, 0).Value = CInt(vPRdata(1, 0).Value) + 1
                        ElseIf kickreturner = vPRdata(0, 1).Value Then
                            vPRdata(1, 1).Value = CInt(vPRdata(1, 1).Value) + 1
                        ElseIf vPRdata(0, 0).Value = "" Then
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
                        BalltoVisteam()
                    End If
                    ' Timer3.Interval is set again to twice speeed, and safetypuntreturnshowtime
                    ' hands the return on. puntreturnstat was set from puntreturnaverage at the
                    ' start of this branch.
                    Timer3.Interval = speeed * 2
                    puntORsafety = "punts"
                    safetypuntreturnshowtime = True
                End If
            End If
        End If
    End Sub
End Class
