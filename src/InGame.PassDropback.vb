' Runs the middle phase of a pass play on the game form. Depending on passresult, it records a
' sack (which may become a fumble), starts a scramble or a toss, or writes the play-by-play line
' for the throw. It reads shared fields set elsewhere (passer, receivername, caughtat, yardline,
' Distance, Passtype and which possession marker is visible). On each path it sets one flag, and
' that flag tells the next stage what happened: PassMidSack or PassMidSackFum for a sack, Tosser
' or RunMID for a scramble, PassMidAction2 for a throw. Timer3.Interval sets how long the text
' stays before that stage runs, and on every path the offensive-line note is shown or used and
' then cleared.
Imports System.Drawing.Drawing2D
Imports System.Media

Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Called once per pass play after passresult, passer and the catch details are known.
    ''' passresult -1 means a sack and -11 means a scramble. Any other value goes on to the throw
    ''' commentary. The sack and scramble branches each end with Exit Sub, so exactly one of the
    ''' three paths runs per call.
    ''' </summary>
    Public Sub PassMidAction()
        passrandomizer = Dice.Next(1, 11)

        ' Sack path: picks a loss of yards and moves the ball back. It credits the sack to the
        ' passer's stat slot, then rolls for a fumble and sets the flag for the sack stage that
        ' follows.
        If passresult = -1 Then
            ' A plain sack waits twice the base speed; the fumble branch below lengthens this.
            Timer3.Interval = speeed * 2
            ' The base loss comes from the roll. It grows by 2 when the offensive-line note says a
            ' lineman lost his block, so a beaten blocker gives a deeper sack.
            Runyards = Dice.Next(3, 8)
            If activeOLineResult_global.Contains("his block") Then
                Runyards += 2
            End If
            ' Runyards is kept negative from here on, so the same value is added to the field
            ' position and to the sacky totals, which build up as negative yardage.
            Runyards *= -1
            ' The visitor drives toward 100, so a sack moves yardline down. The clamp stops the
            ' ball at 0. For example, at yardline 4 a roll of -7 would give -3, so Runyards
            ' becomes -4 and yardline ends at 0. At yardline 5 a loss of 4 gives 1, which passes
            ' unchanged.
            If vposssb.Visible = True And yardline + Runyards < 1 Then
                Runyards = yardline * -1
            ElseIf hposssb.Visible = True And yardline - Runyards > 99 Then
                Runyards = (100 - yardline) * -1
            End If
            ' Visitor possession adds the negative loss to yardline. The home branch below
            ' subtracts it, matching each team's direction of travel.
            If vposssb.Visible Then
                yardline += Runyards
                ' The sack is credited by matching the passer's name against roster name slots in
                ' vraw. Select Case stops at the first match, so if two slots hold the same name
                ' only the earlier one is credited. A passer matching no slot changes no stat.
                Select Case passer
                    ' Quarterback name slots sit every 8 entries, at 28, 36, 44 and 52.
                    Case vraw(28)
                        vQB1sackn += 1
                        vQB1sacky += Runyards
                    Case vraw(36)
                        vQB2sackn += 1
                        vQB2sacky += Runyards
                    Case vraw(44)
                        vQB3sackn += 1
                        vQB3sacky += Runyards
                    Case vraw(52)
                        vQB4sackn += 1
                        vQB4sacky += Runyards
                    ' Running back name slots start at 60 and step by 11, up to 104.
                    Case vraw(60)
                        vRB1sackn += 1
                        vRB1sacky += Runyards
                    Case vraw(71)
                        vRB2sackn += 1
                        vRB2sacky += Runyards
                    Case vraw(82)
                        vRB3sackn += 1
                        vRB3sacky += Runyards
                    Case vraw(93)
                        vRB4sackn += 1
                        vRB4sacky += Runyards
                    Case vraw(104)
                        vRB5sackn += 1
                        vRB5sacky += Runyards
                    ' Receiver name slots continue the 11-entry stride from 115 to 192. This lets
                    ' a non-quarterback passer, such as a back or receiver throwing, still get
                    ' sacks credited.
                    Case vraw(115)
                        vWR1sackn += 1
                        vWR1sacky += Runyards
                    Case vraw(126)
                        vWR2sackn += 1
                        vWR2sacky += Runyards
                    Case vraw(137)
                        vWR3sackn += 1
                        vWR3sacky += Runyards
                    Case vraw(148)
                        vWR4sackn += 1
                        vWR4sacky += Runyards
                    Case vraw(159)
                        vWR5sackn += 1
                        vWR5sacky += Runyards
                    Case vraw(170)
                        vWR6sackn += 1
                        vWR6sacky += Runyards
                    Case vraw(181)
                        vWR7sackn += 1
                        vWR7sacky += Runyards
                    Case vraw(192)
                        vWR8sackn += 1
                        vWR8sacky += Runyards
                End Select
            Else
                ' Home possession subtracts the negative loss, which raises yardline toward 100.
                ' That is the home team's backward direction.
                yardline -= Runyards
                ' Same slot layout as the visitor table, read from hraw with the same indices.
                Select Case passer
                    Case hraw(28)
                        hQB1sackn += 1
                        hQB1sacky += Runyards
                    Case hraw(36)
                        hQB2sackn += 1
                        hQB2sacky += Runyards
                    Case hraw(44)
                        hQB3sackn += 1
                        hQB3sacky += Runyards
                    Case hraw(52)
                        hQB4sackn += 1
                        hQB4sacky += Runyards
                    Case hraw(60)
                        hRB1sackn += 1
                        hRB1sacky += Runyards
                    Case hraw(71)
                        hRB2sackn += 1
                        hRB2sacky += Runyards
                    Case hraw(82)
                        hRB3sackn += 1
                        hRB3sacky += Runyards
                    Case hraw(93)
                        hRB4sackn += 1
                        hRB4sacky += Runyards
                    Case hraw(104)
                        hRB5sackn += 1
                        hRB5sacky += Runyards
                    Case hraw(115)
                        hWR1sackn += 1
                        hWR1sacky += Runyards
                    Case hraw(126)
                        hWR2sackn += 1
                        hWR2sacky += Runyards
                    Case hraw(137)
                        hWR3sackn += 1
                        hWR3sacky += Runyards
                    Case hraw(148)
                        hWR4sackn += 1
                        hWR4sacky += Runyards
                    Case hraw(159)
                        hWR5sackn += 1
                        hWR5sacky += Runyards
                    Case hraw(170)
                        hWR6sackn += 1
                        hWR6sacky += Runyards
                    Case hraw(181)
                        hWR7sackn += 1
                        hWR7sacky += Runyards
                    Case hraw(192)
                        hWR8sackn += 1
                        hWR8sacky += Runyards
                End Select
            End If
            ' Re-rolled so that it picks one of the four sack or fumble phrasings below.
            passrandomizer = Dice.Next(1, 5)
            ' Fumble roll; only a value of 1 leads to a fumble.
            Dim fumble As Integer = Dice.Next(1, 20)
            ' Bad weather in either direction (weathernumber above 5 or below -5), together with
            ' hiFumble, turns a roll of 2 into a fumble too. Two roll values then fumble instead
            ' of one. hiFumble here is whatever earlier code left in the field.
            If (weathernumber > 5 Or weathernumber < -5) And hiFumble And fumble = 2 Then
                fumble = 1
            End If
            ' Fumbled sack: the message depends on the pickupchance roll and on the line note. The
            ' stage after this is reached through PassMidSackFum instead of PassMidSack.
            If fumble = 1 Then
                ' pickupchance is a form field, so the result of this roll stays set for whatever
                ' reads it after this method returns.
                Dim pickup As Integer = Dice.Next(1, 3)
                If pickup = 1 Then
                    pickupchance = True
                Else
                    pickupchance = False
                End If
                ' The fumble sound plays before the text is set, so it plays as the message
                ' appears.
                soundfumble()
                ' With pickupchance set, the message states the ball is out. Without it, the text
                ' ends asking who has the ball.
                If pickupchance Then
                    ' When the line note reports a bad block, the message names the lineman from
                    ' activeOLiner_global and the passer instead of using a random phrasing.
                    If activeOLineResult_global.Contains("block badly") Then
                        pbp.Text = activeOLiner_global & " missed a block, and " & passer & " is HIT!  The ball is OUT!  FUMBLE!"
                    Else
                        Select Case passrandomizer
                            Case 1
                                pbp.Text = "He's HIT and the ball is OUT!  FUMBLE!"
                            Case 2
                                pbp.Text = "...and " & passer & " is hit and STRIPPED of the football!  FUMBLE!"
                            Case 3
                                pbp.Text = "and he'll be SACKED!  The ball comes free!  FUMBLE!"
                            Case 4
                                pbp.Text = "He's HIT FROM BEHIND and the ball comes out!  FUMBLE!"
                        End Select
                    End If
                Else
                    ' Same blame rule as above, in the wording used when possession of the ball is
                    ' left unsettled.
                    If activeOLineResult_global.Contains("block badly") Then
                        pbp.Text = activeOLiner_global & " missed a block, and " & passer & " is HIT!  FUMBLE!  Who has it???"
                    Else
                        Select Case passrandomizer
                            Case 1
                                pbp.Text = "He's HIT and the ball is OUT!  FUMBLE!  Who has it???"
                            Case 2
                                pbp.Text = "...and " & passer & " is hit and STRIPPED of the football!  FUMBLE!  Who has it???"
                            Case 3
                                pbp.Text = "and he'll be SACKED!  The ball comes free!  FUMBLE!  Who fell on top of it???"
                            Case 4
                                pbp.Text = "He's HIT FROM BEHIND and the ball comes out!  FUMBLE!  Who fell on top of it???"
                        End Select
                    End If
                End If
                ' Refresh repaints the label at once, so the text shows before the longer timer
                ' wait begins.
                pbp.Refresh()
                ' Fumbles hold the screen longer: 3 times speeed when speeed equals 1990, and 4
                ' times for any other speeed.
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                ' Tells the following timer stage to resolve a fumble rather than a plain sack.
                PassMidSackFum = True
            Else
                ' Plain sack: the line note is added after the phrasing, so the reason for the
                ' pressure reads second.
                soundTFL()
                Select Case passrandomizer
                    Case 1
                        pbp.Text = "He's HIT AND DROPPED! " & activeOLineResult_global
                    Case 2
                        pbp.Text = "DOWN goes " & passer & "! " & activeOLineResult_global
                    Case 3
                        pbp.Text = "and he'll be SACKED! " & activeOLineResult_global
                    Case 4
                        pbp.Text = "He's HIT FROM BEHIND and sacked! " & activeOLineResult_global
                End Select
                pbp.Refresh()
                ' Tells the following stage to finish the play as a sack with the yards already
                ' applied above.
                PassMidSack = True
            End If
            ' Any note longer than one character asks for the extra pause. Clearing it right after
            ' stops it from leaking into the next play's text.
            If activeOLineResult_global.Length > 1 Then
                dramaticpause = True
            End If
            activeOLineResult_global = ""
            activeOLiner_global = ""
            ' Runs on every sack, fumble or not, after field position and stats are already
            ' updated and before the method leaves.
            Conversionfailure()
            Exit Sub
        End If

        ' Scramble path: shows that the passer has left the pocket. It then either sets up a toss
        ' or hands the play to the run stage with the passer carrying.
        If passresult = -11 Then
            ' Picks one of four scramble phrasings. Each phrasing starts with the line note, so
            ' the cause of the pressure comes first.
            Dim whattokick As Integer = Dice.Next(1, 5)
            soundrunning()
            Select Case whattokick
                Case 1
                    pbp.Text = activeOLineResult_global & "Now " & passer & " is going to scramble..."
                Case 2
                    pbp.Text = activeOLineResult_global & passer & " is flushed out of the pocket..."
                Case 3
                    pbp.Text = activeOLineResult_global & "Pressure coming, " & passer & " will scramble and run..."
                Case 4
                    pbp.Text = activeOLineResult_global & "The pocket is collapsing, " & passer & " scrambles and runs..."
            End Select
            pbp.Refresh()
            ' The scramble text waits 2.5 times speeed when speeed equals 1990 and 3 times
            ' otherwise. Interval is an integer, so the product is converted on assignment.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            ' yardsNeeded stays True unless the passer is one of the possessing team's four
            ' quarterback slots and the entry five places after that slot's name (33, 41, 49 or
            ' 57) is the string "0". Only then can the toss branch below happen.
            Dim yardsNeeded As Boolean = True
            If vposssb.Visible = True And passer = vraw(28) And vraw(33) = "0" Then
                yardsNeeded = False
            ElseIf vposssb.Visible = True And passer = vraw(36) And vraw(41) = "0" Then
                yardsNeeded = False
            ElseIf vposssb.Visible = True And passer = vraw(44) And vraw(49) = "0" Then
                yardsNeeded = False
            ElseIf vposssb.Visible = True And passer = vraw(52) And vraw(57) = "0" Then
                yardsNeeded = False
            ElseIf hposssb.Visible = True And passer = hraw(28) And hraw(33) = "0" Then
                yardsNeeded = False
            ElseIf hposssb.Visible = True And passer = hraw(36) And hraw(41) = "0" Then
                yardsNeeded = False
            ElseIf hposssb.Visible = True And passer = hraw(44) And hraw(49) = "0" Then
                yardsNeeded = False
            ElseIf hposssb.Visible = True And passer = hraw(52) And hraw(57) = "0" Then
                yardsNeeded = False
            End If
            ' The roll must come up 3 for a toss; the other conditions below must hold as well.
            Dim tossroll As Integer = Dice.Next(2, 4)
            ' A toss happens only when the roll is 3, the passer's quarterback entry allowed it
            ' above, Down is below 3 and the clock text is anything but "0:15". If any one of
            ' these fails, the play becomes a scramble run.
            If tossroll = 3 And yardsNeeded = False And Down < 3 And Timesb.Text <> "0:15" Then
                ' The toss path sets only Tosser. It leaves ballcarrier and the run flags alone
                ' for the stage that handles the toss.
                Tosser = True
                If activeOLineResult_global.Length > 1 Then
                    dramaticpause = True
                End If
                activeOLineResult_global = ""
                activeOLiner_global = ""
            Else
                ' Scramble run: the passer becomes the ball carrier and RunMID hands control to
                ' the run stage. hiFumble is raised for the rest of the run, so a bad-weather
                ' fumble roll is more likely on the carry.
                ballcarrier = passer
                hiFumble = True
                ' runORscramble supplies the verb the run stage uses in its text.
                runORscramble = "scrambles"
                ' Resets the run type to the first entry and sets archer to 1 before RunMID lets
                ' the run stage start.
                Runtype.SelectedIndex = 0
                archer = 1
                RunMID = True
                If activeOLineResult_global.Length > 1 Then
                    dramaticpause = True
                End If
                activeOLineResult_global = ""
                activeOLiner_global = ""
            End If
            ' Leaving here keeps the throw commentary below from overwriting the scramble text.
            Exit Sub
        End If


        ' Pass path: a fresh roll picks one of about ten phrasings in whichever arm below matches
        ' the pass type.
        passrandomizer = Dice.Next(1, 11)
        ' Checks whether the catch point reaches the goal line. For the visitor, yardline 80 with
        ' caughtat 20 gives 100, which is at least 100. For home, yardline 15 with caughtat 15
        ' gives 0, which is at most 0. Either case uses end-zone wording.
        If (vposssb.Visible = True And yardline + caughtat >= 100) Or (hposssb.Visible = True And yardline - caughtat <= 0) Then
            ' Pass type 0 in the end zone: quick-out and pylon wording, shown for twice speeed.
            If Passtype.SelectedIndex = 0 Then
                Timer3.Interval = speeed * 2
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " fires for " & receivername & " at the pylon..."
                    Case 2
                        pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws the quick out to " & receivername & " in the end zone..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                    Case 5
                        pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                    Case 6
                        pbp.Text = passer & " throws to the pylon for " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " fires the quick out to " & receivername & " at the goal line..."
                    Case 8
                        pbp.Text = passer & " quickly fires to " & receivername & " in the end zone..."
                    Case 9
                        pbp.Text = passer & " throws to the goal line for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires the quick out to the end zone -- " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 1 Then
                Timer3.Interval = speeed * 2
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " fires over the middle for " & receivername & " in the end zone..."
                    Case 2
                        pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws the quick slant to " & receivername & " in the end zone..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                    Case 5
                        pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                    Case 6
                        pbp.Text = passer & " throws over the middle for " & receivername & " in the end zone..."
                    Case 7
                        pbp.Text = passer & " fires the quick slant to " & receivername & " in the end zone..."
                    Case 8
                        pbp.Text = passer & " quickly fires for " & receivername & " in the end zone..."
                    Case 9
                        pbp.Text = passer & " sends a quick slant to the end zone for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires the quick slant to the end zone -- " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 3 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " throws the fade route to " & receivername & " in the end zone..."
                    Case 2
                        pbp.Text = passer & " lobs it to the corner of the end zone for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws for " & receivername & " in the end zone..."
                    Case 4
                        pbp.Text = passer & " looking for " & receivername & " in the end zone..."
                    Case 5
                        pbp.Text = passer & " throws the fade route for " & receivername & " in the end zone..."
                    Case 6
                        pbp.Text = passer & " throws to the corner of the end zone for " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " throws the fade route for " & receivername & " in the end zone..."
                    Case 8
                        pbp.Text = passer & " is looking to the end zone for " & receivername & "..."
                    Case 9
                        pbp.Text = passer & " sends the fade route into the end zone for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires for " & receivername & " in the corner of the end zone..."
                End Select
            ElseIf Passtype.SelectedIndex = 4 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                    Case 2
                        pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                    Case 3
                        pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                    Case 4
                        pbp.Text = passer & " throws for " & receivername & " in the end zone..."
                    Case 5
                        pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                    Case 6
                        pbp.Text = passer & " passes to the end zone -- " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " throws into the end zone for " & receivername & "..."
                    Case 8
                        pbp.Text = passer & " passes it into the end zone for " & receivername & "..."
                    Case 9
                        pbp.Text = passer & " sends one to the end zone for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires for " & receivername & " in the back of the end zone..."
                End Select
            ElseIf Passtype.SelectedIndex = 5 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " fires over the middle -- " & receivername & " in the end zone..."
                    Case 2
                        pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws the slant to " & receivername & " in the end zone..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                    Case 5
                        pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                    Case 6
                        pbp.Text = passer & " throws over the middle for " & receivername & " in the end zone..."
                    Case 7
                        pbp.Text = passer & " fires the slant to " & receivername & " in the end zone..."
                    Case 8
                        pbp.Text = passer & " passes over the middle for " & receivername & " in the end zone..."
                    Case 9
                        pbp.Text = passer & " sends the slant into the end zone for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires a slant pass to the end zone for " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 6 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                ' Close means within 15 yards of the goal being attacked: visitor yardline 85 or
                ' more, or home yardline 15 or less. At visitor yardline 84 the long-throw wording
                ' is used.
                If (vposssb.Visible = True And yardline >= 85) Or (hposssb.Visible = True And yardline <= 15) Then
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " throws the fade route to " & receivername & " in the end zone..."
                        Case 2
                            pbp.Text = passer & " lobs it to the corner of the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws for " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                        Case 5
                            pbp.Text = passer & " throws a fade route for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws to the corner of the end zone for " & receivername & "..."
                        Case 7
                            pbp.Text = passer & " throws the fade route to " & receivername & " in the end zone..."
                        Case 8
                            pbp.Text = passer & " is looking to the end zone for " & receivername & "..."
                        Case 9
                            pbp.Text = passer & " sends the fade route into the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " fires for " & receivername & " in the corner of the end zone..."
                    End Select
                Else
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " is throwing for the end zone -- " & receivername & "..."
                        Case 2
                            pbp.Text = passer & " sends it into the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws long for " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " deep in the end zone..."
                        Case 5
                            pbp.Text = passer & " sends one long for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws deep into the end zone for " & receivername & "..."
                        Case 7
                            pbp.Text = passer & " throws a deep ball for " & receivername & " -- end zone..."
                        Case 8
                            pbp.Text = passer & " is looking long -- to the end zone for " & receivername & "..."
                        Case 9
                            pbp.Text = passer & " sends one to the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " sends one into the end zone -- " & receivername & "..."
                    End Select
                End If
            ElseIf Passtype.SelectedIndex = 7 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                If (vposssb.Visible = True And yardline >= 85) Or (hposssb.Visible = True And yardline <= 15) Then
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " fires over the middle for " & receivername & " in the end zone..."
                        Case 2
                            pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws the slant to " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                        Case 5
                            pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws over the middle for " & receivername & " in the end zone..."
                        Case 7
                            pbp.Text = passer & " fires the slant to " & receivername & " in the end zone..."
                        Case 8
                            pbp.Text = passer & " passes over the middle for " & receivername & " in the end zone..."
                        Case 9
                            pbp.Text = passer & " sends the slant into the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " fires a slant pass to the end zone for " & receivername & "..."
                    End Select
                Else
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " is throwing for the end zone for " & receivername & "..."
                        Case 2
                            pbp.Text = passer & " sends it into the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws long for " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " deep in the end zone..."
                        Case 5
                            pbp.Text = passer & " sends one long for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws deep into the end zone -- " & receivername & "..."
                        Case 7
                            pbp.Text = passer & " throws a deep ball for " & receivername & " -- end zone..."
                        Case 8
                            pbp.Text = passer & " is looking long -- to the end zone for " & receivername & "..."
                        Case 9
                            pbp.Text = passer & " sends one to the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " sends one into the end zone for " & receivername & "..."
                    End Select
                End If
            ElseIf Passtype.SelectedIndex = 8 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                If (vposssb.Visible = True And yardline >= 85) Or (hposssb.Visible = True And yardline <= 15) Then
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                        Case 2
                            pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws to " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                        Case 5
                            pbp.Text = passer & " looks and fires for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws for " & receivername & " in the end zone..."
                        Case 7
                            pbp.Text = passer & " fires to " & receivername & " in the end zone..."
                        Case 8
                            pbp.Text = passer & " passes for " & receivername & " in the end zone..."
                        Case 9
                            pbp.Text = passer & " passes to the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " passes for " & receivername & " in the end zone..."
                    End Select
                Else
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " is throwing LONG to the end zone for " & receivername & "..."
                        Case 2
                            pbp.Text = passer & " sends it DEEP into the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws long for " & receivername & " -- end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " deep in the end zone..."
                        Case 5
                            pbp.Text = passer & " sends one long for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws deep into the end zone for " & receivername & "..."
                        Case 7
                            pbp.Text = passer & " throws a deep ball for " & receivername & " in the end zone..."
                        Case 8
                            pbp.Text = passer & " is looking long -- to the end zone for " & receivername & "..."
                        Case 9
                            pbp.Text = passer & " sends a deep ball to the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " sends one deep -- to the end zone for " & receivername & "..."
                    End Select
                End If
            Else
                If (vposssb.Visible = True And yardline >= 85) Or (hposssb.Visible = True And yardline <= 15) Then
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 2.5
                    Else
                        Timer3.Interval = speeed * 3
                    End If
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " fires for " & receivername & " in the end zone..."
                        Case 2
                            pbp.Text = passer & " throws to the end zone for " & receivername & "..."
                        Case 3
                            pbp.Text = passer & " throws to " & receivername & " in the end zone..."
                        Case 4
                            pbp.Text = passer & " is looking for " & receivername & " in the end zone..."
                        Case 5
                            pbp.Text = passer & " looks and fires for " & receivername & " in the end zone..."
                        Case 6
                            pbp.Text = passer & " throws for " & receivername & " in the end zone..."
                        Case 7
                            pbp.Text = passer & " fires to " & receivername & " in the end zone..."
                        Case 8
                            pbp.Text = passer & " passes for " & receivername & " in the end zone..."
                        Case 9
                            pbp.Text = passer & " passes to the end zone for " & receivername & "..."
                        Case 10, 11
                            pbp.Text = passer & " passes for " & receivername & " in the end zone..."
                    End Select
                Else
                    ' The hail-mary text waits 3 times speeed when speeed is 1990 and 4 times
                    ' otherwise, longer than any other throw.
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                    Select Case passrandomizer
                        Case 1
                            pbp.Text = passer & " will HEAVE it into the end zone..."
                        Case 2
                            pbp.Text = passer & " throws it as far as he can... to the end zone..."
                        Case 3
                            pbp.Text = passer & " lets loose the hail mary... to the end zone..."
                        Case 4
                            pbp.Text = passer & " sends a prayer loose to the end zone..."
                        Case 5
                            pbp.Text = passer & " throws it up for grabs... to the end zone..."
                        Case 6
                            pbp.Text = passer & " will send the hail mary to the end zone..."
                        Case 7
                            pbp.Text = passer & " heaves a hail mary into the end zone..."
                        Case 8
                            pbp.Text = passer & " heaves it deep... into the end zone..."
                        Case 9
                            pbp.Text = passer & " throws it as far as he can... Into the end zone..."
                        Case 10, 11
                            pbp.Text = passer & " heaves a long ball, looking for anyone in the end zone..."
                    End Select
                End If
            End If
        Else
            ' Short of the end zone, the text can note where the catch point falls relative to the
            ' first-down marker. The note applies only within two yards either side of it.
            Dim justshort As String = ""
            ' Distance minus caughtat is how far short of the marker the ball is thrown. For
            ' example, with Distance 10: caughtat 11 gives -1, "just past"; caughtat 10 gives 0,
            ' "right at"; caughtat 8 gives 2, "just short"; caughtat 5 gives 5 and no note.
            Select Case Distance - caughtat
                Case -2, -1
                    justshort = " just past the marker"
                Case 0
                    justshort = " right at the marker"
                Case 1, 2
                    justshort = " just short of the marker"
                Case Else
                    justshort = ""
            End Select
            ' When the down-and-distance display shows "G", the marker note is dropped.
            If Distancesb.Text = "G" Then
                justshort = ""
            End If
            ' Pass type 0: quick-out wording, with no marker note, shown for twice speeed.
            If Passtype.SelectedIndex = 0 Then
                Timer3.Interval = speeed * 2
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " fires short sideline for " & receivername & "..."
                    Case 2
                        pbp.Text = passer & " sends the quick out to " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws the quick out to " & receivername & "..."
                    Case 4
                        pbp.Text = passer & " fires a quick out to " & receivername & "..."
                    Case 5
                        pbp.Text = passer & " fires to the sideline for " & receivername & "..."
                    Case 6
                        pbp.Text = passer & " throws the quick out for " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " throws the quick out to " & receivername & "..."
                    Case 8
                        pbp.Text = passer & " quickly fires the out to " & receivername & "..."
                    Case 9
                        pbp.Text = passer & " throws a quick out route for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " zips a quick out route to " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 1 Then
                Timer3.Interval = speeed * 2
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " quickly fires over the middle for " & receivername & "..."
                    Case 2
                        pbp.Text = passer & " quickly throws for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " fires the quick slant to " & receivername & "..."
                    Case 4
                        pbp.Text = passer & " throws the quick slant to " & receivername & "..."
                    Case 5
                        pbp.Text = passer & " sends a quick slant over the middle for " & receivername & "..."
                    Case 6
                        pbp.Text = passer & " zips one over the middle for " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " fires the quick slant to " & receivername & "..."
                    Case 8
                        pbp.Text = passer & " throws quickly over the middle for " & receivername & "..."
                    Case 9
                        pbp.Text = passer & " throws a quick slant for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " sends the slant pass to " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 2 Then
                Timer3.Interval = speeed * 2
                Select Case passrandomizer
                    Case 1 To 3
                        pbp.Text = "It's a screen pass for " & receivername & "..."
                    Case 4 To 5
                        pbp.Text = "They set up the screen pass to " & receivername & "..."
                    Case 6 To 8
                        pbp.Text = "It's the screen pass for " & receivername & "..."
                    Case 9 To 11
                        pbp.Text = "They'll run a screen to " & receivername & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 3 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " throws one out there for " & receivername & justshort & "..."
                    Case 2
                        pbp.Text = passer & " throws for " & receivername & justshort & "..."
                    Case 3
                        pbp.Text = passer & " throws for " & receivername & justshort & "..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & justshort & "..."
                    Case 5
                        pbp.Text = passer & " throws one for " & receivername & justshort & "..."
                    Case 6
                        pbp.Text = passer & " looks to the sideline for " & receivername & justshort & "..."
                    Case 7
                        pbp.Text = passer & " passes for " & receivername & justshort & "..."
                    Case 8
                        pbp.Text = passer & " sends one to " & receivername & " on the sideline" & justshort & "..."
                    Case 9
                        pbp.Text = passer & " passes outside for " & receivername & justshort & "..."
                    Case 10, 11
                        pbp.Text = passer & " throws outside for " & receivername & justshort & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 4 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " is looking for " & receivername & " on the comeback" & justshort & "..."
                    Case 2
                        pbp.Text = passer & " fires for " & receivername & " on the curl" & justshort & "..."
                    Case 3
                        pbp.Text = passer & " throws a comeback for " & receivername & justshort & "..."
                    Case 4
                        pbp.Text = passer & " throws for " & receivername & " on the curl route" & justshort & "..."
                    Case 5
                        pbp.Text = passer & " throws a curl route for " & receivername & justshort & "..."
                    Case 6
                        pbp.Text = passer & " passes to " & receivername & justshort & "..."
                    Case 7
                        pbp.Text = passer & " throws for " & receivername & justshort & "..."
                    Case 8
                        pbp.Text = passer & " fires for " & receivername & justshort & "..."
                    Case 9
                        pbp.Text = passer & " passes for " & receivername & justshort & "..."
                    Case 10, 11
                        pbp.Text = passer & " sends one for " & receivername & justshort & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 5 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " fires over the middle for " & receivername & justshort & "..."
                    Case 2
                        pbp.Text = passer & " throws for " & receivername & justshort & "..."
                    Case 3
                        pbp.Text = passer & " throws a slant for " & receivername & justshort & "..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & " on the slant" & justshort & "..."
                    Case 5
                        pbp.Text = passer & " fires for " & receivername & " in the middle of the field..."
                    Case 6
                        pbp.Text = passer & " throws over the middle for " & receivername & justshort & "..."
                    Case 7
                        pbp.Text = passer & " fires the slant to " & receivername & justshort & "..."
                    Case 8
                        pbp.Text = passer & " throws over the middle for " & receivername & justshort & "..."
                    Case 9
                        pbp.Text = passer & " sends a slant pass for " & receivername & justshort & "..."
                    Case 10, 11
                        pbp.Text = passer & " fires for " & receivername & justshort & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 6 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " throws long for " & receivername & justshort & "..."
                    Case 2
                        pbp.Text = passer & " throws a long out to the sideline for " & receivername & justshort & "..."
                    Case 3
                        pbp.Text = passer & " throws long for " & receivername & justshort & "..."
                    Case 4
                        pbp.Text = passer & " is looking for " & receivername & justshort & "..."
                    Case 5
                        pbp.Text = passer & " throws deep to the outside for " & receivername & justshort & "..."
                    Case 6
                        pbp.Text = passer & " passes long for " & receivername & justshort & "..."
                    Case 7
                        pbp.Text = passer & " passes it deep to " & receivername & justshort & "..."
                    Case 8
                        pbp.Text = passer & " throws one long to the outside for " & receivername & justshort & "..."
                    Case 9
                        pbp.Text = passer & " passes it deep for " & receivername & justshort & "..."
                    Case 10, 11
                        pbp.Text = passer & " is looking long for " & receivername & justshort & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 7 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " throws long for " & receivername & justshort & "..."
                    Case 2
                        pbp.Text = passer & " looks downfield for a cutting " & receivername & justshort & "..."
                    Case 3
                        pbp.Text = passer & " throws long over the middle for " & receivername & justshort & "..."
                    Case 4
                        pbp.Text = passer & " is looking long for " & receivername & " downfield" & justshort & "..."
                    Case 5
                        pbp.Text = passer & " sends one deep for " & receivername & " in the middle of the field..."
                    Case 6
                        pbp.Text = passer & " passes long for " & receivername & justshort & "..."
                    Case 7
                        pbp.Text = passer & " throws deep between the hashmarks for " & receivername & justshort & "..."
                    Case 8
                        pbp.Text = passer & " is passing long for " & receivername & " in the middle of the field..."
                    Case 9
                        pbp.Text = passer & " sends one deep for " & receivername & " on the post route" & justshort & "..."
                    Case 10, 11
                        pbp.Text = passer & " throws one long for " & receivername & " cutting through the middle" & justshort & "..."
                End Select
            ElseIf Passtype.SelectedIndex = 8 Then
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 2.5
                Else
                    Timer3.Interval = speeed * 3
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " throws long for " & receivername & "..."
                    Case 2
                        pbp.Text = passer & " sends a deep ball for " & receivername & "..."
                    Case 3
                        pbp.Text = passer & " throws long, looking for " & receivername & "..."
                    Case 4
                        pbp.Text = passer & " is looking long for " & receivername & " deep..."
                    Case 5
                        pbp.Text = passer & " airs one out for " & receivername & "..."
                    Case 6
                        pbp.Text = passer & " throws deep for " & receivername & "..."
                    Case 7
                        pbp.Text = passer & " throws a deep ball for " & receivername & "..."
                    Case 8
                        pbp.Text = passer & " is looking long -- trying to hit " & receivername & "..."
                    Case 9
                        pbp.Text = passer & " sends a deep ball for " & receivername & "..."
                    Case 10, 11
                        pbp.Text = passer & " sends one deep -- " & receivername & " trying to run it down..."
                End Select
            Else
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                Select Case passrandomizer
                    Case 1
                        pbp.Text = passer & " will HEAVE it downfield..."
                    Case 2
                        pbp.Text = passer & " throws it as far as he can..."
                    Case 3
                        pbp.Text = passer & " lets loose the hail mary..."
                    Case 4
                        pbp.Text = passer & " sends the hail mary downfield..."
                    Case 5
                        pbp.Text = passer & " throws it up for grabs -- deep downfield..."
                    Case 6
                        pbp.Text = passer & " will send the hail mary downfield..."
                    Case 7
                        pbp.Text = passer & " heaves a hail mary downfield..."
                    Case 8
                        pbp.Text = passer & " heaves it deep downfield... "
                    Case 9
                        pbp.Text = passer & " throws it as far as he can... jump ball..."
                    Case 10, 11
                        pbp.Text = passer & " heaves a long ball, looking for anyone..."
                End Select
            End If
        End If
        ' The line note goes in front of the throw text, so a blocking result reads before the
        ' pass description. An empty note leaves the text unchanged.
        pbp.Text = activeOLineResult_global & pbp.Text

        ' On the throw path, this value is the interval in force when the method returns, twice
        ' speeed whatever the pass-type arm set above.
        Timer3.Interval = speeed * 2
        ' A note longer than one character requests the extra pause before the next stage.
        If activeOLineResult_global.Length > 1 Then
            dramaticpause = True
        End If
        ' Tells the following timer stage to resolve the throw from the catch details already set.
        PassMidAction2 = True
        ' Clears the line note and lineman name so that the next play starts without them.
        activeOLineResult_global = ""
        activeOLiner_global = ""
    End Sub
End Class
