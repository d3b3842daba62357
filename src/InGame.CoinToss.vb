' Runs the coin toss and the moments when the clock runs out on the InGame form, with Timer3 as
' the driver. Each tick calls Actionroll while Module1.freetoadvance holds, and stops the timer
' otherwise. The clock-out routines compare the scores. They either finish the game with a final
' line and cpustopit set to 1, or, on a tie, move into overtime or another period and reset the
' clock, weather and wind. The toss routines pick a winner at random and then either let the
' computer choose, recording its choice as a Module1 flag, or stop Timer3 and show the Kick and
' Receive buttons, whose click handlers restart it. The team behind each button is read from its
' Left position, where below 300 is the visitors, and the choice then places defendleft and
' defendright for Actiondefendleft.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick advances play only while Module1.freetoadvance is set. Once the flag is cleared
    ''' the timer stops itself, so code that clears the flag must call Timer3.Start again to resume
    ''' ticking.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        If Module1.freetoadvance Then
            Actionroll()
        Else
            Timer3.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Decides what happens when time runs out. A leader ends the game, and a tie leads to
    ''' overtime, another period or a tied final, depending on qtr and overtimeselection. Timer3 is
    ''' started first at twice speeed (speeed 1990 gives 3980 ms) and is stopped only in the
    ''' branches that end the game, so the continuing branches keep ticking.
    ''' </summary>
    Sub GameOverAction()
        soundwhistle()
        Timer3.Interval = Module1.speeed * 2
        Timer3.Start()
        Dim GameOverCheck As Boolean = False
        ' Scores are compared directly and the leader is named first in the final line. Each
        ' finishing branch sets cpustopit to 1 and stops the Timer3 that was just started above.
        If Module1.vscore > Module1.hscore Then
            ' The stadium label must contain " - ". The part before it is cut out with Substring,
            ' and if the separator is missing IndexOf returns -1 and Substring throws
            ' ArgumentOutOfRangeException. The same cut is repeated in every message that names
            ' the stadium.
            pbp.Text = "That's it!  Our final score from " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & ": The " & Module1.vraw(0) & " " & vscoresb.Text & ", and the " & Module1.hraw(0) & " " & hscoresb.Text & "."
            Module1.cpustopit = 1
            Timer3.Stop()
            Gamesummary.AppendText(Environment.NewLine & "Game Over")
            Gamesummary.Refresh()
        ElseIf Module1.hscore > Module1.vscore Then
            pbp.Text = "That's it!  Our final score from " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & ": The " & Module1.hraw(0) & " " & hscoresb.Text & ", and the " & Module1.vraw(0) & " " & vscoresb.Text & "."
            Module1.cpustopit = 1
            Timer3.Stop()
            Gamesummary.AppendText(Environment.NewLine & "Game Over")
            Gamesummary.Refresh()
        Else
            ' Equal scores, including 0-0, fall through to the tie handling below with
            ' GameOverCheck set.
            GameOverCheck = True
        End If
        pbp.Refresh()
        If GameOverCheck Then
            GameOverCheck = False

            If Module1.qtr = 4 Then
                ' cpustopit is set before the overtime choice, so it ends up 1 on both the
                ' overtime path and the tied-final path.
                Module1.cpustopit = 1


                ' A tie at the end of the fourth quarter: any overtimeselection other than 5 goes
                ' to overtime, and 5 ends the game tied.
                If Module1.overtimeselection <> 5 Then

                    pbp.Text = "Time runs out! We're going to OVERTIME here at " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & "!"
                    pbp.Refresh()
                    Gamesummary.AppendText(Environment.NewLine & "--- END REGULATION ---")
                    Gamesummary.Refresh()
                    ' The down and distance boxes are blanked and redrawn immediately for the
                    ' break before overtime.
                    downsb.Text = ""
                    Distancesb.Text = ""
                    downsb.Refresh()
                    Distancesb.Refresh()


                    ' Lengthens the pause before the next tick. Speeed 1990 gives 5970 ms, and any
                    ' other value gives four times speeed, e.g. 1500 gives 6000 ms. Timer3 is not
                    ' stopped on this path.
                    If Module1.speeed = 1990 Then
                        Timer3.Interval = Module1.speeed * 3
                    Else
                        Timer3.Interval = Module1.speeed * 4
                    End If
                    ' startingupOT is left set and the method exits here, so on this path the
                    ' clock, weather and wind are not reset by this method.
                    Module1.startingupOT = True
                    Exit Sub
                Else
                    ' With overtimeselection 5 the game ends tied, and the timer is halted just as
                    ' in the decided-score branches.
                    pbp.Text = "That's it!  We're out of time, and there is no overtime!  The game ends in a tie."
                    Module1.cpustopit = 1
                    pbp.Refresh()
                    Timer3.Stop()
                    Exit Sub
                End If

            ElseIf Module1.overtimeselection = 1 Or Module1.overtimeselection = 4 Then 'Tie game/no overtime

                ' Reached only when qtr is not 4. Overtimeselection 1 or 4 ends the game tied and
                ' stops Timer3.
                pbp.Text = "That's it!  We're out of time!  The game ends in a tie."
                Module1.cpustopit = 1
                pbp.Refresh()
                Timer3.Stop()


            Else

                ' Any other overtimeselection with qtr not 4 keeps playing. The period counter is
                ' incremented and redrawn, and the clock is reset for another period.
                pbp.Text = "That's the end of the quarter, but we soldier on until we have a winner!"
                pbp.Refresh()

                Module1.qtr += 1

                    ' Entering period 6 clears OTends; other periods leave it as it was.
                    If Module1.qtr = 6 Then
                        Module1.OTends = False
                    End If

                    qtrsb.Text = Module1.qtr
                    qtrsb.Refresh()

                    ' On reaching period 7, both teams' timeout counts return to 3 and both boxes
                    ' are redrawn.
                    If Module1.qtr = 7 Then
                        Module1.vTOL = 3
                        vTOLsb.Text = Module1.vTOL
                        vTOLsb.Refresh()
                        Module1.hTOL = 3
                        hTOLsb.Text = Module1.vTOL
                        hTOLsb.Refresh()
                    Else
                    End If

                    ' The clock length comes from the overtime-length box on TeamSelect. "15:00"
                    ' and "10:00" match exactly, and any other selection gives 5:00. Time,
                    ' gameMinutes and gameSeconds are set together so the text clock and the
                    ' numeric clock agree.
                    If TeamSelect.OTlengthBOX.SelectedItem = "15:00" Then
                        Module1.Time = "15:00"
                        Module1.gameMinutes = 15
                        Module1.gameSeconds = 0
                    ElseIf TeamSelect.OTlengthBOX.SelectedItem = "10:00" Then
                        Module1.Time = "10:00"
                        Module1.gameMinutes = 10
                        Module1.gameSeconds = 0
                    Else
                        Module1.Time = "5:00"
                        Module1.gameMinutes = 5
                        Module1.gameSeconds = 0
                    End If
                    ' Each new period refreshes the weather, flips the wind and updates the wind,
                    ' in that order, before the clock box is redrawn.
                    Weatherupdate()
                    Flipwind()
                    Windupdate()
                Timesb.Text = Module1.Time
                Timesb.Refresh()
                ' GameOverActionPOSTSCORE sets a prekick flag at this point, while this path sets
                ' nextPlayQBpicker instead.
                Module1.nextPlayQBpicker = True

                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' This follows GameOverAction but is used after a score. It always starts the timer with the
    ''' longer pause. At qtr 4 it goes to overtime unless overtimeselection is 5. Later periods
    ''' take their length from QLength instead of the overtime box.
    ''' </summary>
    Sub GameOverActionPOSTSCORE()
        ' The starting pause is 5970 ms for speeed 1990 and four times speeed otherwise, e.g. 1500
        ' gives 6000 ms. A decided game stops the timer again just below.
        soundwhistle()
        If Module1.speeed = 1990 Then
            Timer3.Interval = Module1.speeed * 3
            Timer3.Start()
        Else
            Timer3.Interval = Module1.speeed * 4
            Timer3.Start()
        End If

        Dim GameOverCheck As Boolean = False
        ' The winner check is identical to GameOverAction, and a tie falls through with
        ' GameOverCheck set.
        If Module1.vscore > Module1.hscore Then
            ' The stadium label carries the same " - " requirement as in GameOverAction; without
            ' the separator, Substring throws.
            pbp.Text = "That's it!  Our final score from " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & ": The " & Module1.vraw(0) & " " & vscoresb.Text & ", and the " & Module1.hraw(0) & " " & hscoresb.Text & "."
            Module1.cpustopit = 1
            Timer3.Stop()
            Gamesummary.AppendText(Environment.NewLine & "Game Over")
            Gamesummary.Refresh()
        ElseIf Module1.hscore > Module1.vscore Then
            pbp.Text = "That's it!  Our final score from " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & ": The " & Module1.hraw(0) & " " & hscoresb.Text & ", and the " & Module1.vraw(0) & " " & vscoresb.Text & "."
            Module1.cpustopit = 1
            Timer3.Stop()
            Gamesummary.AppendText(Environment.NewLine & "Game Over")
            Gamesummary.Refresh()
        Else
            GameOverCheck = True
        End If
        pbp.Refresh()
        If GameOverCheck Then
            GameOverCheck = False
            If Module1.qtr = 4 Then
                ' cpustopit becomes 1 whether the tie leads to overtime or to a tied final.
                Module1.cpustopit = 1


                If Module1.overtimeselection <> 5 Then
                ' The overtime announcement, the summary marker and the blanked down and distance
                ' boxes match GameOverAction.
                pbp.Text = "Time runs out! We're going to OVERTIME here at " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & "!"
                    pbp.Refresh()
                    Gamesummary.AppendText(Environment.NewLine & "--- END REGULATION ---")
                    Gamesummary.Refresh()
                    downsb.Text = ""
                    Distancesb.Text = ""
                    downsb.Refresh()
                    Distancesb.Refresh()

                    ' Interval is reassigned to the same value already set at the top of this
                    ' method, and the timer keeps running.
                    If Module1.speeed = 1990 Then
                        Timer3.Interval = Module1.speeed * 3
                    Else
                        Timer3.Interval = Module1.speeed * 4
                    End If
                    ' startingupOT is left set with Timer3 still running, and the exit skips the
                    ' clock reset below.
                    Module1.startingupOT = True
                    Exit Sub
                Else
                    ' Overtimeselection 5 ends a fourth-quarter tie with no overtime and halts the
                    ' timer.
                    pbp.Text = "That's it!  We're out of time, and there is no overtime!  The game ends in a tie."
                    Module1.cpustopit = 1
                    pbp.Refresh()
                    Timer3.Stop()
                    Exit Sub
                End If

            ElseIf Module1.overtimeselection = 1 Or Module1.overtimeselection = 4 Then 'Tie game/no overtime

                ' A tied final when qtr is not 4 and overtimeselection is 1 or 4.
                pbp.Text = "That's it!  We're out of time!  The game ends in a tie."
                Module1.cpustopit = 1
                pbp.Refresh()
                Timer3.Stop()


            Else

                pbp.Text = "That's the end of the quarter, but we soldier on until we have a winner!"
                pbp.Refresh()

                ' The period advances. Reaching 6 clears OTends and reaching 7 restores three
                ' timeouts to each side, as in GameOverAction.
                Module1.qtr += 1

                If Module1.qtr = 6 Then
                    Module1.OTends = False
                End If

                qtrsb.Text = Module1.qtr
                qtrsb.Refresh()

                If Module1.qtr = 7 Then
                    Module1.vTOL = 3
                    vTOLsb.Text = Module1.vTOL
                    vTOLsb.Refresh()
                    Module1.hTOL = 3
                    hTOLsb.Text = Module1.vTOL
                    hTOLsb.Refresh()
                Else
                End If

                ' QLength values 15, 12 and 8 each get their own clock. Any other value, including
                ' 0, gives 5:00, and the text and numeric clock fields are set together.
                If Module1.QLength = 15 Then
                    Module1.Time = "15:00"
                    Module1.gameMinutes = 15
                    Module1.gameSeconds = 0
                ElseIf Module1.QLength = 12 Then
                    Module1.Time = "12:00"
                    Module1.gameMinutes = 12
                    Module1.gameSeconds = 0
                ElseIf Module1.QLength = 8 Then
                    Module1.Time = "8:00"
                    Module1.gameMinutes = 8
                    Module1.gameSeconds = 0
                Else
                    Module1.Time = "5:00"
                    Module1.gameMinutes = 5
                    Module1.gameSeconds = 0
                End If
                ' Weather, wind flip and wind update run in the same order as in GameOverAction.
                Weatherupdate()

                Flipwind()
                Windupdate()
                Timesb.Text = Module1.Time
                Timesb.Refresh()
                ' If vposssb is shown, the visitors' prekick flag is set; otherwise the home
                ' team's is set. Exactly one of the two flags is set on this path.
                If vposssb.Visible Then
                    Module1.vpregameprekick = True
                Else
                    Module1.hpregameprekick = True
                End If

                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs a random coin toss and hands the choice of kick or receive to the winner. Tossing = 1
    ''' gives the visitors the toss and any other value gives it to the home team. With an exclusive
    ''' upper bound, as in System.Random, Next(1, 3) yields 1 or 2, so each side wins half the time.
    ''' </summary>
    Sub ActionHeads()

        Dim Tossing As Integer
        Tossing = Module1.Dice.Next(1, 3)
        If Tossing = 1 Then
            pbp.Text = "It's heads. The " & Module1.vraw(0) & " win the toss..."
            ' Kick and Receive are placed over the visitors' side at 58 and 127. ActionKick and
            ' ActionReceive later test Left < 300 to tell which team chose, so these positions
            ' must stay on opposite sides of 300.
            Kick.Left = 58
            Receive.Left = 127
            ' With no human control of any visitor unit, the computer chooses: ToWhere = 1 means
            ' receive, anything else means kick. Next(1, 4) gives 1 to 3, so in the first quarter
            ' it receives one time in three.
            If Not Module1.vocontrol And Not Module1.vdcontrol And Not Module1.vstcontrol Then
                Dim ToWhere As Integer = Module1.Dice.Next(1, 4)
                ' The pause of 1.5 × speeed is converted to whole milliseconds; speeed 1990 gives
                ' 2985.
                Timer3.Interval = Module1.speeed * 1.5
                Module1.dramaticpause = True
                ' Outside quarter 1, for example on an overtime toss, ToWhere is forced to 1, so
                ' the computer always receives.
                If Module1.qtr <> 1 Then
                    ToWhere = 1
                End If
                If ToWhere = 1 Then
                    ' The choice is only recorded as a Module1 flag; nothing else acts on it
                    ' inside this method.
                    Module1.pregameChooseReceive = True
                Else
                    Module1.pregameChooseKick = True
                End If
            Else
                ' A human-controlled winner gets the choice: Timer3 is halted and both buttons are
                ' shown. ActionKick or ActionReceive restarts the timer on a click.
                Timer3.Enabled = False
                Kick.Visible = True
                Receive.Visible = True
            End If
        Else
            ' Only the home-win branch switches the unit indicators, hiding vunit and showing
            ' hunit.
            vunit.Visible = False
            hunit.Visible = True
            pbp.Text = "It's tails. The " & Module1.hraw(0) & " win the toss..."
            ' At 577 and 646 the buttons sit past the 300 mark, so the click handlers attribute
            ' the choice to the home team.
            Kick.Left = 577
            Receive.Left = 646
            If Not Module1.hocontrol And Not Module1.hdcontrol And Not Module1.hstcontrol Then

                ' The home computer draws from 1 to 10, so in quarter 1 it receives only one time
                ' in ten and kicks otherwise. Later quarters force receive.
                Dim ToWhere As Integer = Module1.Dice.Next(1, 11)
                Timer3.Interval = Module1.speeed * 1.5
                Module1.dramaticpause = True
                If Module1.qtr <> 1 Then
                    ToWhere = 1
                End If
                If ToWhere = 1 Then
                    Module1.pregameChooseReceive = True
                Else
                    Module1.pregameChooseKick = True

                End If
            Else
                Timer3.Enabled = False
                Kick.Visible = True
                Receive.Visible = True

            End If
        End If

    End Sub


    ''' <summary>
    ''' Runs the same toss as ActionHeads with the words heads and tails swapped in the
    ''' announcements. The odds, button placement, computer choice and hand-off to the buttons are
    ''' identical.
    ''' </summary>
    Sub ActionTails()

        Dim Tossing As Integer
        Tossing = Module1.Dice.Next(1, 3)
        ' A 1 again gives the visitors the toss, announced here as tails.
        If Tossing = 1 Then
            pbp.Text = "It's tails. The " & Module1.vraw(0) & " win the toss..."
            Kick.Left = 58
            Receive.Left = 127
            If Not Module1.vocontrol And Not Module1.vdcontrol And Not Module1.vstcontrol Then
                ' The visitors' computer choice: receive one time in three in quarter 1, and
                ' always receive in later quarters.
                Dim ToWhere As Integer = Module1.Dice.Next(1, 4)
                Timer3.Interval = Module1.speeed * 1.5
                Module1.dramaticpause = True
                If Module1.qtr <> 1 Then
                    ToWhere = 1
                End If

                If ToWhere = 1 Then
                    Module1.pregameChooseReceive = True
                Else
                    Module1.pregameChooseKick = True
                End If
            Else
                ' Human-controlled visitors choose with the buttons, and Timer3 stays off until a
                ' click restarts it.
                Timer3.Enabled = False
                Kick.Visible = True
                Receive.Visible = True

            End If

        Else
            vunit.Visible = False
            hunit.Visible = True
            ' The home team wins, announced here as heads. The buttons move past 300, and the home
            ' computer receives one time in ten in quarter 1.
            pbp.Text = "It's heads. The " & Module1.hraw(0) & " win the toss..."
            Kick.Left = 577
            Receive.Left = 646
            If Not Module1.hocontrol And Not Module1.hdcontrol And Not Module1.hstcontrol Then

                Dim ToWhere As Integer = Module1.Dice.Next(1, 11)
                Timer3.Interval = Module1.speeed * 1.5
                Module1.dramaticpause = True
                If Module1.qtr <> 1 Then
                    ToWhere = 1
                End If
                If ToWhere = 1 Then
                    Module1.pregameChooseReceive = True
                Else
                    Module1.pregameChooseKick = True

                End If
            Else
                ' A human-controlled home team is handed the buttons with Timer3 off, as on the
                ' visitors' side.
                Timer3.Enabled = False
                Kick.Visible = True
                Receive.Visible = True

            End If
        End If

    End Sub


    ''' <summary>
    ''' Handles a Kick click. It restarts Timer3, hides both choice buttons and both unit
    ''' indicators, and places defendleft and defendright on the kicking team's side. The kicker is
    ''' the visitors when Kick.Left &lt; 300, matching where the toss routines put the button.
    ''' </summary>
    Sub ActionKick() Handles Kick.Click
        Timer3.Start()
        Receive.Visible = False
        Kick.Visible = False
        TabControl1.SelectedTab = TabPage3
        TabControl2.SelectedTab = TabPage6
        vunit.Visible = False
        hunit.Visible = False

        ' Quarter 5 gets its own wording for the kick. The state changes are the same as in other
        ' quarters.
        If Module1.qtr = 5 Then
            If Kick.Left < 300 Then
                pbp.Text = "The " & Module1.vraw(0) & " will kick it away! They must be VERY confident of their defense!"
                pbp.Refresh()
                ' vball2ndhalf is 1 when the visitors kick and 0 when the home team kicks.
                ' ActionReceive sets the mirrored values.
                Module1.vball2ndhalf = 1
                ' The end-choice buttons go to the visitors' side at 38 and 120, below the 300
                ' mark that Actiondefendleft tests.
                defendleft.Left = 38
                defendright.Left = 120
                Timer3.Interval = Module1.speeed * 1.5
                ' dramaticpause is set only when the team given the end buttons has a human
                ' controlling any of its units.
                If Module1.vocontrol Or Module1.vdcontrol Or Module1.vstcontrol Then
                    Module1.dramaticpause = True
                End If
                ' vwindtime goes with the visitor-side button placement, and hwindtime with the
                ' home side.
                Module1.vwindtime = True
            Else

                pbp.Text = "The " & Module1.hraw(0) & " will kick it away! They must be VERY confident of their defense!"
                pbp.Refresh()
                Module1.vball2ndhalf = 0
                ' When the home team kicks, the buttons move to 575 and 656, past 300, and
                ' vball2ndhalf becomes 0.
                defendleft.Left = 575
                defendright.Left = 656
                Timer3.Interval = Module1.speeed * 1.5
                If Module1.hocontrol Or Module1.hdcontrol Or Module1.hstcontrol Then
                    Module1.dramaticpause = True
                End If
                Module1.hwindtime = True
            End If
        Else

            ' In other quarters the same state changes are made, with wording about deferring to
            ' the second half.
            If Kick.Left < 300 Then
                pbp.Text = "The " & Module1.vraw(0) & " want the ball in the second half, and will kick..."
                pbp.Refresh()
                Module1.vball2ndhalf = 1
                defendleft.Left = 38
                defendright.Left = 120
                Timer3.Interval = Module1.speeed * 1.5
                If Module1.vocontrol Or Module1.vdcontrol Or Module1.vstcontrol Then
                    Module1.dramaticpause = True
                End If
                Module1.vwindtime = True
            Else

                pbp.Text = "The " & Module1.hraw(0) & " will defer to the second half and kick it away..."
                pbp.Refresh()
                Module1.vball2ndhalf = 0
                defendleft.Left = 575
                defendright.Left = 656
                Timer3.Interval = Module1.speeed * 1.5
                If Module1.hocontrol Or Module1.hdcontrol Or Module1.hstcontrol Then
                    Module1.dramaticpause = True
                End If
                Module1.hwindtime = True
            End If
        End If

    End Sub


    ''' <summary>
    ''' Handles a Receive click. The receiver is the visitors when Receive.Left &lt; 300, and the
    ''' end-choice buttons then go to the other team. The receiving team thus never gets defendleft
    ''' on its own side, which is the reverse of ActionKick.
    ''' </summary>
    Sub ActionReceive() Handles Receive.Click
        Timer3.Start()
        Kick.Visible = False
        Receive.Visible = False
        TabControl1.SelectedTab = TabPage3
        TabControl2.SelectedTab = TabPage6
        vunit.Visible = False
        hunit.Visible = False

        ' The pause of 1.5 × speeed is set once, before either branch.
        Timer3.Interval = Module1.speeed * 1.5

        If Receive.Left < 300 Then
            pbp.Text = "The " & Module1.vraw(0) & " want the ball..."
            pbp.Refresh()
            ' When the visitors receive, the home side gets the buttons at 575 and 656,
            ' vball2ndhalf becomes 0, and dramaticpause depends on human control of the home team.
            defendleft.Left = 575
            defendright.Left = 656
            Module1.vball2ndhalf = 0
            If Module1.hocontrol Or Module1.hdcontrol Or Module1.hstcontrol Then
                Module1.dramaticpause = True
            End If
            Module1.hwindtime = True
        Else
            pbp.Text = "The " & Module1.hraw(0) & " choose to receive the football..."
            pbp.Refresh()
            ' When the home team receives, the visitors get the buttons at 38 and 120,
            ' vball2ndhalf becomes 1, and hwindtime is left untouched.
            Module1.vball2ndhalf = 1
            defendleft.Left = 38
            defendright.Left = 120
            If Module1.vocontrol Or Module1.vdcontrol Or Module1.vstcontrol Then
                Module1.dramaticpause = True
            End If
            Module1.vwindtime = True
        End If

    End Sub

    ''' <summary>
    ''' Announces that the team holding the end choice will defend the left end zone, then restarts
    ''' Timer3 and sets that team's prekick flag. The team is read from defendleft.Left: below 300
    ''' means the visitors, as placed by ActionKick or ActionReceive.
    ''' </summary>
    Sub Actiondefendleft()
        If defendleft.Left < 300 Then
            If Module1.qtr < 4 Then
                ' The message depends only on windnumber, and a value outside the listed codes
                ' leaves pbp's previous text unchanged. The codes group by tens: 1x and 5x get
                ' crosswind wording, 2x to 4x wind-at-the-back wording, and 6x to 8x
                ' against-the-wind wording. The last digit, 1 to 3, picks the light, normal or
                ' strong phrase, and 0 means no wind.
                Select Case Module1.windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 21
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 22
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 23
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 31
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 32
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 33
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 41
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 42
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 43
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 61
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 62
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 63
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                    Case 71
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 72
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 73
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                    Case 81
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 82
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 83
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                End Select
            Else
                ' Quarter 4 and later use the same table as earlier quarters, so the text does not
                ' change with qtr.
                Select Case Module1.windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 21
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 22
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 23
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 31
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 32
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 33
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 41
                        pbp.Text = "The " & Module1.vraw(0) & " will take the light breeze. They'll defend the left end zone..."
                    Case 42
                        pbp.Text = "The " & Module1.vraw(0) & " will take the wind. They'll defend the left end zone..."
                    Case 43
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone and have this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.vraw(0) & " will defend the left end zone..."
                    Case 61
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 62
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 63
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                    Case 71
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 72
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 73
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                    Case 81
                        pbp.Text = "The " & Module1.vraw(0) & " will go against the light breeze. They'll defend the left end zone..."
                    Case 82
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone. Oh my... That's against the wind..."
                    Case 83
                        pbp.Text = "The " & Module1.vraw(0) & " will defend the left end zone! A terrible decision with the current winds..."
                End Select
            End If
            ' Timer3 restarts with a longer pause: speeed 1990 gives 4975 ms, and other values
            ' give three times speeed, e.g. 1500 gives 4500 ms.
            If Module1.speeed = 1990 Then
                Timer3.Interval = Module1.speeed * 2.5
                Timer3.Enabled = True
            Else
                Timer3.Interval = Module1.speeed * 3
                Timer3.Enabled = True
            End If


            ' The visitors' branch makes no Flipwind call; only the home branch flips the wind.
            Module1.vpregameprekick = True
        Else
            ' The home team defending the left is announced as flipping the field. The same
            ' windnumber codes drive the wording, here phrased as going left to right.
            If Module1.qtr < 4 Then
                Select Case Module1.windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 21
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 22
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 23
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 31
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 32
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 33
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 41
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 42
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 43
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 61
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 62
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 63
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                    Case 71
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 72
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 73
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                    Case 81
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 82
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 83
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                End Select
            Else
                ' Quarter 4 and later again repeat the earlier table for the home team.
                Select Case Module1.windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 21
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 22
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 23
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 31
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 32
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 33
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 41
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the light breeze. They'll defend the left end zone..."
                    Case 42
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and take the wind. They'll defend the left end zone..."
                    Case 43
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right with this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & Module1.hraw(0) & " will flip the field and defend the left end zone..."
                    Case 61
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 62
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 63
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                    Case 71
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 72
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 73
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                    Case 81
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go against the light breeze. They'll go left to right..."
                    Case 82
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right. Oh my... That's against the wind..."
                    Case 83
                        pbp.Text = "The " & Module1.hraw(0) & " will flip the field and go left to right! A terrible decision with the current winds..."
                End Select
            End If
            ' This branch uses the same pause rule as the visitors' branch: 4975 ms for speeed
            ' 1990, otherwise three times speeed.
            If Module1.speeed = 1990 Then
                Timer3.Interval = Module1.speeed * 2.5
                Timer3.Enabled = True
            Else
                Timer3.Interval = Module1.speeed * 3
                Timer3.Enabled = True
            End If


            ' Flipwind is called only on this home branch, after the announcement is set and
            ' before the home prekick flag is raised.
            Flipwind()
            Module1.hpregameprekick = True
        End If

    End Sub


End Class
