Option Explicit On

Partial Public Class InGame

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs 15 seconds off the game clock, credits them to the side with the ball, keeps the
    ''' quarter scores, and raises halfover at 0:00 of the 2nd quarter and gameover at 0:00 of the
    ''' 4th and later periods (the 5th with OTends ends through Endquarter instead).
    ''' </summary>
    Private Sub Clock()
        Dim parts() As String = Time.Split(":"c)
        Dim left As Integer = CInt(parts(0)) * 60 + CInt(parts(1))
        If left > 0 Then
            left = Math.Max(left - 15, 0)
            If vposssb.Visible Then vtime += 15 Else htime += 15
        End If
        gameMinutes = left \ 60
        gameSeconds = left Mod 60
        Time = gameMinutes & ":" & gameSeconds.ToString("00")
        Timesb.Text = Time
        Timesb.Refresh()
        If Time = "0:00" And qtr = 2 Then halfover = 1 Else halfover = 0
        If Time = "0:00" And qtr >= 4 And Not (qtr = 5 And OTends) Then gameover = -1 Else gameover = 0
        ' The defense keys raise game_is_over without starting Timer3, so the timer runs on here.
        If gameover = -1 Then Timer3.Start()
        ' The period being played takes whatever was scored since the earlier periods.
        Select Case qtr
            Case 1
                v1QS = vscore
                h1QS = hscore
            Case 2
                v2QS = vscore - v1QS
                h2QS = hscore - h1QS
            Case 3
                v3QS = vscore - v1QS - v2QS
                h3QS = hscore - h1QS - h2QS
            Case 4
                v4QS = vscore - v1QS - v2QS - v3QS
                h4QS = hscore - h1QS - h2QS - h3QS
            Case Else
                vOQS = vscore - v1QS - v2QS - v3QS - v4QS
                hOQS = hscore - h1QS - h2QS - h3QS - h4QS
        End Select
        vTQS = vscore
        hTQS = hscore
    End Sub

    ''' <summary>
    ''' The time shown in the summaries is the game clock as it stands.
    ''' </summary>
    Private Sub Timeforsum()
        timetosumm = Time
    End Sub

    ''' <summary>
    ''' After a play: raises the flag for halftime, game end, the two-minute warning, quarter end or
    ''' a pending safety kick, in that order; otherwise the next play is called.
    ''' </summary>
    Private Sub Checkendhalfgame()
        If halfover = 1 Then
            clockRunning = False
            halftimeSTART = True
        ElseIf gameover = -1 Then
            clockRunning = False
            game_is_over = True
        ElseIf Time = "0:00" Or (Time = "2:00" And qtr Mod 2 = 0) Or safetykick = 1 Then
            clockRunning = False
            If Time = "0:00" Then
                quarter_is_over = True
            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then
                twominutewarning = True
            End If
            If safetykick = 1 Then
                safetykick = 0
                safetykickSTART = True
            Else
                nextPlayQBpicker = True
            End If
        Else
            ' A human defense with timeouts left gets the prompt that also offers key 7.
            displayQBdeclareTOoption = True
        End If
        vcpuotimecheck = False
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' After a touchdown: in overtime the score ends the game as a made kick does; otherwise the
    ''' try follows, kicked at once by a CPU offense or chosen by the user.
    ''' </summary>
    Private Sub CheckotTD()
        clockRunning = False
        If qtr > 4 And vposssb.Visible Then votposs = 1 Else If qtr > 4 Then hotposs = 1
        If qtr > 4 And vscore <> hscore And ((votposs = 1 And hotposs = 1) Or overtimeselection <> 2) Then
            game_is_overPOSTSCORE = True
        ElseIf (vposssb.Visible And vocontrol = False) Or (hposssb.Visible And hocontrol = False) Then
            ' In the fourth quarter the CPU goes for two when the try can tie the game or put it
            ' three points ahead; otherwise it kicks.
            Dim lead As Integer = If(vposssb.Visible, vscore - hscore, hscore - vscore)
            If qtr = 4 And (lead = -2 Or lead = 1) Then
                Gofor2_Click(Nothing, Nothing)
            Else
                Fillkickers()
                PATsnap = True
            End If
        Else
            kickPAT.Visible = True
            gofor2.Visible = True
            twoptkneel.Visible = True
        End If
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' The home side's possession has ended. In overtime it is recorded and may end the game;
    ''' otherwise the usual end-of-play checks run.
    ''' </summary>
    Private Sub Otcheckhposs()
        If qtr > 4 Then hotposs = 1
        If qtr > 4 And vscore <> hscore And ((votposs = 1 And hotposs = 1) Or overtimeselection <> 2) Then
            clockRunning = False
            game_is_overPOSTSCORE = True
            Timer3.Start()
        Else
            Checkendhalfgame()
        End If
    End Sub

    Private Sub Otcheckvposs()
        If qtr > 4 Then votposs = 1
        If qtr > 4 And vscore <> hscore And ((votposs = 1 And hotposs = 1) Or overtimeselection <> 2) Then
            clockRunning = False
            game_is_overPOSTSCORE = True
            Timer3.Start()
        Else
            Checkendhalfgame()
        End If
    End Sub

    ''' <summary>
    ''' After a plain play: Runyards at least the distance gives a first down, a 4th down short of
    ''' it turns the ball over on downs, anything else moves to the next down.
    ''' </summary>
    Private Sub Check1Dor4Daction()
        clockRunning = Not clock_is_stopped
        If Distance <> -1 And Runyards >= Distance Then
            Firstdownstats()
            Down = 1
            downsb.Text = Down
            If vposssb.Visible Then Vis1stand10orG() Else Home1stand10orG()
            Checkendhalfgame()
        ElseIf Down >= 4 Then
            clockRunning = False
            Down = 1
            downsb.Text = Down
            If vposssb.Visible Then
                pbp.Text = "The " & vraw(0) & " come up short! The " & hraw(0) & " take over on downs."
                BalltoHometeam()
                Home1stand10orG()
            Else
                pbp.Text = "The " & hraw(0) & " come up short! The " & vraw(0) & " take over on downs."
                BalltoVisteam()
                Vis1stand10orG()
            End If
            pbp.Refresh()
            Gamesummary.AppendText(Environment.NewLine & ScoreHeader(If(vposssb.Visible, vraw(0), hraw(0))))
            Gamesummary.Refresh()
            If vposssb.Visible Then Otcheckhposs() Else Otcheckvposs()
        Else
            Down = Down + 1
            downsb.Text = Down
            If Distance <> -1 Then
                Distance = Distance - Runyards
                Distancesb.Text = Distance
            End If
            downsb.Refresh()
            Distancesb.Refresh()
            Checkendhalfgame()
        End If
    End Sub

    ''' <summary>
    ''' First down for the home side, which moves toward yardline 0: goal to go from the 10 in.
    ''' </summary>
    Private Sub Home1stand10orG()
        If yardline > 10 Then
            Distance = 10
            Distancesb.Text = Distance
        Else
            Distance = -1
            Distancesb.Text = "G"
        End If
        downsb.Text = Down
        downsb.Refresh()
        Distancesb.Refresh()
    End Sub

    ''' <summary>
    ''' First down for the visitors, who move toward yardline 100: goal to go from the 90 on.
    ''' </summary>
    Private Sub Vis1stand10orG()
        If yardline < 90 Then
            Distance = 10
            Distancesb.Text = Distance
        Else
            Distance = -1
            Distancesb.Text = "G"
        End If
        downsb.Text = Down
        downsb.Refresh()
        Distancesb.Refresh()
    End Sub

    ''' <summary>
    ''' Shows yardline on the scoreboard: below 50 on the visitors' side, above 50 on the home
    ''' side, counted from that side's goal.
    ''' </summary>
    Private Sub Yardlinetoballon()
        If yardline < 50 Then
            BallOn = yardline
        Else
            BallOn = 100 - yardline
        End If
        ballonvsb.Visible = yardline < 50
        ballonhsb.Visible = yardline > 50
        ballOnsb.Text = BallOn
        ballOnsb.Refresh()
    End Sub

    Private Sub BalltoHometeam()
        vposssb.Visible = False
        hposssb.Visible = True
    End Sub

    Private Sub BalltoVisteam()
        hposssb.Visible = False
        vposssb.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the highlighted cells of the stat grids.
    ''' </summary>
    Private Sub Clearboxes()
        For Each g As DataGridView In {vQBData, vRBData, vWRdata, vKRData, vPRdata, vKdata, vPuntdata, vDefense, vSpecialist, hQBdata, hRBdata, hWRData, hKRdata, hPRdata, hKdata, hpuntdata, hDefense, hSpecialist, OLbox, OLhbox}
            g.ClearSelection()
        Next
        initialboxload = False
    End Sub

    ''' <summary>
    ''' The human offense lets the clock run: the between-play buttons go and the next play is
    ''' set up as after any other play.
    ''' </summary>
    Private Sub NEXTPLAY_Click(sender As Object, e As System.EventArgs) Handles NEXTPLAY.Click
        NEXTPLAY.Visible = False
        VTIMEOUT.Visible = False
        HTIMEOUT.Visible = False
        SPIKE.Visible = False
        DisplayQBdeclare()
        nextdisplay = False
    End Sub

    ''' <summary>
    ''' The spot of the ball, as the summary line of a play called between plays names it: the
    ''' yard line padded so the lines align (50 gets extra spaces because priorside is empty
    ''' there), below 50 the visitors' label, above 50 the home label.
    ''' </summary>
    Private Sub Priorspot()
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
    End Sub

    Private Sub VTIMEOUT_Click(sender As Object, e As System.EventArgs) Handles VTIMEOUT.Click
        NEXTPLAY.Enabled = False
        clockRunning = False
        Priorspot()
        NEXTPLAY.Visible = False
        VTIMEOUT.Visible = False
        SPIKE.Visible = False
        VTIMEOUT.Enabled = False
        SPIKE.Enabled = False
        timeoutallow = 0
        KBtimeout.Visible = False
        promptstatus = "none"
        nextdisplay = False
        Resetfatigue()
        vTOL = vTOL - 1
        vTOLsb.Text = CStr(vTOL)
        vTOLsb.Refresh()
        soundwhistles()
        If vTOL = 2 Then
            pbp.Text = "The " & vraw(0) & " stop the clock with a timeout."
        ElseIf vTOL = 1 Then
            pbp.Text = "The " & vraw(0) & " use their second timeout."
        Else
            pbp.Text = "The " & vraw(0) & " have called their final timeout."
        End If
        pbp.Refresh()
        If Distance < 10 Then
            YLspace = "  "
        Else
            YLspace = " "
        End If
        Gamesummary.AppendText(Environment.NewLine & CStr(Down) & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " Timeout " & vraw(27))
        Gamesummary.Refresh()
        hcpuotimecheck = False
        nextPlayQBpicker = True
        NEXTPLAY.Enabled = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' Opening wind: none under a roof, otherwise a random direction and strength, one step
    ''' stronger at a windy stadium (windlevel 1). Shown on the wind dial.
    ''' </summary>
    Private Sub Windload()
        Dim strength As Integer = Math.Min(Dice.Next(0, 4) + windlevel, 3)
        If dome Or rdome Or strength <= 0 Then
            windnumber = 0
        Else
            windnumber = Dice.Next(1, 9) * 10 + strength
        End If
        ' Two flips leave the wind as rolled and put it on the dial.
        Flipwind()
        Flipwind()
    End Sub

    ''' <summary>
    ''' The field changes ends, so the wind turns round: N and S, NE and SW, E and W, SE and NW
    ''' swap, keeping the strength. The dial shows the new wind.
    ''' </summary>
    Private Sub Flipwind()
        Dim dirs() As String = {"N", "NE", "E", "SE", "S", "SW", "W", "NW"}
        If windnumber = 0 Then
            winddial.Image = My.Resources.windno
        Else
            windnumber = ((windnumber \ 10 + 3) Mod 8 + 1) * 10 + windnumber Mod 10
            winddial.Image = CType(My.Resources.ResourceManager.GetObject("wind" & dirs(windnumber \ 10 - 1) & (windnumber Mod 10)), Image)
        End If
    End Sub

    ''' <summary>
    ''' Crowd for this game: the home stadium's usual attendance (hraw 436) give or take 10%, at
    ''' most its capacity (hraw 437).
    ''' </summary>
    Private Sub CalcAttendance()
        Dim capacity As Integer = CInt(Val(hraw(437)))
        CrowdCount = CInt(Val(hraw(436)) * Dice.Next(90, 111) / 100)
        If capacity <= 0 Then capacity = Math.Max(CrowdCount, 1)
        If CrowdCount > capacity Then CrowdCount = capacity
        FinalAttendance = CrowdCount.ToString("N0")
        PercAttendance = Math.Round(CDec(CrowdCount * 100 / capacity))
    End Sub

    ''' <summary>
    ''' Time of possession (seconds in htime and vtime) as minutes and ":ss".
    ''' </summary>
    Private Sub SplitDecimalh()
        hwholepart = htime \ 60
        hhfractionalpart = ":" & (htime Mod 60).ToString("00")
    End Sub

    Private Sub SplitDecimalv()
        vwholepart = vtime \ 60
        vvfractionalpart = ":" & (vtime Mod 60).ToString("00")
    End Sub

    ''' <summary>
    ''' Players hurt for the quarter (the Q lists) or the half (the H lists) are cleared from the
    ''' lists and reported back in the injury box.
    ''' </summary>
    Private Sub QInjuryUpdate()
        For i As Integer = 0 To 9
            If vQinjury(i) <> "" Then InjuryUpdateBox.AppendText(Environment.NewLine & vraw(27) & " " & vQinjury(i) & " - returns") : MarkInjured("v", vQinjury(i), False)
            If hQinjury(i) <> "" Then InjuryUpdateBox.AppendText(Environment.NewLine & hraw(27) & " " & hQinjury(i) & " - returns") : MarkInjured("h", hQinjury(i), False)
            vQinjury(i) = ""
            hQinjury(i) = ""
        Next
    End Sub

    Private Sub HInjuryUpdate()
        For i As Integer = 0 To 9
            If vHinjury(i) <> "" Then InjuryUpdateBox.AppendText(Environment.NewLine & vraw(27) & " " & vHinjury(i) & " - returns") : MarkInjured("v", vHinjury(i), False)
            If hHinjury(i) <> "" Then InjuryUpdateBox.AppendText(Environment.NewLine & hraw(27) & " " & hHinjury(i) & " - returns") : MarkInjured("h", hHinjury(i), False)
            vHinjury(i) = ""
            hHinjury(i) = ""
        Next
    End Sub

    ''' <summary>
    ''' Rolls how bad the injury to hurtName of hurtTeam is: "low" may come back after the quarter
    ''' or the half, "mid" is out for the game, anything worse for longer. The injury box reports it.
    ''' </summary>
    Private Sub PostInjury()
        Dim roll As Integer = Dice.Next(1, 101)
        If roll <= 50 Then
            severity = "low"
            Dim list() As String
            If hurtTeam = vraw(27) Then list = If(roll <= 25, vQinjury, vHinjury) Else list = If(roll <= 25, hQinjury, hHinjury)
            Dim slot As Integer = Array.IndexOf(list, "")
            If slot >= 0 Then list(slot) = hurtName
        ElseIf roll <= 85 Then
            severity = "mid"
        Else
            severity = "high"
        End If
        If InjuryUpdateBox.Text = "None" Then InjuryUpdateBox.Text = "" Else InjuryUpdateBox.AppendText(Environment.NewLine)
        InjuryUpdateBox.AppendText(qtr & "Q " & Time & " " & hurtTeam & " " & hurtName & " - " & If(severity = "low", "questionable to return", If(severity = "mid", "out for the game", "out for the game and beyond")))
    End Sub

    ''' <summary>
    ''' PostInjury for hurtName, then the play-by-play line for how bad the injury is.
    ''' </summary>
    Private Sub PostInjuryNews()
        PostInjury()
        If severity = "low" Then
            pbp.Text = "He needs help getting off the field. They'll work on " & hurtName & " on the sideline and try to get him back in."
        ElseIf severity = "mid" Then
            pbp.Text = "He needs help getting off the field. " & hurtName & " is done for the day. [Check stats for details]"
        Else
            pbp.Text = "They'll have to bring the cart out for " & hurtName & ". He's done for the day and will be out for some time. [Check stats for details]"
        End If
        pbp.Refresh()
    End Sub

    ''' <summary>
    ''' Leaves the play's options and shows the four play choices again.
    ''' </summary>
    Private Sub BACK_Click(sender As Object, e As System.EventArgs) Handles BACK.Click
        For Each c As Control In New Control() {BACK, Runtype, vr1, passit, Passtype, OutofBounds, Inbounds, PUNT, FIELDGOAL, FGchooser, playerchooser}
            c.Visible = False
        Next
        Run.Visible = True
        PASS.Visible = True
        SPECIAL.Visible = True
        QBKNEEL.Visible = True
    End Sub

    ''' <summary>
    ''' Writes every player stat grid of both teams to a CSV file beside the program.
    ''' </summary>
    Private Sub CSV_Click(sender As Object, e As System.EventArgs) Handles CSV.Click
        Dim path As String = Application.StartupPath & "\" & vraw(27) & " at " & hraw(27) & " stats.csv"
        Dim csvtext As New System.Text.StringBuilder()
        For Each g As DataGridView In {vQBData, vRBData, vWRdata, vKRData, vPRdata, vKdata, vPuntdata, vDefense, vSpecialist, OLbox, hQBdata, hRBdata, hWRData, hKRdata, hPRdata, hKdata, hpuntdata, hDefense, hSpecialist, OLhbox}
            csvtext.AppendLine(g.Name & "," & String.Join(",", g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText)))
            For Each r As DataGridViewRow In g.Rows
                If Not r.IsNewRow AndAlso CStr(r.Cells(0).Value) <> "" Then csvtext.AppendLine(g.Name & "," & String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value))))
            Next
        Next
        IO.File.WriteAllText(path, csvtext.ToString())
        Label1.Text = "PLAYER STATS SAVED: " & path
    End Sub

    ''' <summary>
    ''' Writes the statistics, game summary and user notes to a text file beside the program.
    ''' </summary>
    Private Sub SAVE_Click(sender As Object, e As System.EventArgs) Handles SAVE.Click
        Dim path As String = Application.StartupPath & "\" & vraw(27) & " at " & hraw(27) & ".txt"
        userthoughts = unotes.Text
        IO.File.WriteAllText(path, Stats.Text & Environment.NewLine & Environment.NewLine & gsummary.Text & Environment.NewLine & Environment.NewLine & unotes.Text)
        Label1.Text = "GAME SAVED: " & path
    End Sub

    Private Sub Exitbutton_Click(sender As Object, e As System.EventArgs) Handles Exitbutton.Click
        If MsgBox("Are You Sure You Want To Exit?", vbYesNo, "PELNORIX Football") = vbYes Then
            Timer3.Stop()
            Application.Exit()
        End If
    End Sub

    Private Sub mainmenubutton_Click(sender As Object, e As System.EventArgs) Handles mainmenubutton.Click
        If MsgBox("This game will be lost. Are you sure you want to return to the main menu?", MsgBoxStyle.YesNo, "PELNORIX Football") = MsgBoxResult.Yes Then
            Timer3.Stop()
            MainMenu.Visible = True
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the user's notes so the stats screen shows them again.
    ''' </summary>
    Private Sub unotes_Click(sender As Object, e As System.EventArgs) Handles unotes.Click, unotes.TextChanged
        userthoughts = unotes.Text
    End Sub

End Class
