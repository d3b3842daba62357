' Advances the in-game play-by-play one step per call of Actionroll. Each step is a Boolean flag
' on the form. The method walks a fixed ElseIf chain, clears the first flag it finds set, and runs
' that step. A step prints to pbp, plays a sound, updates stat grids or the Gamesummary log, and
' usually raises the next step's flag and sets Timer3.Interval to pace it. Sequences such as snap,
' kick, return and tackle are therefore spread over several calls that share the form's fields.
' When no flag is set, Timer3 is stopped and the chain ends.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call handles exactly one step. Conditions are tested in the order written and only the
    ''' first true one runs, so when several flags are up together the earlier branch wins and the
    ''' rest wait for later calls. Every branch clears its own flag before acting, so a step that
    ''' raises its own flag again is run once more on the next call rather than looping within this
    ''' one.
    ''' </summary>
    Sub Actionroll()
        ' When the injury option in TeamSelect reads "OFF", both no-injury markers are forced to 1
        ' on every call, before any step runs. Any step in this same call that reads them
        ' therefore already sees injuries disabled.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If
        ' dramaticpause is tested first so that a step which sets it together with a follow-up
        ' flag gets one call with no action. This call only clears the pause, and the follow-up
        ' runs on the call after it. Placed lower in the chain, the follow-up would fire on the
        ' very next call instead.
        If dramaticpause = True Then
            dramaticpause = False
        ElseIf twoptDredux = True Then 'Post Defensive Stuff. Just to make it so the FG announcing isn't delayed by the defensive stuff
            twoptDredux = False
            Twoptdefense()
        ElseIf nextbuttonredux = True Then 'Post Defensive Stuff
            nextbuttonredux = False
            NEXTPLAY_Click(Nothing, Nothing)
        ElseIf runningintokicker = True Then
            runningintokicker = False
            runningintokickerExecute()
        ElseIf roughingthekicker = True Then
            roughingthekicker = False
            roughingthekickerExecute()
        ElseIf punterhurt_rez = True Then
            punterhurt_rez = False
            punterhurtExecute()
        ElseIf punterPENhurt_rez = True Then
            punterPENhurt_rez = False
            punterPENhurtExecute()
        ElseIf kickerhurt_rez = True Then
            kickerhurt_rez = False
            kickerhurtExecute()
            ' Once the kicker injury is resolved, the pause plus FinalmissedFGEND give one idle
            ' call and then ENDmissedFG on the call after.
            dramaticpause = True
            FinalmissedFGEND = True
        ElseIf Tosser = True Then
            Tosser = False
            pbp.Text = "...and now he's forced to just throw the ball away."
            ' Tossertwo is raised before PassIncomplete is called, so it is already set while that
            ' routine runs for the thrown-away ball.
            Tossertwo = True
            soundballhitswhistle()
            PassIncomplete()
        ElseIf punterisPENhurt = True Then
            ' The three injury announcements share one pattern: print the message, then set
            ' dramaticpause and the matching _rez flag. Because dramaticpause is tested first, the
            ' next call is a pause. The call after that runs the resolution branch above:
            ' punterPENhurtExecute, punterhurtExecute or kickerhurtExecute.
            punterisPENhurt = False
            pbp.Text = "Oh no, the punter is down on the field from that hit. " & playerchooser.SelectedItem & "..."
            dramaticpause = True
            punterPENhurt_rez = True
        ElseIf punterishurt = True Then
            punterishurt = False
            pbp.Text = "Oh no, the punter is down on the field. " & playerchooser.SelectedItem & "..."
            dramaticpause = True
            punterhurt_rez = True
        ElseIf KickerIsHurt = True Then
            KickerIsHurt = False
            pbp.Text = "Oh no, the kicker is hurt! " & FGchooser.SelectedItem & " is down on the field..."
            dramaticpause = True
            kickerhurt_rez = True
        ElseIf cpu2ptredux = True Then
            cpu2ptredux = False
            ' goingfortwo is cleared. The CPU attempt then runs only for the side whose scoreboard
            ' marker is visible and whose offense is not human controlled. If neither side
            ' matches, nothing further is queued here.
            goingfortwo = False
            If vposssb.Visible = True And vocontrol = False Then
                Vcpu2pt()
            ElseIf hposssb.Visible = True And hocontrol = False Then
                Hcpu2pt()
            End If
        ElseIf prepuntactionredux = True Then
            prepuntactionredux = False
            Prepuntaction()
        ElseIf FGredux = True Then
            FGredux = False
            PreFG1point2()
        ElseIf postPasswildcat = True Then
            postPasswildcat = False
            Passit_Click(Nothing, Nothing)
        ElseIf postRunwildcat = True Then
            postRunwildcat = False
            Vr1_Click(Nothing, Nothing)
        ElseIf postRun2wildcat = True Then
            postRun2wildcat = False
            Action2ptrunSTART()
        ElseIf fumbleTier1 = True Then
            ' The fumble-return beats run on separate calls in the order tier 1, tier 2, end, when
            ' they are raised ahead of time. Only FumbleReturnEnd settles the play; the tiers only
            ' print.
            fumbleTier1 = False
            soundrunning()
            pbp.Text = "He's taking it the other way!"
        ElseIf fumbleTier2 = True Then
            fumbleTier2 = False
            pbp.Text = fumblereturner & "!  Down the sideline!"
        ElseIf fumbleTierEnd = True Then
            fumbleTierEnd = False
            FumbleReturnEnd()
        ElseIf twominutewarning = True Then
            twominutewarning = False
            pbp.Text = "We've reached the two-minute warning."
            soundwhistle()
            pbp.Refresh()
            ' Pacing rule used throughout: a speeed of exactly 1990 gets a 2.5 multiplier where
            ' other speeds get 3 (or 3 against 4 for longer beats). Example: speeed 1000 gives
            ' 3000, while 1990 gives 4975 rather than 5970.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
        ElseIf quarter_is_over = True Then
            ' Quarter end is tested before either game-over flag, so if both were up together the
            ' quarter wrap-up would run first.
            quarter_is_over = False
            Endquarter()
        ElseIf game_is_over = True Then
            game_is_over = False
            GameOverAction()
        ElseIf game_is_overPOSTSCORE = True Then
            game_is_overPOSTSCORE = False
            GameOverActionPOSTSCORE()
        ElseIf halftimeSTART = True Then
            halftimeSTART = False
            Halftimestartaction()
        ElseIf halftimeEND = True Then
            halftimeEND = False
            Halftimeendaction()
        ElseIf pregameCalledHeads = True Then
            ' Coin-toss calls and the kick-or-receive choice each run one handler. The overtime
            ' toss further down raises pregameCalledHeads or pregameCalledTails so that it reuses
            ' these handlers.
            pregameCalledHeads = False
            ActionHeads()
        ElseIf pregameCalledTails = True Then
            pregameCalledTails = False
            ActionTails()
        ElseIf pregameChooseKick = True Then
            pregameChooseKick = False
            ActionKick()
        ElseIf pregameChooseReceive = True Then
            pregameChooseReceive = False
            ActionReceive()
        ElseIf EvaluateAudible = True Then
            EvaluateAudible = False
            EvaluateAudibleAction()
        ElseIf fakePuntRunFailWrap = True Then
            fakePuntRunFailWrap = False
            FakePuntRunFailureEnd()
        ElseIf CPUfake = True Then
            CPUfake = False
            ' The three fake buttons are hidden before the CPU makes its choice. Dice.Next(1, 4)
            ' gives 1, 2 or 3, and only 2 picks the run, so the CPU fake is a run one time in
            ' three and a pass otherwise.
            kickTheFG.Visible = False
            puntFakeRun.Visible = False
            puntFakePass.Visible = False
            Dim pass_or_run As Integer = Dice.Next(1, 4)
            If pass_or_run = 2 Then
                puntFakeRun_Click(Nothing, Nothing)
            Else
                FakePuntPass_Click(Nothing, Nothing)
            End If
        ElseIf fakeRunTier2 = True Then
            fakeRunTier2 = False
            FakeRunTier2Action()
        ElseIf fakeRunTier3 = True Then
            fakeRunTier3 = False
            FakeRunTier3Action()
        ElseIf fakePuntPassSuccessAction = True Then
            fakePuntPassSuccessAction = False
            FakePuntPassSuccessAction1()
        ElseIf fakePuntPassSuccess2 = True Then
            fakePuntPassSuccess2 = False
            FakePuntPassSuccessAction2()
        ElseIf fakePuntPassSuccess3 = True Then
            fakePuntPassSuccess3 = False
            FakePuntPassSuccessAction3()
        ElseIf fakePuntPassSuccess4 = True Then
            fakePuntPassSuccess4 = False
            FakePuntPassSuccessAction4()
        ElseIf fakePuntPassBadINC = True Then
            fakePuntPassBadINC = False
            soundbatoohwhistle()
            ' The fake-button caption decides who threw. When it reads "FAKE PUNT RUN" the passer
            ' is the punter chosen in playerchooser; otherwise it is Holder, which covers the fake
            ' field goal. The interception branch below uses the same test.
            If puntFakeRun.Text = "FAKE PUNT RUN" Then
                pbp.Text = "...and the pass is INCOMPLETE!  The fake punt fails!"
                pbp.Refresh()
                passer = playerchooser.SelectedItem
            Else
                pbp.Text = "...and the pass is INCOMPLETE!  The fake field goal fails!"
                pbp.Refresh()
                passer = Holder
            End If
            PassIncomplete()
        ElseIf fakePuntPassShort = True Then
            fakePuntPassShort = False
            FakePuntPassShortAction()
        ElseIf fakePuntPassBadINT = True Then
            fakePuntPassBadINT = False
            If puntFakeRun.Text = "FAKE PUNT RUN" Then
                passer = playerchooser.SelectedItem
            Else
                passer = Holder
            End If
            ' The interception on a failed fake is set up at a fixed caughtat of 3. isFakePuntPass
            ' is raised before InterceptionAction runs, after DeterminePicker has chosen the
            ' interceptor.
            caughtat = 3
            DeterminePicker()
            isFakePuntPass = True
            InterceptionAction()
        ElseIf fakePuntPassBadCOM = True Then
            fakePuntPassBadCOM = False
            ' The catch spot is three yards past the line in the kicking team's direction: +3 when
            ' vposssb is visible, -3 otherwise. The result is then folded onto a 0 to 50 scale by
            ' taking 100 minus any value above 50. Example: yardline 60 with vposssb visible gives
            ' 63, announced as the 37.
            Dim calledyard As Integer = 0
            If vposssb.Visible = True Then
                calledyard = yardline + 3
                If calledyard > 50 Then
                    calledyard = 100 - calledyard
                End If
            Else
                calledyard = yardline - 3
                If calledyard > 50 Then
                    calledyard = 100 - calledyard
                End If
            End If
            pbp.Text = receivername & " makes the catch at the " & calledyard & " yard line..."
            soundcatch()
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            ' The completed fake continues through fakePuntPassShort on the next call.
            fakePuntPassShort = True
        ElseIf hwindtime = True Then
            hwindtime = False
            ' When the h team has no human control on offense, defense or special teams,
            ' Vwindselect is called with no prompt. Otherwise the defend buttons are shown under
            ' the team's label and Timer3 is disabled, so play halts until that choice is made.
            If hocontrol = False And hdcontrol = False And hstcontrol = False Then
                Vwindselect()
            Else
                pbp.Text = "Choose the side of the field to defend. (See wind gauge. Wind flips after 1st and 3rd quarter as field flips)"
                pbp.Refresh()
                hunit.Text = hraw(27) & " SELECT:"
                hunit.Visible = True
                vunit.Visible = False
                defendleft.Visible = True
                defendright.Visible = True
                Timer3.Enabled = False
            End If
        ElseIf vwindtime = True Then
            vwindtime = False
            ' Same choice for the v team, keyed on its own three control flags.
            If vocontrol = False And vdcontrol = False And vstcontrol = False Then
                Vwindselect()
            Else
                pbp.Text = "Choose the side of the field to defend. (See wind gauge. Wind flips after 1st and 3rd quarter as field flips)"
                pbp.Refresh()
                vunit.Text = vraw(27) & " SELECT:"
                vunit.Visible = True
                hunit.Visible = False
                defendleft.Visible = True
                defendright.Visible = True
                Timer3.Enabled = False
            End If
        ElseIf slowtheCPU = True Then
            slowtheCPU = False
            ' For slowtheCPU, the team without the ball gets its defensive coaching call. For
            ' startthecpu, the team with the ball gets offensive coaching. The side is read from
            ' whether vposssb is visible.
            If vposssb.Visible = True Then
                Hdcoaching()
            Else
                Vdcoaching()
            End If
        ElseIf startthecpu = True Then
            startthecpu = False
            If vposssb.Visible = True Then
                Vocoaching()
            Else
                Hocoaching()
            End If
        ElseIf vpregameprekick = True Then
            vpregameprekick = False
            Vkickoff()
        ElseIf hpregameprekick = True Then
            hpregameprekick = False
            Hkickoff()
        ElseIf vprekickoff1 = True Then
            vprekickoff1 = False
            ActionVprekickoff1()
        ElseIf hprekickoff1 = True Then
            hprekickoff1 = False
            ActionHprekickoff1()
        ElseIf onsidesresult = True Then
            onsidesresult = False
            ActionOnsidesResult()
        ElseIf defendleft1 = True Then
            defendleft1 = False
            Actiondefendleft()
        ElseIf defendright1 = True Then
            defendright1 = False
            Actiondefendright()
        ElseIf VkicksoffPT2 = True Then
            ' injuredNOSTATS is cleared as the second part of a kickoff begins. This undoes the
            ' flag that the return-injury branch below sets.
            VkicksoffPT2 = False : injuredNOSTATS = False
            VactionKicksoff2()
        ElseIf HkicksoffPT2 = True Then
            HkicksoffPT2 = False : injuredNOSTATS = False
            HactionKicksoff2()
        ElseIf VkicksOffKnee = True Then
            VkicksOffKnee = False
            VactionKicksoffknee()
        ElseIf VkicksOffreturn1 = True Then
            VkicksOffreturn1 = False
            VactionKicksoffreturn1()
        ElseIf HkicksOffKnee = True Then
            HkicksOffKnee = False
            HactionKicksoffknee()
        ElseIf HkicksOffreturn1 = True Then
            HkicksOffreturn1 = False
            HactionKicksoffreturn1()
        ElseIf runner_is_hurt = True Then
            ' Dice.Next(1, 3) gives 1 or 2. The ball carrier is reported hurt when the team has
            ' fewer than six active linemen or limp is 1. Otherwise injuredOLman runs first and
            ' the message is about a lineman, reading ballcarrier after that call. So with six or
            ' more linemen active, the lineman wording appears half the time, and it gets the
            ' longer interval.
            Dim limp As Integer = Dice.Next(1, 3)
            soundwhistles()
            runner_is_hurt = False
            If vposssb.Visible = True Then
                If vOLactive < 6 Or limp = 1 Then
                    pbp.Text = ballcarrier & " is down on the field. This doesn't look good."
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 2.5
                    Else
                        Timer3.Interval = speeed * 3
                    End If
                Else
                    injuredOLman()
                    ' Names held in raw slots 509 to 513 get the starting-lineman wording. Any
                    ' other name gets the generic lineman wording.
                    If ballcarrier = vraw(509) Or ballcarrier = vraw(510) Or ballcarrier = vraw(511) Or ballcarrier = vraw(512) Or ballcarrier = vraw(513) Then
                        pbp.Text = ballcarrier & " is down on the field hurt.  He's a starting offensive lineman for " & vraw(465) & "..."
                    Else
                        pbp.Text = "There's an offensive lineman down on the field for " & vraw(465) & ".  It looks like " & ballcarrier & "."
                    End If
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                End If
            Else
                If hOLactive < 6 Or limp = 1 Then
                    pbp.Text = ballcarrier & " is down on the field. This doesn't look good."
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 2.5
                    Else
                        Timer3.Interval = speeed * 3
                    End If
                Else
                    injuredOLman()
                    If ballcarrier = hraw(509) Or ballcarrier = hraw(510) Or ballcarrier = hraw(511) Or ballcarrier = hraw(512) Or ballcarrier = hraw(513) Then
                        pbp.Text = ballcarrier & " is down on the field hurt.  He's a starting offensive lineman for " & hraw(465) & "..."
                    Else
                        pbp.Text = "There's an offensive lineman down on the field for " & hraw(465) & ".  It looks like " & ballcarrier & "."
                    End If
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                End If
            End If
            pbp.Refresh()
            ' Every path through the runner injury raises runner_hurt_res, so Runner_hurtEND runs
            ' on the next call.
            runner_hurt_res = True
        ElseIf runner_hurt_res = True Then
            runner_hurt_res = False
            Runner_hurtEND()
        ElseIf VactionKicksoffinjury1 = True Or HactionKicksoffinjury1 = True Or safetypuntinjury1 = True Then
            soundwhistles()
            pbp.Text = kickreturner & " is down on the field. This doesn't look good."
            pbp.Refresh()
            injuredNOSTATS = True
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            If VactionKicksoffinjury1 = True Then
                VactionKicksoffinjury1 = False
                VactionKicksoffinjury2 = True
                ' The return grid keeps two returner rows; column 0 is the name, column 1 the
                ' return count and column 2 the yards. A matching name adds one return plus
                ' kickreturn yards. A new name fills row 0 if row 0's count cell is not yet
                ' numeric; otherwise it overwrites row 1. Example: an empty grid and a 23-yard
                ' return leave row 0 as the name, 1, 23, 0, 0.
                If vKRData(0, 0).Value = kickreturner Then
                    vKRData(1, 0).Value = CInt(vKRData(1, 0).Value) + 1
                    vKRData(2, 0).Value = CInt(vKRData(2, 0).Value) + kickreturn
                    vKRData(3, 0).Value = CInt(vKRData(3, 0).Value) + 0
                    vKRData(4, 0).Value = CInt(vKRData(4, 0).Value) + 0
                ElseIf vKRData(0, 1).Value = kickreturner Then
                    vKRData(1, 1).Value = CInt(vKRData(1, 1).Value) + 1
                    vKRData(2, 1).Value = CInt(vKRData(2, 1).Value) + kickreturn
                    vKRData(3, 1).Value = CInt(vKRData(3, 1).Value) + 0
                    vKRData(4, 1).Value = CInt(vKRData(4, 1).Value) + 0
                Else
                    If IsNumeric(vKRData(1, 0).Value) = False Then
                        vKRData(0, 0).Value = kickreturner
                        vKRData(1, 0).Value = 1
                        vKRData(2, 0).Value = kickreturn
                        vKRData(3, 0).Value = 0
                        vKRData(4, 0).Value = 0
                    Else
                        vKRData(0, 1).Value = kickreturner
                        vKRData(1, 1).Value = 1
                        vKRData(2, 1).Value = kickreturn
                        vKRData(3, 1).Value = 0
                        vKRData(4, 1).Value = 0
                    End If
                End If
                vKRData.Refresh()
            ElseIf HactionKicksoffinjury1 = True Then
                HactionKicksoffinjury1 = False
                HactionKicksoffinjury2 = True
                If hKRdata(0, 0).Value = kickreturner Then
                    hKRdata(1, 0).Value = CInt(hKRdata(1, 0).Value) + 1
                    hKRdata(2, 0).Value = CInt(hKRdata(2, 0).Value) + kickreturn
                    hKRdata(3, 0).Value = CInt(hKRdata(3, 0).Value) + 0
                    hKRdata(4, 0).Value = CInt(hKRdata(4, 0).Value) + 0
                ElseIf hKRdata(0, 1).Value = kickreturner Then
                    hKRdata(1, 1).Value = CInt(hKRdata(1, 1).Value) + 1
                    hKRdata(2, 1).Value = CInt(hKRdata(2, 1).Value) + kickreturn
                    hKRdata(3, 1).Value = CInt(hKRdata(3, 1).Value) + 0
                    hKRdata(4, 1).Value = CInt(hKRdata(4, 1).Value) + 0
                Else
                    If IsNumeric(hKRdata(1, 0).Value) = False Then
                        hKRdata(0, 0).Value = kickreturner
                        hKRdata(1, 0).Value = 1
                        hKRdata(2, 0).Value = kickreturn
                        hKRdata(3, 0).Value = 0
                        hKRdata(4, 0).Value = 0
                    Else
                        hKRdata(0, 1).Value = kickreturner
                        hKRdata(1, 1).Value = 1
                        hKRdata(2, 1).Value = kickreturn
                        hKRdata(3, 1).Value = 0
                        hKRdata(4, 1).Value = 0
                    End If
                End If
                hKRdata.Refresh()
            ElseIf safetypuntinjury1 = True Then
                safetypuntinjury1 = False
                safetypuntinjury2 = True
                ' Safety-kick injuries add only puntreturnyds to the yards column and no return
                ' count. puntORsafety picks the punt-return grid when it reads "punts" and the
                ' kick-return grid otherwise. The row is 0 on a name match and 1 in every other
                ' case.
                If puntORsafety = "punts" Then
                    If vposssb.Visible = True Then
                        If vPRdata(0, 0).Value = kickreturner Then
                            vPRdata(2, 0).Value = CInt(vPRdata(2, 0).Value) + puntreturnyds
                        Else
                            vPRdata(2, 1).Value = CInt(vPRdata(2, 1).Value) + puntreturnyds
                        End If
                    Else
                        If hPRdata(0, 0).Value = kickreturner Then
                            hPRdata(2, 0).Value = CInt(hPRdata(2, 0).Value) + puntreturnyds
                        Else
                            hPRdata(2, 1).Value = CInt(hPRdata(2, 1).Value) + puntreturnyds
                        End If
                    End If
                Else
                    If vposssb.Visible = True Then
                        If vKRData(0, 0).Value = kickreturner Then
                            vKRData(2, 0).Value = CInt(vKRData(2, 0).Value) + puntreturnyds
                        Else
                            vKRData(2, 1).Value = CInt(vKRData(2, 1).Value) + puntreturnyds
                        End If
                    Else
                        If hKRdata(0, 0).Value = kickreturner Then
                            hKRdata(2, 0).Value = CInt(hKRdata(2, 0).Value) + puntreturnyds
                        Else
                            hKRdata(2, 1).Value = CInt(hKRdata(2, 1).Value) + puntreturnyds
                        End If
                    End If
                End If
            End If
        ElseIf prepuntpause = True Then
            prepuntpause = False
            ' prepuntpause goes to a queued fake run, then a queued fake pass, and otherwise the
            ' real punt. Each queued flag is cleared as it is used.
            If puntfakerunaction = True Then
                puntfakerunaction = False
                GoFakePuntRun()
            ElseIf puntfakepassaction = True Then
                puntfakepassaction = False
                GoFakePuntPass()
            Else
                Puntaction()
            End If
        ElseIf safetypuntinjury2 = True Then
            safetypuntinjury2 = False
            ActionsafetypuntINJ()
        ElseIf VactionKicksoffinjury2 = True Then
            VactionKicksoffinjury2 = False
            VactionKicksoffINJ2()
        ElseIf HactionKicksoffinjury2 = True Then
            HactionKicksoffinjury2 = False
            HactionKicksoffINJ2()
        ElseIf VkicksOffresolution = True Then
            VkicksOffresolution = False
            VactionKicksoffResolution()
        ElseIf safetykickresolution = True Then
            safetykickresolution = False
            SafetykickresolEND()
        ElseIf HkicksOffresolution = True Then
            HkicksOffresolution = False
            HactionKicksoffResolution()
        ElseIf VkicksoffHolding1 = True Then
            VkicksoffHolding1 = False
            Vactionkicksoffholding()
        ElseIf HkicksoffHolding1 = True Then
            HkicksoffHolding1 = False
            Hactionkicksoffholding()
        ElseIf safetykickhold = True Then
            safetykickhold = False
            Safetykickholdingaction()
        ElseIf VkicksoffFUMlost = True Then
            VkicksoffFUMlost = False
            VactionKicksOffFUMlost()
        ElseIf HkicksoffFUMlost = True Then
            HkicksoffFUMlost = False
            HactionKicksOffFUMlost()
        ElseIf VkicksofffumlostFINAL = True Then
            VkicksofffumlostFINAL = False
            VactionKicksFUMrecFINAL()
        ElseIf HkicksofffumlostFINAL = True Then
            HkicksofffumlostFINAL = False
            HactionKicksFUMrecFINAL()
        ElseIf puntPassAttempt = True Or puntRunAttempt = True Then
            ' The chance of a successful fake depends on Distance. From 1 to 16 it is 64 minus 3.5
            ' times Distance; from 17 to 29 it is 5; from 30 to 101 it is 2; anything else, such
            ' as zero or less, gives 10. Example: Distance 4 gives 65 - 14 - 1 = 50, and Distance
            ' 16 gives 8.
            Dim Chance As New Decimal
            Dim SuccessRoll As Integer
            Select Case Distance
                Case 1 To 16
                    Chance = 65 - (3.5 * Distance) - 1
                Case 17 To 29
                    Chance = 5
                Case 30 To 101
                    Chance = 2
                Case Else
                    Chance = 10
            End Select
            ' The chance is halved when safemode or the FG Safe defense is on, and halved again if
            ' the side with the ball has faked before. Example: 50 becomes 25, then 12.5.
            If safemode = True Or PRstyle = "(FG Safe)" Then
                Chance = Chance / 2
            End If
            If vposssb.Visible = True And vhasfaked = True Or hposssb.Visible = True And hhasfaked = True Then
                Chance = Chance / 2
            End If
            ' SuccessRoll runs from 1 to 100 and succeeds when it is at or below Chance. Before
            ' fourth down it is forced to 1000, so a fake on downs one to three always fails.
            SuccessRoll = Dice.Next(1, 101)
            If Down < 4 Then
                SuccessRoll = 1000
            End If
            ' The faked marker is set after the halving test and whatever the outcome. The first
            ' fake is therefore never halved by it, and every later fake by that team is.
            If vposssb.Visible = True Then
                vhasfaked = True
            Else
                hhasfaked = True
            End If
            If SuccessRoll <= Chance Then
                If puntPassAttempt = True Then
                    puntPassAttempt = False
                    FakePuntPassSuccess()
                Else
                    puntRunAttempt = False
                    FakePuntRunSuccess()
                End If
            Else
                If puntPassAttempt = True Then
                    puntPassAttempt = False
                    FakePuntPassFailure()
                Else
                    puntRunAttempt = False
                    FakePuntRunFailure()
                End If
            End If
        ElseIf VkicksoffFUMnotlost = True Or safetyKRfumretain = True Then
            ' safetyKRfumretain and VkicksoffFUMnotlost share this entry. The safety-kick case is
            ' handled first and queues safetykickresolution; the kickoff case queues
            ' VkicksOffresolution.
            If safetyKRfumretain = True Then
                safetyKRfumretain = False
                specialfumblekept()
                If vposssb.Visible = True Then
                    soundwhistle()
                    pbp.Text = "The " & vraw(0) & " recover the fumble. " & fumbleretainer & " fell on it."
                    ' Free kicks are logged with "- & --" where the down and distance would go;
                    ' punts log Down and the shown distance.
                    If puntORsafety = "sends the free kick" Then
                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                    Else
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                    End If
                    Gamesummary.AppendText(Environment.NewLine & kickreturner & " fumble, recovered by " & vraw(27) & " (" & fumbleretainer & ")")
                    Timeforsum()
                    ' The score tag puts the leader's score first, followed by that team's raw
                    ' slot 27. A tie prints the v score first with no name. Example: h 17, v 10
                    ' gives "17-10" plus hraw(27).
                    If vscore > hscore Then
                        currentScore = vscore & "-" & hscore & " " & vraw(27)
                    ElseIf vscore < hscore Then
                        currentScore = hscore & "-" & vscore & " " & hraw(27)
                    Else
                        currentScore = vscore & "-" & hscore
                    End If
                    Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                Else
                    soundwhistle()
                    pbp.Text = "The " & hraw(0) & " recover the fumble. " & fumbleretainer & " fell on it."
                    If puntORsafety = "sends the free kick" Then
                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                    Else
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                    End If
                    Gamesummary.AppendText(Environment.NewLine & kickreturner & " fumble, recovered by " & hraw(27) & " (" & fumbleretainer & ")")
                    Timeforsum()
                    If vscore > hscore Then
                        currentScore = vscore & "-" & hscore & " " & vraw(27)
                    ElseIf vscore < hscore Then
                        currentScore = hscore & "-" & vscore & " " & hraw(27)
                    Else
                        currentScore = vscore & "-" & hscore
                    End If
                    Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                End If
                pbp.Refresh()
                Gamesummary.Refresh()
                safetykickresolution = True
            Else
                VkicksoffFUMnotlost = False
                specialfumblekept()
                soundwhistle()
                pbp.Text = "The " & hraw(0) & " recover the fumble. " & fumbleretainer & " fell on it."
                pbp.Refresh()
                ' Before logging, kickoffdistance is raised by 5 when the TeamSelect kickoff spot
                ' is "30", lowered by 5 when it is "40", and left unchanged otherwise. The log
                ' line shows the adjusted figure.
                If TeamSelect.KOfromBOX.SelectedItem = "30" Then
                    kickoffdistance = kickoffdistance + 5
                ElseIf TeamSelect.KOfromBOX.SelectedItem = "40" Then
                    kickoffdistance = kickoffdistance - 5
                End If
                Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & vraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff " & kickoffdistance & " yards -- returned by " & kickreturner & " " & kickreturn & " yards, fum recovered by " & fumbleretainer)
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                Gamesummary.Refresh()
                VkicksOffresolution = True
            End If
        ElseIf HkicksoffFUMnotlost = True Then
            ' The h kickoff case mirrors the v one: the v team recovers, the same distance
            ' adjustment applies, and HkicksOffresolution follows.
            HkicksoffFUMnotlost = False
            specialfumblekept()
            soundwhistle()
            pbp.Text = "The " & vraw(0) & " recover the fumble. " & fumbleretainer & " fell on it."
            pbp.Refresh()
            If TeamSelect.KOfromBOX.SelectedItem = "30" Then
                kickoffdistance = kickoffdistance + 5
            ElseIf TeamSelect.KOfromBOX.SelectedItem = "40" Then
                kickoffdistance = kickoffdistance - 5
            End If
            Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & hraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff " & kickoffdistance & " yards -- returned by " & kickreturner & " " & kickreturn & " yards, fum recovered by " & fumbleretainer)
            Timeforsum()
            If vscore > hscore Then
                currentScore = vscore & "-" & hscore & " " & vraw(27)
            ElseIf vscore < hscore Then
                currentScore = hscore & "-" & vscore & " " & hraw(27)
            Else
                currentScore = vscore & "-" & hscore
            End If
            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
            Gamesummary.Refresh()
            HkicksOffresolution = True
        ElseIf safetypuntlost = True Then
            safetypuntlost = False
            Safetypuntlostaction()
        ElseIf safetypuntretained = True Then
            safetypuntretained = False
            Safetypuntretainedaction()
        ElseIf runtier1 = True Then
            runtier1 = False
            ' The run tiers are flags set ahead of time. Each tier prints a burst line if the next
            ' tier is also set, leaving that flag for the next call; otherwise ActionBIGruntackle
            ' ends the run. runtier3's own branch sits lower, after the interception tiers.
            If runtier2 = True Then
                soundrunning()
                ' playcall runs from 1 to 10. Rolls 1-2, 3-5 and 9-10 pick wording by runnerStyle,
                ' and 6-8 give a fixed line. Any Distance over 7 replaces all of these with the
                ' first-down line.
                playcall = Dice.Next(1, 11)
                If Distance > 7 Then
                    pbp.Text = "He has the first down and much more!"
                Else
                    Select Case playcall
                        Case 1 To 2
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = "He spins free into more space! Watch out!"
                                Case "Power"
                                    pbp.Text = "He breaks another tackle and gets free!"
                                Case "Speed"
                                    pbp.Text = "He takes off with speed!"
                                Case Else
                                    pbp.Text = "He bursts into space!"
                            End Select
                        Case 3 To 5
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = "He cuts left, then right into the open field!"
                                Case "Power"
                                    pbp.Text = "He runs over another man and gets free!"
                                Case "Speed"
                                    pbp.Text = "He accelerates into the open field!"
                                Case Else
                                    pbp.Text = "He cuts back across the field, room to run!"
                            End Select
                        Case 6 To 8
                            pbp.Text = "There he goes! Watch out!"
                        Case Else
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = "He cuts right, then left into the open field!"
                                Case "Power"
                                    pbp.Text = "He rumbles into the open field!"
                                Case "Speed"
                                    pbp.Text = "He takes off into the open field!"
                                Case Else
                                    pbp.Text = "He's racing through the secondary!"
                            End Select
                    End Select
                End If
                pbp.Refresh()
            Else
                ActionBIGruntackle()
            End If
        ElseIf runtier2 = True Then
            runtier2 = False
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            If runtier3 = True Then
                soundrunning()
                pbp.Text = "Down the sideline!"
                pbp.Refresh()
            Else
                ActionBIGruntackle()
            End If
        ElseIf RECTier0 = True Then
            RECTier0 = False
            ActionBIGrecTACKLE()
        ElseIf RECTier1 = True Then
            ' RECTier1 prints a catch-and-run line. If RECTier2 is not set, it raises RECTier0,
            ' whose branch runs ActionBIGrecTACKLE to end the play. Tier 2 follows the same rule,
            ' and tier 3 always hands over to RECTier0.
            Timer3.Interval = speeed * 2
            RECTier1 = False
            playcall = Dice.Next(1, 5)
            ' soundcheer plays unless vposssb is visible at a non-neutral site, in which case
            ' soundboo plays instead.
            If vposssb.Visible = False Or neutralgamesite = 1 Then
                soundcheer()
            Else
                soundboo()
            End If
            Select Case playcall
                Case 1
                    Select Case runnerStyle
                        Case "Agile"
                            pbp.Text = receivername & " shakes free of his defender!"
                        Case "Power"
                            pbp.Text = receivername & " runs through a defender!"
                        Case "Speed"
                            pbp.Text = receivername & " turns on the jets!"
                        Case "Vertical"
                            pbp.Text = receivername & " strides upfield!"
                        Case Else
                            pbp.Text = receivername & " turns upfield!"
                    End Select
                Case 2
                    pbp.Text = receivername & " gets a block!"
                Case 3
                    pbp.Text = "He finds a seam!"
                Case Else
                    Select Case runnerStyle
                        Case "Agile"
                            pbp.Text = receivername & " gets some separation!  Watch out!"
                        Case "Power"
                            pbp.Text = receivername & " breaks a tackle!"
                        Case "Speed"
                            pbp.Text = receivername & " accelerates into space!"
                        Case "Vertical"
                            pbp.Text = receivername & " cuts into space!"
                        Case Else
                            pbp.Text = receivername & " finds a seam!"
                    End Select
            End Select
            pbp.Refresh()
            If RECTier2 = False Then
                RECTier0 = True
            End If
        ElseIf RECTier2 = True Then
            RECTier2 = False
            playcall = Dice.Next(1, 5)
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            soundrunning()
            Select Case playcall
                Case 1
                    pbp.Text = "He's racing through the secondary!"
                Case 2
                    pbp.Text = receivername & " is running free!"
                Case 3
                    pbp.Text = "He's racing downfield!"
                Case Else
                    pbp.Text = "He has one man to beat!"
            End Select
            pbp.Refresh()
            If RECTier3 = False Then
                RECTier0 = True
            End If
        ElseIf RECTier3 = True Then
            RECTier3 = False
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            pbp.Text = "Down the sideline!"
            pbp.Refresh()
            RECTier0 = True
        ElseIf INTTier1 = True Then
            Timer3.Interval = speeed * 2
            INTTier1 = False
            ' The interception return works like the run tiers: a line when INTTier2 is also set,
            ' otherwise ActionBIGintEND. playcall runs from 1 to 3, so one of the three lines is
            ' always chosen.
            If INTTier2 = True Then
                Soundreaction()
                playcall = Dice.Next(1, 4)
                Select Case playcall
                    Case 1
                        pbp.Text = intid & " is racing across the field!  Watch out!"
                    Case 2
                        pbp.Text = intid & " cuts back across the field... room to run!"
                    Case 3
                        pbp.Text = "He picks up some blockers!"
                End Select
                pbp.Refresh()
            Else
                ActionBIGintEND()
            End If
        ElseIf INTTier2 = True Then
            INTTier2 = False
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            If INTTier3 = True Then
                If vposssb.Visible = False Or neutralgamesite = 1 Then
                    soundcheer()
                Else
                    soundboo()
                End If
                pbp.Text = "Down the sideline!"
                pbp.Refresh()
            Else
                ActionBIGintEND()
            End If
        ElseIf INTTier3 = True Then
            INTTier3 = False
            ActionBIGintEND()
        ElseIf runtier3 = True Then
            runtier3 = False
            ActionBIGruntackle()
        ElseIf INTTier0 = True Then
            INTTier0 = False
            ActionBIGintEND()
        ElseIf Tier2KR = True Then
            Tier2KR = False
            ' Kickoff returns under 40 yards end with ActionKRtackle at tier 2. Longer ones get a
            ' big-return line and Tier3KR. That tier queues KRTD only when the yardline is already
            ' at or past the goal line: 0 or less with hposssb visible, 100 or more with vposssb
            ' visible.
            If kickreturn < 40 Then
                ActionKRtackle()
            Else
                pbp.Text = "This will be a big return!"
                Soundreaction()
                pbp.Refresh()
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                Tier3KR = True
            End If
        ElseIf Tier3KR = True Then
            Tier3KR = False
            If yardline <= 0 And hposssb.Visible = True Or yardline >= 100 And vposssb.Visible = True Then
                pbp.Text = kickreturner & " will take it all the way back for the TOUCHDOWN!"
                Soundscore()
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                KRTD = True
            Else
                ActionKRtackle()
            End If
        ElseIf KRTD = True Then
            KRTD = False
            ActionKRTD()
        ElseIf SKRTD = True Then
            SKRTD = False
            ActionSKRTD()
        ElseIf Tier2SPKR = True Then
            Tier2SPKR = False
            Timer3.Interval = speeed * 2
            ' The punt-return tiers grow with yardage: tier 2 goes on past 20 yards and tier 3
            ' past 40. At every tier, a return that would carry past 99 (vposssb visible) or below
            ' 1 (hposssb visible) also goes on. Tier 4 queues SKRTD only in that end-zone case.
            ' Example: yardline 70 and a 35-yard return with vposssb visible reach 105, so every
            ' tier continues.
            If puntreturnyds > 20 Or vposssb.Visible = True And yardline + puntreturnyds > 99 Or hposssb.Visible = True And yardline - puntreturnyds < 1 Then
                pbp.Text = "He finds a seam!"
                Soundreaction()
                pbp.Refresh()
                Tier3SPKR = True
            Else
                ActionSPKRtackle()
            End If
        ElseIf Tier3SPKR = True Then
            Tier3SPKR = False
            Timer3.Interval = speeed * 2
            If puntreturnyds > 40 Or vposssb.Visible = True And yardline + puntreturnyds > 99 Or hposssb.Visible = True And yardline - puntreturnyds < 1 Then
                pbp.Text = "HUGE return for " & kickreturner & "!"
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                pbp.Refresh()
                Tier4SPKR = True
            Else
                ActionSPKRtackle()
            End If
        ElseIf Tier4SPKR = True Then
            Tier4SPKR = False
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            If vposssb.Visible = True And yardline + puntreturnyds > 99 Or hposssb.Visible = True And yardline - puntreturnyds < 1 Then
                Soundscore()
                pbp.Text = kickreturner & " will take it all the way back for the TOUCHDOWN!"
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                SKRTD = True
            Else
                ActionSPKRtackle()
            End If
        ElseIf postTD = True Then
            postTD = False
            CheckotTD()
        ElseIf PATsnap = True Then
            PATsnap = False
            soundsnap()
            pbp.Text = "Good snap, good hold..."
            ' Dice.Next(1, 91) gives 1 to 90, and only 1 blocks the extra point, so one attempt in
            ' 90 is blocked. Otherwise PATisUp and then PATresult play out over the next two
            ' calls.
            FGRandomizer = Dice.Next(1, 91)
            If FGRandomizer = 1 Then
                PATblocked = True
            Else
                PATisUp = True
            End If
            pbp.Refresh()
            Timer3.Interval = speeed * 1.5
        ElseIf PATblocked = True Then
            PATblocked = False
            PATblockaction()
        ElseIf fourthcalledout = True Then
            fourthcalledout = False
            ' fourthcalledout and noiseresult re-enter the play chosen earlier and held in
            ' referringButton: "run" goes to Vr1_Click, and any other value goes to Passit_Click.
            If referringButton = "run" Then
                Vr1_Click(Nothing, Nothing)
            Else
                Passit_Click(Nothing, Nothing)
            End If
        ElseIf PATisUp = True Then
            PATisUp = False
            pbp.Text = "The kick is up..."
            soundkick()
            pbp.Refresh()
            Timer3.Interval = speeed * 1.5
            PATresult = True
        ElseIf PATresult = True Then
            PATresult = False
            ActionPATresult()
        ElseIf vtwopointPassClick = True Then
            vtwopointPassClick = False
            Passit2_Click(Nothing, Nothing)
        ElseIf vtwopointRunClick = True Then
            vtwopointRunClick = False
            Runit2_Click(Nothing, Nothing)
        ElseIf htwopointPassClick = True Then
            htwopointPassClick = False
            Passit2_Click(Nothing, Nothing)
        ElseIf htwopointRunClick = True Then
            htwopointRunClick = False
            Runit2_Click(Nothing, Nothing)
        ElseIf twopointrunSTART = True Then
            twopointrunSTART = False
            Action2ptrunSTART()
        ElseIf twopointpassSTART = True Then
            twopointpassSTART = False
            ' The wildcat note requeues itself by raising twopointpassSTART again, so the next
            ' call takes the else branch and snaps.
            If announceWildcat = True Then
                Timer3.Interval = speeed * 2.5
                pbp.Text = passer & " is in the wildcat..."
                announceWildcat = False
                twopointpassSTART = True
            Else
                soundsnappass()
                pbp.Text = passer & " is back to pass... "
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                ' twoptchance runs from 1 to 9, and pass types at index 0 or 1 force it to 3. A 1
                ' gives twoptTIME, a 2 gives twoptPRESSURE, and 3 to 9 go straight to
                ' twoptpassMID. For other pass types each extra beat appears one time in nine, and
                ' both lead on to twoptpassMID.
                Dim twoptchance As Integer = Dice.Next(1, 10)
                If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
                    twoptchance = 3
                End If
                If twoptchance = 1 Then
                    twoptTIME = True
                ElseIf twoptchance = 2 Then
                    twoptPRESSURE = True
                Else
                    twoptpassMID = True
                End If
            End If
        ElseIf twoptTIME = True Then
            twoptTIME = False
            pbp.Text = passer & " has time..."
            pbp.Refresh()
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            twoptpassMID = True
        ElseIf twoptPRESSURE = True Then
            twoptPRESSURE = False
            pbp.Text = "He's under pressure..."
            pbp.Refresh()
            Timer3.Interval = speeed * 2
            twoptpassMID = True
        ElseIf twoptpassMID = True Then
            twoptpassMID = False
            Action2ptpassMID()
        ElseIf twopointrunQB = True Then
            twopointrunQB = False
            soundrunning()
            Select Case Dice.Next(1, 4)
                Case 1
                    pbp.Text = "Nope, he's going to run it himself..."
                Case 2
                    pbp.Text = "No, " & ballcarrier & " is going to run for it..."
                Case 3
                    pbp.Text = "Now " & ballcarrier & " is going to tuck it and run..."
            End Select
            pbp.Refresh()
            ' A QB keeper on the two-point try skips straight to Action2ptrunEND on the next call.
            twopointrunEND = True
        ElseIf twopointpassSCRAM = True Then
            twopointpassSCRAM = False
            pbp.Text = "He dives for the goal line!"
            pbp.Refresh()
            ' On a scramble, RC is drawn from -35 to 50 and the passer becomes ballcarrier before
            ' Action2ptrunEND runs.
            RC = Dice.Next(-35, 51)
            ballcarrier = passer
            twopointrunEND = True
        ElseIf twopointpassEND = True Then
            twopointpassEND = False
            Action2ptpassEND()
        ElseIf twopointrunEND = True Then
            twopointrunEND = False
            Action2ptrunEND()
        ElseIf startingupOT = True Then
            startingupOT = False
            StartingupOTaction()
        ElseIf calltheOTtoss = True Then
            calltheOTtoss = False
            ' For the overtime toss, Dice.Next(1, 3) gives 1 or 2, and 2 means the v team called
            ' heads. The chosen flag runs ActionHeads or ActionTails on the next call. Timer3 is
            ' started here so the chain keeps going.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            Timer3.Start()
            Dim OTcoin As Integer = Dice.Next(1, 3)
            If OTcoin = 2 Then
                pbp.Text = "The " & vraw(0) & " have called heads..."
                pbp.Refresh()
                pregameCalledHeads = True
            Else
                pbp.Text = "The " & vraw(0) & " have called tails..."
                pbp.Refresh()
                pregameCalledTails = True
            End If
            freetoadvance = True
        ElseIf DefensivePI = True Then
            DefensivePI = False
            ' Defensive pass interference is shown in two beats: the flag line now, and
            ' DefensivePIaction on the next call.
            Soundreaction()
            pbp.Text = "But here comes the flag!"
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            pbp.Refresh()
            DefensivePI2 = True
        ElseIf DefensivePI2 = True Then
            DefensivePI2 = False
            DefensivePIaction()
        ElseIf displayQBdeclareTOoption = True Then
            displayQBdeclareTOoption = False
            ' A step that also raised nextPlayQBpicker is answered by this same prompt.
            nextPlayQBpicker = False
            DisplayQBdeclareTO()
        ElseIf nextPlayQBpicker = True Then
            nextPlayQBpicker = False
            DisplayQBdeclare()
        ElseIf safetykickSTART = True Then
            safetykickSTART = False
            Safetykickoff()
        ElseIf safetypuntAWAY = True Then
            safetypuntAWAY = False
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            pbp.Text = playerchooser.SelectedItem & " sends the free kick downfield..."
            soundkick()
            ' puntORsafety is set to "sends the free kick" here. Later branches test it to tell a
            ' safety kick from a punt, both in the summary text and when choosing the injury stat
            ' grid.
            puntORsafety = "sends the free kick"
            pbp.Refresh()
            safetypuntMID = True
        ElseIf safetypuntMID = True Then
            safetypuntMID = False
            ActionsafetypuntMID()
        ElseIf safetypuntMUFF = True Then
            safetypuntMUFF = False
            ' The muff sound is the reverse of the cheer rule above: soundboo unless vposssb is
            ' visible at a non-neutral site.
            If vposssb.Visible = False Or neutralgamesite = 1 Then
                soundboo()
            Else
                soundcheer()
            End If
            pbp.Text = "...and he MUFFS IT!  The ball is out!  FUMBLE!  Who has it???"
            pbp.Refresh()
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            safetypuntmuffEND = True
        ElseIf safetypuntmuffEND = True Then
            safetypuntmuffEND = False
            SafetypuntmuffENDaction()
        ElseIf safetypuntfaircatchEND = True Then
            safetypuntfaircatchEND = False
            SafetypuntfaircatchENDaction()
        ElseIf safetypuntreturnshowtime = True Then
            safetypuntreturnshowtime = False
            SafetyPRshowtimeaction()
        ElseIf safetyKRfum_lost = True Then
            safetyKRfum_lost = False
            SafetyKRfumlostaction()
        ElseIf PrePunt2 = True Then
            PrePunt2 = False
            PrePunt2action()
        ElseIf punt_away = True Then
            punt_away = False
            Puntaway_Click(Nothing, Nothing)
        ElseIf punt_fake = True Then
            punt_fake = False
            ' Dice.Next(1, 3) gives 1 or 2, so this queued fake is an even split, unlike the
            ' one-in-three CPUfake run above.
            Dim PR_or_PP As Integer = Dice.Next(1, 3)
            If PR_or_PP = 2 Then
                puntFakeRun_Click(Nothing, Nothing)
            Else
                FakePuntPass_Click(Nothing, Nothing)
            End If
        ElseIf punt_to = True Then
            punt_to = False
            Puntto_Click(Nothing, Nothing)
        ElseIf puntpostsnap = True Then
            puntpostsnap = False
            puntORsafety = "punts"
            ' Puntblock 1 blocks the punt. A 2 or 3 draws a kicker penalty when puntblockon is
            ' set, the clock does not read "0:15" and penalties are on. Distance under 6 makes it
            ' running into the kicker, otherwise roughing. Any other case is a normal punt.
            If Puntblock = 1 Then
                pbp.Text = "AND THE PUNT IS BLOCKED!!!"
                puntORFG = " punt "
                punt_blockedSTART = True
                soundkickblock()
            ElseIf puntblockon = True And Puntblock < 4 And Timesb.Text <> "0:15" And TeamSelect.PenaltyBOX.Text <> "OFF" Then
                soundkickpenalty()
                If Distance < 6 Then
                    pbp.Text = playerchooser.SelectedItem & " gets the punt away, but there's contact and a flag!"
                    runningintokicker = True
                Else
                    pbp.Text = playerchooser.SelectedItem & " gets the punt away, but they HIT HIM! The flag comes out!"
                    roughingthekicker = True
                End If
            Else
                ' puntoutofbounds is reset before Puntcalc, so only a value set by Puntcalc on
                ' this punt triggers the out-of-bounds cut below.
                puntoutofbounds = 0
                Puntcalc()
                ' puntkicker is the number held in the raw slot right after the punter's name
                ' slot. Only the exact values 80, 85, 90 and 100 add 2, 5, 8 or 10 yards. Anything
                ' else, including a punter not found among the five name slots, adds nothing.
                Dim puntkicker As Integer = 0
                If vposssb.Visible = True Then
                    Select Case playerchooser.SelectedItem
                        Case vraw(223)
                            puntkicker = vraw(224)
                        Case vraw(232)
                            puntkicker = vraw(233)
                        Case vraw(241)
                            puntkicker = vraw(242)
                        Case vraw(250)
                            puntkicker = vraw(251)
                        Case vraw(259)
                            puntkicker = vraw(260)
                    End Select
                Else
                    Select Case playerchooser.SelectedItem
                        Case hraw(223)
                            puntkicker = hraw(224)
                        Case hraw(232)
                            puntkicker = hraw(233)
                        Case hraw(241)
                            puntkicker = hraw(242)
                        Case hraw(250)
                            puntkicker = hraw(251)
                        Case hraw(259)
                            puntkicker = hraw(260)
                    End Select
                End If
                Select Case puntkicker
                    Case 80
                        puntlength = puntlength + 2
                    Case 85
                        puntlength = puntlength + 5
                    Case 90
                        puntlength = puntlength + 8
                    Case 100
                        puntlength = puntlength + 10
                End Select
                ' And binds before Or here. With vposssb visible at yardline 55 or beyond, every
                ' punt loses 5 yards; with hposssb visible at 45 or below, only punts over 50
                ' yards lose 5.
                If vposssb.Visible = True And yardline >= 55 Or hposssb.Visible = True And yardline <= 45 And puntlength > 50 Then
                    puntlength = puntlength - 5
                End If
                If puntoutofbounds = 1 Then
                    ' Out-of-bounds punts lose a further 3 to 12 yards.
                    Dim OOBpuntadjust As Integer = Dice.Next(3, 13)
                    puntlength = puntlength - OOBpuntadjust
                End If
                ' The ball moves in the kicking team's direction: up the yardline for the v side,
                ' down for the h side.
                If vposssb.Visible = True Then
                    yardline = yardline + puntlength
                Else
                    yardline = yardline - puntlength
                End If
                ' A punt past 99 or below 1 by a punter whose slot value is over 84 is pulled back
                ' 0 to 10 yards. Example: yardline 60, v side, 45-yard punt reaches 105; a
                ' pull-back of 7 gives a 38-yard punt to the 98. Lower values get no pull-back.
                If (yardline > 99 Or yardline < 1) And puntkicker > 84 Then
                    Dim TBpuntadjust As Integer = Dice.Next(0, 11)
                    puntlength = puntlength - TBpuntadjust
                    If yardline > 99 Then
                        yardline = yardline - TBpuntadjust
                    Else
                        yardline = yardline + TBpuntadjust
                    End If
                End If
                Dim puntdistancedesc As String = ""
                ' Punts over 50 yards are called booming and those under 35 short, using the
                ' length after every adjustment above.
                If puntlength > 50 Then
                    puntdistancedesc = " It's a booming kick..."
                ElseIf puntlength < 35 Then
                    puntdistancedesc = " It's a short one..."
                Else
                    puntdistancedesc = ""
                End If
                ' The punting grid holds up to five punters. A name match adds one punt; otherwise
                ' the first row with an empty name is filled. When all five rows are taken, row 4
                ' is overwritten.
                If vposssb.Visible = True Then
                    If vPuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        vPuntdata(1, 0).Value = CInt(vPuntdata(1, 0).Value) + 1
                    ElseIf vPuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        vPuntdata(1, 1).Value = CInt(vPuntdata(1, 1).Value) + 1
                    ElseIf vPuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        vPuntdata(1, 2).Value = CInt(vPuntdata(1, 2).Value) + 1
                    ElseIf vPuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        vPuntdata(1, 3).Value = CInt(vPuntdata(1, 3).Value) + 1
                    ElseIf vPuntdata(0, 4).Value = playerchooser.SelectedItem Then
                        vPuntdata(1, 4).Value = CInt(vPuntdata(1, 4).Value) + 1
                    ElseIf vPuntdata(0, 0).Value = "" Then
                        vPuntdata(0, 0).Value = playerchooser.SelectedItem
                        vPuntdata(1, 0).Value = 1
                        vPuntdata(2, 0).Value = 0
                        vPuntdata(3, 0).Value = 0
                        vPuntdata(4, 0).Value = 0
                    ElseIf vPuntdata(0, 1).Value = "" Then
                        vPuntdata(0, 1).Value = playerchooser.SelectedItem
                        vPuntdata(1, 1).Value = 1
                        vPuntdata(2, 1).Value = 0
                        vPuntdata(3, 1).Value = 0
                        vPuntdata(4, 1).Value = 0
                    ElseIf vPuntdata(0, 2).Value = "" Then
                        vPuntdata(0, 2).Value = playerchooser.SelectedItem
                        vPuntdata(1, 2).Value = 1
                        vPuntdata(2, 2).Value = 0
                        vPuntdata(3, 2).Value = 0
                        vPuntdata(4, 2).Value = 0
                    ElseIf vPuntdata(0, 3).Value = "" Then
                        vPuntdata(0, 3).Value = playerchooser.SelectedItem
                        vPuntdata(1, 3).Value = 1
                        vPuntdata(2, 3).Value = 0
                        vPuntdata(3, 3).Value = 0
                        vPuntdata(4, 3).Value = 0
                    Else
                        vPuntdata(0, 4).Value = playerchooser.SelectedItem
                        vPuntdata(1, 4).Value = 1
                        vPuntdata(2, 4).Value = 0
                        vPuntdata(3, 4).Value = 0
                        vPuntdata(4, 4).Value = 0
                    End If
                    vPuntdata.Refresh()
                    If puntblockon = True Then
                        soundkickooh()
                    Else
                        soundkick()
                    End If
                    If puntawayfrom = True Then
                        pbp.Text = playerchooser.SelectedItem + " gets the punt away, looking to avoid " + kickreturner + "..." & puntdistancedesc
                    Else
                        pbp.Text = playerchooser.SelectedItem + " gets the punt away..." & puntdistancedesc
                    End If
                    ' When vDBactive, vLBactive and vDLactive are all 4 or less, vNoinjury is set
                    ' to 1 for this punt.
                    If vDBactive <= 4 And vLBactive <= 4 And vDLactive <= 4 Then
                        vNoinjury = 1
                    End If
                Else
                    If hpuntdata(0, 0).Value = playerchooser.SelectedItem Then
                        hpuntdata(1, 0).Value = CInt(hpuntdata(1, 0).Value) + 1
                    ElseIf hpuntdata(0, 1).Value = playerchooser.SelectedItem Then
                        hpuntdata(1, 1).Value = CInt(hpuntdata(1, 1).Value) + 1
                    ElseIf hpuntdata(0, 2).Value = playerchooser.SelectedItem Then
                        hpuntdata(1, 2).Value = CInt(hpuntdata(1, 2).Value) + 1
                    ElseIf hpuntdata(0, 3).Value = playerchooser.SelectedItem Then
                        hpuntdata(1, 3).Value = CInt(hpuntdata(1, 3).Value) + 1
                    ElseIf hpuntdata(0, 4).Value = playerchooser.SelectedItem Then
                        hpuntdata(1, 4).Value = CInt(hpuntdata(1, 4).Value) + 1
                    ElseIf hpuntdata(0, 0).Value = "" Then
                        hpuntdata(0, 0).Value = playerchooser.SelectedItem
                        hpuntdata(1, 0).Value = 1
                        hpuntdata(2, 0).Value = 0
                        hpuntdata(3, 0).Value = 0
                        hpuntdata(4, 0).Value = 0
                    ElseIf hpuntdata(0, 1).Value = "" Then
                        hpuntdata(0, 1).Value = playerchooser.SelectedItem
                        hpuntdata(1, 1).Value = 1
                        hpuntdata(2, 1).Value = 0
                        hpuntdata(3, 1).Value = 0
                        hpuntdata(4, 1).Value = 0
                    ElseIf hpuntdata(0, 2).Value = "" Then
                        hpuntdata(0, 2).Value = playerchooser.SelectedItem
                        hpuntdata(1, 2).Value = 1
                        hpuntdata(2, 2).Value = 0
                        hpuntdata(3, 2).Value = 0
                        hpuntdata(4, 2).Value = 0
                    ElseIf hpuntdata(0, 3).Value = "" Then
                        hpuntdata(0, 3).Value = playerchooser.SelectedItem
                        hpuntdata(1, 3).Value = 1
                        hpuntdata(2, 3).Value = 0
                        hpuntdata(3, 3).Value = 0
                        hpuntdata(4, 3).Value = 0
                    Else
                        hpuntdata(0, 4).Value = playerchooser.SelectedItem
                        hpuntdata(1, 4).Value = 1
                        hpuntdata(2, 4).Value = 0
                        hpuntdata(3, 4).Value = 0
                        hpuntdata(4, 4).Value = 0
                    End If
                    hpuntdata.Refresh()
                    If puntblockon = True Then
                        soundkickooh()
                    Else
                        soundkick()
                    End If
                    If puntawayfrom = True Then
                        pbp.Text = playerchooser.SelectedItem + " gets the punt away, looking to avoid " + kickreturner + "..." & puntdistancedesc
                    Else
                        pbp.Text = playerchooser.SelectedItem + " gets the punt away..." & puntdistancedesc
                    End If
                    If hDBactive <= 4 And hLBactive <= 4 And hDLactive <= 4 Then
                        hNoinjury = 1
                    End If
                End If
                ' Only the normal-punt path queues punt_awaySTART. The block and penalty paths
                ' queued their own flags above, and all three share the pacing below.
                punt_awaySTART = True
            End If
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            pbp.Refresh()
        ElseIf punt_blockedSTART = True Then
            punt_blockedSTART = False
            Punt_blockSTARTaction()
        ElseIf blockedpuntreturn = True Then
            blockedpuntreturn = False
            BlockedpuntretACTION()
        ElseIf puntblockret2 = True Then
            puntblockret2 = False
            Puntblockret2ACTION()
        ElseIf PBtier1 = True Then
            ' Blocked-punt returns follow the same tier pattern: a line when the next tier is set,
            ' otherwise PuntblockroadEND. Tier 3 or 4 always ends the return.
            PBtier1 = False
            If PBtier2 = True Then
                pbp.Text = "Down the sideline!"
                pbp.Refresh()
            Else
                PuntblockroadEND()
            End If
        ElseIf PBtier2 = True Then
            PBtier2 = False
            If PBtier3 = True Then
                pbp.Text = "He could take it all the way!"
                pbp.Refresh()
            Else
                PuntblockroadEND()
            End If
        ElseIf PBtier3 = True Or PBtier4 = True Then
            PBtier3 = False
            PBtier4 = False
            PuntblockroadEND()
        ElseIf punt_awaySTART = True Then
            punt_awaySTART = False
            Punt_awayACTION()
        ElseIf letpuntgo = True Then
            letpuntgo = False
            Punthitsat()
        ElseIf puntrollend = True Then
            puntrollend = False
            PuntrollFINAL()
        ElseIf preFG1 = True Then
            preFG1 = False
            PreFG1action()
        ElseIf preFG1point1 = True Then
            preFG1point1 = False
            ' The defending side's special-teams control flag decides the path: hstcontrol when
            ' vposssb is visible, vstcontrol otherwise. With no human control, a defense is picked
            ' at once and PreFG1point2 follows. Otherwise a keyboard prompt with promptstatus "fg"
            ' is shown and Timer3 is stopped.
            If vposssb.Visible = True Then
                If hstcontrol = False Then
                    Dim randomaction As Integer = Dice.Next(1, 101)
                    ' FG Safe is only possible when randomaction (1 to 100) is under 6, the
                    ' kicking team has not faked, yardline is 70 or more, and Distance is under
                    ' 10. Then Safe is used unless the kicker leads by 11 or more or trails by 17
                    ' or more. Example: trailing by 14 gives Safe, trailing by 17 gives Block.
                    If randomaction < 6 And vhasfaked = False And yardline > 69 And Distance < 10 Then
                        If vscore > hscore Then
                            If vscore - hscore < 11 Then
                                PRstyle = "(FG Safe)"
                            Else
                                PRstyle = "(FG Block)"
                            End If
                        ElseIf hscore > vscore Then
                            If hscore - vscore < 17 Then
                                PRstyle = "(FG Safe)"
                            Else
                                PRstyle = "(FG Block)"
                            End If
                        Else
                            PRstyle = "(FG Safe)"
                        End If
                    Else
                        PRstyle = "(FG Block)"
                    End If
                    PreFG1point2()
                Else
                    promptstatus = "fg"
                    kbprompt.Text = "Use keyboard to select defense"
                    kbprompt.AppendText(Environment.NewLine)
                    kbprompt.AppendText(Environment.NewLine & " 1 - Field Goal Block")
                    kbprompt.AppendText(Environment.NewLine & " 2 - Field Goal Safe")
                    kbprompt.Visible = True
                    Timer3.Stop()
                End If
            Else
                If vstcontrol = False Then
                    Dim randomaction As Integer = Dice.Next(1, 101)
                    ' Mirror of the rule above for the h team kicking, where yardline must be 30
                    ' or less.
                    If randomaction < 6 And hhasfaked = False And yardline < 31 And Distance < 10 Then
                        If hscore > vscore Then
                            If hscore - vscore < 11 Then
                                PRstyle = "(FG Safe)"
                            Else
                                PRstyle = "(FG Block)"
                            End If
                        ElseIf vscore > hscore Then
                            If vscore - hscore < 17 Then
                                PRstyle = "(FG Safe)"
                            Else
                                PRstyle = "(FG Block)"
                            End If
                        Else
                            PRstyle = "(FG Safe)"
                        End If
                    Else
                        PRstyle = "(FG Block)"
                    End If
                    PreFG1point2()
                Else
                    promptstatus = "fg"
                    kbprompt.Text = "Use keyboard to select defense"
                    kbprompt.AppendText(Environment.NewLine)
                    kbprompt.AppendText(Environment.NewLine & " 1 - Field Goal Block")
                    kbprompt.AppendText(Environment.NewLine & " 2 - Field Goal Safe")
                    kbprompt.Visible = True
                    Timer3.Stop()
                End If
            End If
        ElseIf preFG2 = True Then
            kbprompt.Visible = False
            kickTheFG.Visible = False
            puntFakeRun.Visible = False
            puntFakePass.Visible = False
            preFG2 = False
            Timer3.Stop()
            ' AttLength takes FGlength before the outcome is rolled.
            AttLength = FGlength
            ' FGRandomizer (1 to 36) picks the outcome: 1 is a pre-snap penalty, 3 a block,
            ' anything else a kick in the air. A 1 is kept only when RollInt (1 to 100) is at or
            ' below blockthreshold; a random 1 outside it becomes 30. With penalties off, the 1 is
            ' re-rolled from 2 to 36.
            FGRandomizer = Dice.Next(1, 37)
            Dim RollInt As Integer = Dice.Next(1, 101)
            Dim blockthreshold As New Decimal
            ' blockthreshold is a third of raw slot 464 for each team plus crowdnoisepen. Example:
            ' both at 6 with crowd noise gives 2 + 2 + 2 = 6, so RollInt 1 to 6 brings the
            ' penalty.
            blockthreshold = (CDec(vraw(464)) / 3) + (CDec(hraw(464)) / 3) + crowdnoisepen
            If RollInt <= blockthreshold Then
                FGRandomizer = 1
                If TeamSelect.PenaltyBOX.Text = "OFF" Then
                    FGRandomizer = Dice.Next(2, 37)
                End If
            Else
                If FGRandomizer = 1 Then
                    FGRandomizer = 30
                End If
            End If
            ' FG Safe forces 4, so that defense never blocks the kick or draws the pre-snap
            ' penalty here.
            If PRstyle = "(FG Safe)" Then
                FGRandomizer = 4
            End If
            If FGRandomizer <= 1 Then
                ' The penalty beat uses speeed times 0.8. Timer3 was stopped above and is started
                ' again once the outcome flag is set.
                Timer3.Interval = speeed * 0.8
                presnapPENALTY = True
            ElseIf FGRandomizer = 3 Then
                soundsnap()
                pbp.Text = "Good snap, good hold..."
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                FGkickBLOCK = True
            Else
                soundsnap()
                pbp.Text = "Good snap, good hold..."
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                FGkickUP = True
            End If
            Timer3.Start()
        ElseIf noiseresult = True Then
            noiseresult = False
            If referringButton = "run" Then
                Vr1_Click(Nothing, Nothing)
            Else
                Passit_Click(Nothing, Nothing)
            End If
        ElseIf crowdnoiseaction = True Then
            crowdnoiseaction = False
            ' crowdnoisepen of 2 adds to the field-goal threshold and to the pre-snap penalty roll
            ' range. The pre-snap branch resets it to 0 once used.
            crowdnoisepen = 2
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            Dim noiseroll As Integer = Dice.Next(1, 7)
            Dim whichdownnoise As String = ""
            ' Any down other than 3 is described as fourth down.
            If Down = 3 Then
                whichdownnoise = "third down"
            Else
                whichdownnoise = "fourth down"
            End If
            soundcrowd()
            Select Case noiseroll
                Case 1
                    pbp.Text = "The crowd is on their feet, trying to cheer " + hraw(465) + " to a " + whichdownnoise + " stop!"
                Case 2
                    pbp.Text = "It's getting loud here at " + hraw(435) + "... " + hraw(465) + " looking for a stop!"
                Case 3
                    pbp.Text = "The " + hraw(465) + " faithful are on their feet, getting loud for " + whichdownnoise + "!"
                Case 4
                    pbp.Text = "The home crowd is on their feet, making some serious noise for " + whichdownnoise + "!"
                Case 5
                    pbp.Text = "The " + hraw(465) + " bench is firing up the crowd here for the " + whichdownnoise + " play!"
                Case Else
                    pbp.Text = hraw(435) + " is getting LOUD, as " + vraw(465) + " comes to the line for " + whichdownnoise + "!"
            End Select
            noiseresult = True
        ElseIf presnapPENALTY = True Then
            presnapPENALTY = False
            pbp.Text = "Hang on, we have whistles and flags on the field before the snap..."
            soundwhistles()
            pbp.Refresh()
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            presnapPENmid = True
        ElseIf presnapPENmid = True Then
            presnapPENmid = False
            Dim PENstartQualityV As Decimal
            Dim randomthreshold As Integer
            Dim startwhosteam As Integer
            ' The roll runs from 1 to one less than the rounded-up sum of both raw slot 464 values
            ' plus crowdnoisepen. A roll at or under the h value flags the h team: offsides with
            ' vposssb visible, false start otherwise. A higher roll flags the v team. Example: 6,
            ' 6 and 2 give rolls 1 to 13, so the h team is flagged on 6 of them.
            PENstartQualityV = CDec(vraw(464)) + CDec(hraw(464)) + crowdnoisepen
            randomthreshold = Dice.Next(1, Math.Ceiling(PENstartQualityV))
            ' The value drawn here is replaced in both branches below.
            startwhosteam = Dice.Next(1, 4)
            If randomthreshold <= CInt(hraw(464)) Then
                If vposssb.Visible = True Then
                    startwhosteam = 1
                Else
                    startwhosteam = 2
                End If
            Else
                If vposssb.Visible = True Then
                    startwhosteam = 2
                Else
                    startwhosteam = 1
                End If
            End If
            If crowdnoisepen = 2 Then
                crowdnoisepen = 0
            End If
            If startwhosteam <> 1 Then
                pbp.Text = "False start against the offense."
                If vposssb.Visible = True Then
                    soundvhold()
                Else
                    soundboo()
                End If
                falsestartEND = True
            Else
                pbp.Text = "Offsides against the defense."
                ' soundvhold plays whenever the v team is the one flagged, and soundboo when the h
                ' team is.
                If vposssb.Visible = False Then
                    soundvhold()
                Else
                    soundboo()
                End If
                offsidesPREend = True
            End If
            Timer3.Interval = speeed * 2
        ElseIf falsestartEND = True Then
            falsestartEND = False
            FalsestartENDaction()
        ElseIf offsidesPREend = True Then
            offsidesPREend = False
            OffsidesPREendaction()
        ElseIf FGkickBLOCK = True Then
            FGkickBLOCK = False
            soundkickblock()
            ' A blocked field goal is also two beats: the block line now, and FGkickBLOCKaction on
            ' the next call.
            pbp.Text = "and the kick is BLOCKED! They BLOCKED it!"
            pbp.Refresh()
            Timer3.Interval = speeed * 2
            FGkickblock2 = True
        ElseIf FGkickblock2 = True Then
            FGkickblock2 = False
            FGkickBLOCKaction()
        ElseIf FGkickUP = True Then
            FGkickUP = False
            soundkick()
            pbp.Text = "The kick is up..."
            pbp.Refresh()
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            ' A kick in the air resolves through FGkickUPaction on the following call.
            FGkickUP2 = True
        ElseIf FGkickUP2 = True Then
            FGkickUP2 = False
            FGkickUPaction()
        ElseIf postpen1STDOWN = True Then
            postpen1STDOWN = False
            pbp.Text = "The penalty results in a first down!"
            pbp.Refresh()
            ' A first down by penalty resets Down to 1 and calls Vis1stand10orG or Home1stand10orG
            ' for the team with the ball. It then queues the quarterback picker for the next call.
            Down = 1
            downsb.Text = Down.ToString
            If vposssb.Visible = True Then
                Vis1stand10orG()
            Else
                Home1stand10orG()
            End If
            nextPlayQBpicker = True
        ElseIf FinalmissedFGEND = True Then
            FinalmissedFGEND = False
            ENDmissedFG()
        ElseIf QBwillRUN = True Then
            QBwillRUN = False
            soundrunning()
            ' The QB-run line follows Runtype's index. An index outside 0 to 2 leaves pbp
            ' unchanged, and RunMID follows in every case.
            Select Case Runtype.SelectedIndex
                Case 0
                    pbp.Text = "Nope, he's going to run it himself..."
                Case 1
                    pbp.Text = "No, " & ballcarrier & " is going to run it to the outside..."
                Case 2
                    pbp.Text = "No, it's a designed bootleg run for " & ballcarrier & "..."
            End Select
            RunMID = True
        ElseIf ReverseTime = True Then
            ReverseTime = False
            soundrunning()
            pbp.Text = "Now " & ballcarrier & " pitches it back to " & reverserunner & " on the reverse!"
            pbp.Refresh()
            ' After the reverse, ballcarrier holds reverserunner, so later steps that read
            ' ballcarrier see the reverse runner.
            ballcarrier = reverserunner
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            RunMID = True
        ElseIf RunMID = True Then
            RunMID = False
            RunMIDACTION()
        ElseIf check1Dor4D = True Then
            check1Dor4D = False
            Check1Dor4Daction()
        ElseIf defender_is_hurt = True Then
            defender_is_hurt = False
            Defenderhurt1action()
        ElseIf D_hurtEND = True Then
            D_hurtEND = False
            D_hurtENDaction()
        ElseIf run_fum_retained = True Then
            run_fum_retained = False
            ' The retained fumble is settled within this call: Clock, RunstatsUPDATE and
            ' offensefumbleretain run in that order. The wording is then chosen by pickupchance,
            ' and the run with its fumble is logged before check1Dor4D decides the next down.
            Timer3.Interval = speeed * 2
            Clock()
            RunstatsUPDATE()
            offensefumbleretain()
            soundwhistle()
            If pickupchance = True Then
                If vposssb.Visible = True Then
                    pbp.Text = "The " & vraw(0) & " fall on top of the fumble.  " & fumbleretainer & " was quick to grab it."
                Else
                    pbp.Text = "The " & hraw(0) & " fall on top of the fumble.  " & fumbleretainer & " was quick to grab it."
                End If
            Else
                If vposssb.Visible = True Then
                    pbp.Text = "The " & vraw(0) & " recover the fumble.  " & fumbleretainer & " came out of the pile with it."
                Else
                    pbp.Text = "The " & hraw(0) & " recover the fumble.  " & fumbleretainer & " came out of the pile with it."
                End If
            End If
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards, fumble retained by " & fumbleretainer & " (vs " & Dchoice & ")")
            Gamesummary.Refresh()
            check1Dor4D = True
        ElseIf run_fum_lost = True Then
            run_fum_lost = False
            RunfumLOSTaction()
        ElseIf personal_foul = True Then
            personal_foul = False
            Personal_foulACTION()
        ElseIf hold_offense = True Then
            hold_offense = False
            Hold_ACTION()
        ElseIf PrePass = True Then
            PrePass = False
            PrePassAction()
        ElseIf PrePass2 = True Then
            PrePass2 = False
            Vpasscalculate()
        ElseIf PassMidSack = True Then
            PassMidSack = False
            PassSackEnd()
        ElseIf QBsackinjured = True Then
            QBsackinjured = False
            soundwhistles()
            ' Sack injuries mirror the runner injury. With fewer than six active linemen, or limp
            ' 1, the passer is named and becomes ballcarrier; otherwise injuredOLman runs first.
            ' Both paths lead to Runner_hurtEND through runner_hurt_res.
            Dim limp As Integer = Dice.Next(1, 3)
            If vposssb.Visible = True Then
                If vOLactive < 6 Or limp = 1 Then
                    pbp.Text = passer + " is down on the field, hurt. This doesn't look good."
                    ballcarrier = passer
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 2.5
                    Else
                        Timer3.Interval = speeed * 3
                    End If
                Else
                    injuredOLman()
                    If ballcarrier = vraw(509) Or ballcarrier = vraw(510) Or ballcarrier = vraw(511) Or ballcarrier = vraw(512) Or ballcarrier = vraw(513) Then
                        pbp.Text = ballcarrier & " is down on the field hurt.  He's a starting offensive lineman for " & vraw(465) & "..."
                    Else
                        pbp.Text = "There's an offensive lineman down on the field for " & vraw(465) & ".  It looks like " & ballcarrier & "."
                    End If
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                End If
            Else
                If hOLactive < 6 Or limp = 1 Then
                    pbp.Text = passer + " is down on the field, hurt. This doesn't look good."
                    ballcarrier = passer
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 2.5
                    Else
                        Timer3.Interval = speeed * 3
                    End If
                Else
                    injuredOLman()
                    If ballcarrier = hraw(509) Or ballcarrier = hraw(510) Or ballcarrier = hraw(511) Or ballcarrier = hraw(512) Or ballcarrier = hraw(513) Then
                        pbp.Text = ballcarrier & " is down on the field hurt.  He's a starting offensive lineman for " & hraw(465) & "..."
                    Else
                        pbp.Text = "There's an offensive lineman down on the field for " & hraw(465) & ".  It looks like " & ballcarrier & "."
                    End If
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                End If
            End If
            pbp.Refresh()
            runner_hurt_res = True
        ElseIf PassMidAction2 = True Then
            PassMidAction2 = False
            PassMidAction22()
        ElseIf battedCatch = True Then
            battedCatch = False
            ' wasbatted is set to 1 before Successfulpass is called.
            wasbatted = 1
            Successfulpass()
        ElseIf TippedPass = True Then
            TippedPass = False
            TippedPassAction()
        ElseIf BattedINT = True Then
            BattedINT = False
            InterceptionAction()
        ElseIf INTreturn = True Then
            INTreturn = False
            INTreturnAction()
        ElseIf PassMidSackFum = True Then
            PassMidSackFum = False
            SackerIdentify()
            ' After SackerIdentify, a fumble on a sack is kept or lost with even odds.
            Dim sackfumchoice As Integer = Dice.Next(1, 3)
            If sackfumchoice = 1 Then
                SackFumRetained()
            Else
                SackFumLost()
            End If
        ElseIf WRfumLOST = True Then
            WRfumLOST = False
            WRfumLOSTaction()
        ElseIf WRfumRETAINED = True Then
            WRfumRETAINED = False
            WRfumRETAINEDaction()
        ElseIf OffensivePASSpen = True Then
            OffensivePASSpen = False
            OPASSpenaction()
        ElseIf DefensivepassPEN = True Then
            DefensivepassPEN = False
            DPASSpenaction()
        ElseIf spike2 = True Then
            spike2 = False
            Spike2action()
        Else
            ' With no flag set, Timer3 stops and the step chain ends.
            Timer3.Stop()
        End If
        ' YLspace is set after every call, whatever branch ran: two spaces when Distance is under
        ' 10, one otherwise. The summary lines place it after the distance, so "3 & 7" plus two
        ' spaces and "3 & 12" plus one space reach "@" at the same width.
        If Distance < 10 Then
            YLspace = "  "
        Else
            YLspace = " "
        End If
    End Sub

End Class
