' Handles a visiting-team kickoff that the home returner kneels in the end zone for a touchback.
' It logs the kicker's touchback and takes one return off the returner's tally. It then writes a
' kickoff line and a score header to the game summary. Finally it resets down, distance and field
' position with the home team holding the ball, and sets the flags read by the next-play logic.
Imports System.Media, System.Runtime.InteropServices, System.ComponentModel
Imports System
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Sub VactionKicksoffknee() 'KICKOFF kneel
        ' Only the touchback count rises; the kickoff count is shown as it already stands, so
        ' 3 touchbacks on 5 kickoffs display as "3 / 5".
        KickerCount("v", "TB")
        vSpecialist.Refresh()
        pbp.Text = "He'll take a knee."
        soundwhistle()
        pbp.Refresh()
        ' kickreturner is compared against player names held at fixed hraw slots, and the first
        ' match loses one return from its count; a name matching no listed slot changes no tally.
        Select Case kickreturner
            Case hraw(60) 'RB1
                hRB1krn -= 1
            Case hraw(71) 'RB2
                hRB2krn -= 1
            Case hraw(82) 'RB3
                hRB3krn -= 1
            Case hraw(93) 'RB4
                hRB4krn -= 1
            Case hraw(104) 'RB5
                hRB5krn -= 1
            Case hraw(115) 'WR1
                hWR1krn -= 1
            Case hraw(126) 'WR2
                hWR2krn -= 1
            Case hraw(137) 'WR3
                hWR3krn -= 1
            Case hraw(148) 'WR4
                hWR4krn -= 1
            Case hraw(159) 'WR5
                hWR5krn -= 1
            Case hraw(170) 'WR6
                hWR6krn -= 1
            Case hraw(181) 'WR7
                hWR7krn -= 1
            Case hraw(192) 'WR8
                hWR8krn -= 1
            Case hraw(203) 'KR1
                hKR1krn -= 1
            Case hraw(208) 'KR2
                hKR2krn -= 1
            Case hraw(213) 'KR3
                hKR3krn -= 1
            Case hraw(218) 'KR4
                hKR4krn -= 1
            Case hraw(268) 'DB1
                hDB1krn -= 1
            Case hraw(277) 'DB2
                hDB2krn -= 1
            Case hraw(286) 'DB3
                hDB3krn -= 1
            Case hraw(295) 'DB4
                hDB4krn -= 1
            Case hraw(304) 'DB5
                hDB5krn -= 1
            Case hraw(313) 'DB6
                hDB6krn -= 1
        End Select
        ' The yardage in the summary comes from the kickoff spot: 30 gives 70 yards, 40 gives 60,
        ' and any other spot, such as 35, gives 65.
        If TeamSelect.KOfromBOX.SelectedItem = "30" Then
            Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & vraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff 70 yards to " & kickreturner & " for touchback")
        ElseIf TeamSelect.KOfromBOX.SelectedItem = "40" Then
            Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & vraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff 60 yards to " & kickreturner & " for touchback")
        Else : Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & vraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff 65 yards to " & kickreturner & " for touchback")
        End If
        ' The leading side's score comes first with its team name, so 21-14 home shows the home
        ' name; a tie such as 14-14 shows only the numbers.
        If vscore > hscore Then
            currentScore = vscore & "-" & hscore & " " & vraw(27)
        ElseIf vscore < hscore Then
            currentScore = hscore & "-" & vscore & " " & hraw(27)
        Else
            currentScore = vscore & "-" & hscore
        End If
        Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & Time & " (" & qtr & "Q) " & currentScore & " ---")
        Gamesummary.Refresh()
        Down = 1
        downsb.Text = Down
        Distance = 10
        Distancesb.Text = Distance
        BalltoHometeam()
        ballonvsb.Visible = False
        ballonhsb.Visible = True
        ' With yardline 80, BallOn becomes 100 - 80 = 20, the receiving team's own 20.
        yardline = 80
        BallOn = 100 - yardline
        ballOnsb.Text = BallOn
        halfover = 0
        ' And binds tighter than Or, so the longer pause applies when the home marker shows with
        ' hocontrol and vdcontrol both False. It also applies when the visitor marker shows with
        ' vocontrol and hdcontrol both False.
        If hposssb.Visible And hocontrol = False And vdcontrol = False Or vposssb.Visible And vocontrol = False And hdcontrol = False Then
            Timer3.Interval = speeed * 2
            dramaticpause = True
        End If
        nextdisplay = False
        nextPlayQBpicker = True
    End Sub
End Class
