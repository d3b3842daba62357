' Handles the offense's choices on the game form: a home timeout, a spike, a field goal try and a
' punt, plus a fatigue reset and the random numbers for a punt. Each button handler hides the
' choice controls, writes play-by-play text, sets a flag such as spike2, preFG1 or PrePunt2, and
' starts Timer3 to carry the play on. Puntcalc only fills shared fields (puntlength,
' puntoutofbounds, bounce, decidebounce, decidefaircatch, pretob) from Dice for later steps to
' read.
Option Explicit On

Imports System.Drawing.Drawing2D

Partial Public Class InGame

    Inherits System.Windows.Forms.Form

    Private Sub HTIMEOUT_Click(sender As Object, e As System.EventArgs) Handles HTIMEOUT.Click

        ' NEXTPLAY stays disabled for the whole handler and is enabled again only at the end, just
        ' before Timer3 starts.
        NEXTPLAY.Enabled = False


        clockRunning = False


        Priorspot()

        NEXTPLAY.Visible = False
        HTIMEOUT.Visible = False
        SPIKE.Visible = False

        HTIMEOUT.Enabled = False
        SPIKE.Enabled = False


        timeoutallow = 0
        KBtimeout.Visible = False
        promptstatus = "none"
        nextdisplay = False

        Resetfatigue()

        ' Nothing here stops hTOL going below zero. The message depends on what is left: from 3,
        ' the first timeout leaves 2 and shows the first text, 1 shows the second, and any other
        ' count shows the final-timeout text.
        hTOL = hTOL - 1
        hTOLsb.Text = CStr(hTOL)
        hTOLsb.Refresh()

        soundwhistles()

        If hTOL = 2 Then
            pbp.Text = "The " & hraw(0) & " stop the clock with a timeout."
            pbp.Refresh()
        ElseIf hTOL = 1 Then
            pbp.Text = "The " & hraw(0) & " use their second timeout."
            pbp.Refresh()
        Else
            pbp.Text = "The " & hraw(0) & " have called their final timeout."
            pbp.Refresh()
        End If

        ' A one-digit distance gets two spaces so the "@" column lines up with two-digit distances
        ' in the summary. For example, 3rd and 7 gives "3 & 7  @ ...".
        If Distance < 10 Then
            YLspace = "  "
        Else
            YLspace = " "
        End If

        Gamesummary.AppendText(Environment.NewLine & CStr(Down) & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " Timeout " & hraw(27))
        Gamesummary.Refresh()

        vcpuotimecheck = False
        nextPlayQBpicker = True

        NEXTPLAY.Enabled = True
        Timer3.Start()

    End Sub



    Private Sub SPIKE_Click(sender As Object, e As System.EventArgs) Handles SPIKE.Click

        clockRunning = False
        Priorspot()

        VTIMEOUT.Visible = False
        nextdisplay = False
        HTIMEOUT.Visible = False
        NEXTPLAY.Visible = False
        vQBComboBox1.Visible = False
        hQBCombobox1.Visible = False

        KBtimeout.Visible = False
        promptstatus = "none"

        SPIKE.Visible = False

        pbp.Text = "They'll hurry to the line..."
        pbp.Refresh()
        ' A spike waits only one speeed interval. dramaticpause and spike2 tell the Timer3 step
        ' what comes next.
        Timer3.Interval = speeed

        dramaticpause = True
        spike2 = True

        Timer3.Start()

    End Sub

    Private Sub FIELDGOAL_Click(sender As Object, e As System.EventArgs) Handles FIELDGOAL.Click

        fourthdowncallout = False

        BACK.Visible = False

        PUNT.Visible = False
        FIELDGOAL.Visible = False
        QBKNEEL.Visible = False

        ' The yard line text is padded so the summary columns line up. A one-character value gets
        ' a trailing space, and "50" gets three.
        prioryardline = ballOnsb.Text

        FGchooser.Visible = False
        playerchooser.Visible = False

        If prioryardline.Length = 1 Then
            prioryardline = prioryardline & " "
        ElseIf prioryardline = "50" Then
            prioryardline = "50   "
        End If

        ' The side label follows yardline. Below 50 it is vraw(27), above 50 it is hraw(27), and
        ' exactly 50 gives an empty label.
        If yardline < 50 Then
            priorside = vraw(27)
        ElseIf yardline > 50 Then
            priorside = hraw(27)
        Else
            priorside = ""
        End If

        Dim kicker As String = ""
        kicker = CStr(FGchooser.SelectedItem)

        ' Both signs of weathernumber are checked by size, largest first. So 7 or -7 gives heavy
        ' snow, 6 gives driving rain, 5 gives light snow, 4 gives light rain, and 3 or less gives
        ' the plain text.
        If weathernumber > 6 Or weathernumber < -6 Then
            pbp.Text = kicker & " jogs onto the field through the heavy snow..."
        ElseIf weathernumber > 5 Or weathernumber < -5 Then
            pbp.Text = kicker & " jogs onto the field through the driving rain..."
        ElseIf weathernumber > 4 Or weathernumber < -4 Then
            pbp.Text = kicker & " trots onto the field through the light snowfall..."
        ElseIf weathernumber > 3 Or weathernumber < -3 Then
            pbp.Text = kicker & " trots onto the field through the light rain..."
        Else
            pbp.Text = kicker & " trots onto the field..."
        End If

        pbp.Refresh()

        ' At speeed 1990 the wait is 2.5 times (4975), and at any other speed it is three times
        ' speeed.
        If speeed = 1990 Then
            Timer3.Interval = CInt(speeed * 2.5)
        Else
            Timer3.Interval = (speeed * 3)
        End If

        preFG1 = True

        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Sets the run, pass and receiving fatigue counters of both teams to zero and clears the
    ''' OutofBounds box. Both the home timeout and the punt call this.
    ''' </summary>
    Private Sub Resetfatigue()
        'reset fatigue
        vRB1fatigue = 0
        vRB2fatigue = 0
        vRB3fatigue = 0
        vRB4fatigue = 0
        vRB5fatigue = 0


        vQB1runfatigue = 0
        vQB2runfatigue = 0
        vQB3runfatigue = 0
        vQB4runfatigue = 0
        vQB1passfatigue = 0
        vQB2passfatigue = 0
        vQB3passfatigue = 0
        vQB4passfatigue = 0

        'WRs
        vWR1fatigue = 0
        vWR2fatigue = 0
        vWR3fatigue = 0
        vWR4fatigue = 0
        vWR5fatigue = 0
        vWR6fatigue = 0
        vWR7fatigue = 0
        vWR8fatigue = 0

        'HOME  
        'OffenseRBs

        hRB1fatigue = 0
        hRB2fatigue = 0
        hRB3fatigue = 0
        hRB4fatigue = 0
        hRB5fatigue = 0


        hQB1runfatigue = 0
        hQB2runfatigue = 0
        hQB3runfatigue = 0
        hQB4runfatigue = 0
        hQB1passfatigue = 0
        hQB2passfatigue = 0
        hQB3passfatigue = 0
        hQB4passfatigue = 0

        'WRs
        hWR1fatigue = 0
        hWR2fatigue = 0
        hWR3fatigue = 0
        hWR4fatigue = 0
        hWR5fatigue = 0
        hWR6fatigue = 0
        hWR7fatigue = 0
        hWR8fatigue = 0

        OutofBounds.Checked = False
    End Sub


    Private Sub PUNT_Click(sender As Object, e As EventArgs) Handles PUNT.Click
        fourthdowncallout = False

        BACK.Visible = False

        PUNT.Visible = False
        FGchooser.Visible = False
        playerchooser.Visible = False

        prioryardline = ballOnsb.Text


        If prioryardline.Length = 1 Then
            prioryardline = prioryardline & " "
        ElseIf prioryardline = "50" Then
            prioryardline = "50   "
        End If

        If yardline < 50 Then
            priorside = vraw(27)
        ElseIf yardline > 50 Then
            priorside = hraw(27)
        Else
            priorside = ""
        End If

        FIELDGOAL.Visible = False
        QBKNEEL.Visible = False

        ' Switches both tab controls to the pages used during the punt before its text appears.
        TabControl1.SelectedTab = TabPage3
        TabControl2.SelectedTab = TabPage6
        Resetfatigue()

        If weathernumber > 6 Or weathernumber < -6 Then
            pbp.Text = "The punting unit is coming out onto this snowy field..."
        ElseIf weathernumber > 5 Or weathernumber < -5 Then
            pbp.Text = "The punting unit is coming out through the heavy rain..."
        Else
            pbp.Text = "The punting unit is coming out onto the field..."
        End If

        pbp.Refresh()

        ' Same wait rule as the field goal: 2.5 times speeed at 1990, otherwise three times.
        If speeed = 1990 Then
            Timer3.Interval = CInt(speeed * 2.5)
        Else
            Timer3.Interval = (speeed * 3)
        End If

        PrePunt2 = True

        Timer3.Start()
    End Sub

    Private Sub Puntcalc()

        ' Dice.Next(1, 101) gives 1 to 100, so the last band really covers 98 to 100. A roll of 60
        ' falls in 57 to 67 and gives a base length of 47.
        puntlengthcalc = Dice.Next(1, 101)
        Dim Selector As Integer
        Select Case puntlengthcalc
            Case 1 To 17
                puntlength = 39
            Case 18 To 31
                puntlength = 36
            Case 32 To 45
                puntlength = 41
            Case 46 To 56
                puntlength = 34
            Case 57 To 67
                puntlength = 47
            Case 68 To 76
                puntlength = 31
            Case 77 To 85
                puntlength = 50
            Case 86 To 90
                puntlength = 33
            Case 91 To 95
                puntlength = 53
            Case 96 To 97
                puntlength = 29
            Case 98 To 101
                puntlength = 53
        End Select

        ' The wind changes are mirrored by possession. A windnumber that adds yards while vposssb
        ' is visible takes them away otherwise. For example, wind 33 gives +5 for the visitor and
        ' -5 for the home team. Wind values not listed make no change.
        If vposssb.Visible = True Then
            If windnumber = 23 Or windnumber = 43 Or windnumber = 32 Then
                puntlength = puntlength + 3
            ElseIf windnumber = 62 Or windnumber = 82 Then
                puntlength = puntlength - 2
            ElseIf windnumber = 22 Or windnumber = 42 Then
                puntlength = puntlength + 2
            ElseIf windnumber = 83 Or windnumber = 63 Then
                puntlength = puntlength - 3
            ElseIf windnumber = 72 Then
                puntlength = puntlength - 2
            ElseIf windnumber = 33 Then
                puntlength = puntlength + 5
            ElseIf windnumber = 73 Then
                puntlength = puntlength - 5
            Else

            End If

            ' Cold below 25 degrees takes 5 yards off for either team.
            If temperature < 25 Then
                puntlength = puntlength - 5
            End If
        Else 'VPOSSb NOT VISIBLE
            If windnumber = 63 Or windnumber = 83 Or windnumber = 72 Then
                puntlength = puntlength + 3
            ElseIf windnumber = 22 Or windnumber = 42 Then
                puntlength = puntlength - 2
            ElseIf windnumber = 62 Or windnumber = 82 Then
                puntlength = puntlength + 2
            ElseIf windnumber = 43 Or windnumber = 23 Then
                puntlength = puntlength - 3
            ElseIf windnumber = 32 Then
                puntlength = puntlength - 2
            ElseIf windnumber = 73 Then
                puntlength = puntlength + 5
            ElseIf windnumber = 33 Then
                puntlength = puntlength - 5
            Else

            End If

            If temperature < 25 Then
                puntlength = puntlength - 5
            End If
        End If

        ' Each Dice.Next(1, 4) gives 1 to 3, so this adds -2 to +2 yards. puntawayfrom then takes
        ' off another 1 to 4.
        puntlength = puntlength + Dice.Next(1, 4) - Dice.Next(1, 4)
        If puntawayfrom = True Then
            puntlength = puntlength - Dice.Next(1, 5)
        End If

        ' The length is never below 25. A cold, windy, short draw such as 29 - 5 - 5 - 2 = 17 is
        ' raised to 25.
        If puntlength < 25 Then
            puntlength = 25
        End If


        ' The out-of-bounds roll is 1 or 2 (half the time) when the punting team is at or past its
        ' opponent's 45, measured by possession. Otherwise it is 1 to 8 (one time in eight).
        If yardline >= 55 And vposssb.Visible = True Then
            puntOBcalc = Dice.Next(1, 3)
        ElseIf yardline <= 45 And vposssb.Visible = False Then
            puntOBcalc = Dice.Next(1, 3)
        Else
            puntOBcalc = Dice.Next(1, 9)
        End If

        ' When punting away from the returner, a missed roll gets a second roll of 1 to 3, where 1
        ' or 2 counts. This raises the overall chance.
        If puntawayfrom = True And puntOBcalc <> 1 Then
            puntOBcalc = Dice.Next(1, 4)
            If puntOBcalc <= 2 Then
                puntOBcalc = 1
            End If
        End If

        If puntOBcalc = 1 Then
            puntoutofbounds = 1
        Else
            puntoutofbounds = 0
        End If

        'determine Bounce

        bouncecalc = Dice.Next(1, 101)
        ' Uses the same roll bands as the length table. Two bands give negative bounces (-2 and
        ' -5), and 98 to 100 draws a random bounce of 2 to 15.
        Select Case bouncecalc
            Case 1 To 17
                bounce = 7
            Case 18 To 31
                bounce = 6
            Case 32 To 45
                bounce = 8
            Case 46 To 56
                bounce = 5
            Case 57 To 67
                bounce = 10
            Case 68 To 76
                bounce = 4
            Case 77 To 85
                bounce = 12
            Case 86 To 90
                bounce = -2
            Case 91 To 95
                bounce = 11
            Case 96 To 97
                bounce = -5
            Case 98 To 101
                bounce = Dice.Next(2, 16)

        End Select

        ' Selector is 1 to 10. Without puntblockon, 1 gives a bounce (10%), 2 or 3 a fair catch
        ' (20%), and the rest neither.
        Selector = Dice.Next(1, 11)
        If puntblockon = False Then
            Select Case Selector
                Case 1
                    decidebounce = 1 '"bounce"
                    decidefaircatch = 0
                Case 2 To 3
                    decidebounce = 0
                    decidefaircatch = 1 '"fair catch"
                Case 4 To 11
                    decidebounce = 0
                    decidefaircatch = 0
            End Select
        Else
            ' Select Case takes the first matching case, so 2 counts as a bounce. That leaves 3 to
            ' 9 as fair catch and 10 as neither.
            Select Case Selector
                Case 1 To 2
                    decidebounce = 1 '"bounce"
                    decidefaircatch = 0
                Case 2 To 9
                    decidebounce = 0
                    decidefaircatch = 1 '   fair catch
                Case 10 To 11
                    decidebounce = 0
                    decidefaircatch = 0

            End Select
        End If

        ' Dice.Next(1, 5) gives 1 to 4, so pretob is 1 one time in four.
        Selector = Dice.Next(1, 5)
        If Selector = 3 Then
            pretob = 1
        Else
            pretob = 0
        End If


    End Sub

End Class
