Imports System.Data.OleDb
Imports System.Media

Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Reads one digit key per press and acts on whichever prompt is showing. A visible kbprompt
    ''' wins, and then only the punt-return and field-goal prompts are read. Otherwise a visible
    ''' KBtimeout means a timeout prompt, and otherwise the Defenseselect menu is read. With none of
    ''' these showing, the key does nothing. A key outside a prompt's list is ignored and the prompt
    ''' stays open. Follow-up work is not run here but queued through flags and Timer3, whose ticks
    ''' arrive through the message loop after this handler returns, so flags set in a block are
    ''' already in place when the tick runs, whatever their order next to Timer3.Start().
    ''' </summary>
    Private Sub Form3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        'These keys will start the clock.
        If kbprompt.Visible = False Then
            ' KBtimeout is tested before Defenseselect. When both are visible, keys are taken as
            ' answers to the timeout prompt.
            If KBtimeout.Visible = False Then
                ' Keys 1-6 only count while Defenseselect is visible. Each branch hides it, which
                ' keeps a second press from choosing again through this branch.
                If Defenseselect.Visible = True Then
                    ' Key 1 records defenseeffect 1 with the label "Normal Defense". The defense
                    ' numbers are 1 Normal, 2 Goal Line, 3 Run, 4 Pass, 5 Blitzing and 6 Prevent,
                    ' and the label text and number must change together. The steps that follow
                    ' are repeated in eighteen copies: six here and six in each timeout prompt. A
                    ' change to the flow has to be made in all of them.
                    If e.KeyChar = "1" Then
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Normal Defense"
                        ' defenseisset is raised in the same step as defenseeffect. Every path in
                        ' this handler sets both before any hand-off.
                        defenseisset = True
                        defenseeffect = 1
                        ' A two-point try skips the clock and every end-of-period check. The
                        ' defense is recorded, goingfortwo is cleared so the next defense pick
                        ' takes the normal path, and the try starts right away.
                        If goingfortwo = True Then
                            goingfortwo = False
                            ' Only vposssb visible together with vocontrol False hands the try to
                            ' Vcpu2pt. In every other case the Runfor2pt and Passfor2pt buttons
                            ' are shown for a user to pick.
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            ' Both QB combo boxes are hidden on every defense pick, whichever side
                            ' has the ball.
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            ' With the clock stopped, the Else below only decides who calls the
                            ' next play. No time runs off.
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() runs before any of the checks below, so they all see the
                                ' time left after this play. When clockRunning is False this call
                                ' is skipped, so a defense pick made with the clock stopped cannot
                                ' run time off or raise any end-of-period flag.
                                Clock()
                                ' The checks are tried in this order and only the first match
                                ' acts. Halftime beats game end, game end beats the two-minute
                                ' warning, and the warning beats both 0:00 cases. Moving a branch
                                ' changes which flags are raised when two conditions hold at once,
                                ' for example a pending safety kick at 0:00.
                                If halfover = 1 Then
                                    clockRunning = False
                                    halftimeSTART = True
                                    ' Timer3 is both enabled and started so that the halftime
                                    ' handling queued by halftimeSTART is picked up on its next
                                    ' tick.
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    ' At the warning, a pending safety kick takes the place of the
                                    ' CPU hand-off. The flag is reset to 0 so the kick fires once,
                                    ' and Timer3 is not started on that path.
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    ' Hand-off. If the side shown by vposssb or hposssb is not
                                    ' under user control (vocontrol or hocontrol False),
                                    ' startthecpu and Timer3 give it the play. vposssb is tested
                                    ' first, so when it is visible the h test is never reached.
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        ' Otherwise a user calls the play. Run, PASS, SPECIAL and
                                        ' QBKNEEL are shown and no timer starts, so the game waits
                                        ' for a button click.
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Kneel is switched off near a goal line, depending on
                                        ' which side has the ball. With vposssb visible it is off
                                        ' when yardline < 2, so yardline 1 or 0 turns it off and 2
                                        ' leaves it on. With hposssb visible it is off when
                                        ' yardline > 98, so 99 or 100 turns it off and 98 leaves
                                        ' it on. If neither is visible, kneel stays enabled.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    ' Same hand-off as the running-clock case, but without
                                    ' Clock(). Nothing here can raise halftimeSTART, game_is_over,
                                    ' twominutewarning or quarter_is_over.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    ' User play call with the clock stopped. The kneel rule below
                                    ' matches the running-clock one.
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    ' Same goal-line cutoffs as above: yardline < 2 with vposssb,
                                    ' yardline > 98 with hposssb.
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "2" Then
                        ' Key 2 records defenseeffect 2 with "Goal Line Defense". Everything after
                        ' the label repeats key 1 step for step.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Goal Line Defense"
                        defenseisset = True
                        defenseeffect = 2
                        ' The two-point try starts here with the goal-line defense already
                        ' recorded, and no clock check is made.
                        If goingfortwo = True Then
                            goingfortwo = False
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() first, then the same ordered checks as for key 1.
                                Clock()
                                If halfover = 1 Then
                                    clockRunning = False
                                    halftimeSTART = True
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    ' Time is compared as text, so only a value exactly equal to
                                    ' "2:00" starts the warning. A clock that goes straight from
                                    ' "2:05" to "1:55", or writes "02:00", never matches. qtr Mod
                                    ' 2 = 0 limits the warning to even quarters: qtr 2 gives 0 and
                                    ' warns, qtr 3 gives 1 and does not.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Kneel is off at yardline 0-1 with vposssb or 99-100 with
                                        ' hposssb.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "3" Then
                        ' Key 3 records defenseeffect 3 with "Run Defense". The rest is the key 1
                        ' flow unchanged.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Run Defense"
                        defenseisset = True
                        defenseeffect = 3
                        ' Two-point path, the same as key 1: no clock and no end-of-period checks.
                        If goingfortwo = True Then
                            goingfortwo = False
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() runs before the ordered checks, as in the other keys.
                                Clock()
                                If halfover = 1 Then
                                    clockRunning = False
                                    halftimeSTART = True
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    ' Safety kick at 0:00 is tested before plain 0:00 so the kick
                                    ' is not lost.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Same goal-line cutoffs for kneel.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "4" Then
                        ' Key 4 records defenseeffect 4 with "Pass Defense". The rest is the key 1
                        ' flow unchanged.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Pass Defense"
                        defenseisset = True
                        defenseeffect = 4
                        ' Two-point path, the same as key 1.
                        If goingfortwo = True Then
                            goingfortwo = False
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() runs before the ordered checks, as in the other keys.
                                Clock()
                                If halfover = 1 Then
                                    clockRunning = False
                                    halftimeSTART = True
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    ' Plain 0:00 sends the next play through nextPlayQBpicker, not
                                    ' startthecpu.
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Same goal-line cutoffs for kneel.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "5" Then
                        ' Key 5 records defenseeffect 5 with "Blitzing Defense". The rest is the
                        ' key 1 flow unchanged.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Blitzing Defense"
                        defenseisset = True
                        defenseeffect = 5
                        ' Two-point path, the same as key 1.
                        If goingfortwo = True Then
                            goingfortwo = False
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() runs before the ordered checks, as in the other keys.
                                Clock()
                                If halfover = 1 Then
                                    clockRunning = False
                                    halftimeSTART = True
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    ' A mid-quarter safety kick is handled once and the flag is
                                    ' reset.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Same goal-line cutoffs for kneel.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "6" Then
                        ' Key 6 records defenseeffect 6 with "Prevent Defense". This is the last
                        ' key the menu accepts, and any other key leaves it open.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Prevent Defense"
                        defenseisset = True
                        defenseeffect = 6
                        ' Two-point path, the same as key 1.
                        If goingfortwo = True Then
                            goingfortwo = False
                            If vposssb.Visible = True And vocontrol = False Then
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                                Vcpu2pt()
                            Else
                                Runfor2pt.Visible = True
                                Passfor2pt.Visible = True
                                vQBComboBox1.Visible = False
                                hQBCombobox1.Visible = False
                            End If
                        Else
                            vQBComboBox1.Visible = False
                            hQBCombobox1.Visible = False
                            If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                                ' Clock() runs before the ordered checks, as in the other keys.
                                Clock()
                                If halfover = 1 Then
                                    ' Halftime is checked first, ahead of game end and the
                                    ' time-based checks.
                                    clockRunning = False
                                    halftimeSTART = True
                                    Timer3.Enabled = True
                                    Timer3.Start()
                                ElseIf gameover = -1 Then
                                    clockRunning = False
                                    game_is_over = True
                                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                    clockRunning = False
                                    twominutewarning = True
                                    vcpuotimecheck = False
                                    If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                        safetykick = 0
                                        safetykickSTART = True 'Start the safety kick for the user.
                                    Else
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    End If
                                ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                    clockRunning = False
                                    quarter_is_over = True
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                ElseIf Time = "0:00" Then
                                    clockRunning = False
                                    quarter_is_over = True
                                    vcpuotimecheck = False
                                    nextPlayQBpicker = True
                                    Timer3.Start()
                                ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    clockRunning = False
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                        vcpuotimecheck = False
                                        startthecpu = True 'Start the CPU's play if it's defending
                                        Timer3.Start()
                                    Else
                                        Run.Visible = True
                                        PASS.Visible = True
                                        SPECIAL.Visible = True
                                        QBKNEEL.Visible = True
                                        ' Same goal-line cutoffs for kneel.
                                        If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                            QBKNEEL.Enabled = False
                                        Else
                                            QBKNEEL.Enabled = True
                                        End If
                                    End If
                                End If
                            Else
                                'Start the cpu vs. CPU playcalls here!
                                If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' A timeout prompt accepts the defense keys 1-6 plus 7. Each of keys 1-6 also
                ' clears promptstatus and hides KBtimeout, so picking a defense answers the
                ' prompt. goingfortwo is not looked at on this path, so a defense picked here
                ' always goes through the clock checks. Any other key, or a promptstatus other
                ' than "htimeout" or "vtimeout", leaves the prompt open.
                If promptstatus = "htimeout" Then
                    If e.KeyChar = "1" Then
                        ' Key 1 in the "htimeout" prompt sets the same defense as key 1 of the
                        ' menu. Defenseselect is hidden too, in case it was up behind the prompt.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Normal Defense"
                        defenseisset = True
                        ' promptstatus is reset before the clock work, so a flag raised below
                        ' never runs with the prompt still marked open.
                        promptstatus = "none"
                        defenseeffect = 1
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Clock() and the ordered checks run exactly as in the menu copies.
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    ' Kneel is off at yardline 0-1 with vposssb or 99-100 with
                                    ' hposssb.
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                ' Clock stopped: hand-off only, and no time runs off.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "2" Then
                        ' Key 2 in the "htimeout" prompt: Goal Line, defenseeffect 2, and the
                        ' prompt is answered.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Goal Line Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 2
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "3" Then
                        ' Key 3 in the "htimeout" prompt: Run, defenseeffect 3, and the prompt is
                        ' answered.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Run Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 3
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "4" Then
                        ' Key 4 in the "htimeout" prompt: Pass, defenseeffect 4, and the prompt is
                        ' answered.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Pass Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 4
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "5" Then
                        ' Key 5 in the "htimeout" prompt: Blitzing, defenseeffect 5, and the
                        ' prompt is answered.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Blitzing Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 5
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "6" Then
                        ' Key 6 in the "htimeout" prompt: Prevent, defenseeffect 6, and the prompt
                        ' is answered.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Prevent Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 6
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "7" Then
                        ' Key 7 takes a timeout instead of setting a defense. promptstatus is
                        ' reset and KBtimeout hidden before the click handler runs, so later keys
                        ' no longer reach this prompt. With vposssb visible the timeout goes to
                        ' HTIMEOUT_Click, otherwise to VTIMEOUT_Click. Both arguments are Nothing,
                        ' so those handlers must not read sender or e.
                        promptstatus = "none"
                        KBtimeout.Visible = False
                        ' The timeout is routed by vposssb, not by which prompt is open.
                        ' "htimeout" and "vtimeout" therefore send key 7 to the same handler for
                        ' the same field state.
                        If vposssb.Visible = True Then
                            HTIMEOUT_Click(Nothing, Nothing)
                        Else
                            VTIMEOUT_Click(Nothing, Nothing)
                        End If
                    End If
                ElseIf promptstatus = "vtimeout" Then
                    If e.KeyChar = "1" Then
                        ' Key 1 in the "vtimeout" prompt. It mirrors the "htimeout" copy line for
                        ' line, so keep the two prompts in step.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Normal Defense"
                        defenseisset = True
                        ' The prompt is closed before the clock work, as in the "htimeout" copy.
                        promptstatus = "none"
                        defenseeffect = 1
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    ' Same goal-line cutoffs for kneel.
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "2" Then
                        ' Key 2 in the "vtimeout" prompt: Goal Line, defenseeffect 2.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Goal Line Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 2
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "3" Then
                        ' Key 3 in the "vtimeout" prompt: Run, defenseeffect 3.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Run Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 3
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "4" Then
                        ' Key 4 in the "vtimeout" prompt: Pass, defenseeffect 4.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Pass Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 4
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "5" Then
                        ' Key 5 in the "vtimeout" prompt: Blitzing, defenseeffect 5.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Blitzing Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 5
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "6" Then
                        ' Key 6 in the "vtimeout" prompt: Prevent, defenseeffect 6.
                        Defenseselect.Visible = False
                        Defensivechoice.Text = "Prevent Defense"
                        defenseisset = True
                        promptstatus = "none"
                        defenseeffect = 6
                        KBtimeout.Visible = False
                        vQBComboBox1.Visible = False
                        hQBCombobox1.Visible = False
                        If clockRunning = True Then 'Runs the clock to check to see if it should be running during CPU calls.
                            ' Same ordered checks after Clock().
                            Clock()
                            If halfover = 1 Then
                                clockRunning = False
                                halftimeSTART = True
                                Timer3.Enabled = True
                                Timer3.Start()
                            ElseIf gameover = -1 Then
                                clockRunning = False
                                game_is_over = True
                            ElseIf Time = "2:00" And qtr Mod 2 = 0 Then 'CHECKS if it's the two minute warning.
                                clockRunning = False
                                twominutewarning = True
                                vcpuotimecheck = False
                                If safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                    safetykick = 0
                                    safetykickSTART = True 'Start the safety kick for the user.
                                Else
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                End If
                            ElseIf Time = "0:00" And safetykick = 1 Then 'If the game is over and we're trying to call a safety kick, run this.
                                clockRunning = False
                                quarter_is_over = True
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            ElseIf Time = "0:00" Then
                                clockRunning = False
                                quarter_is_over = True
                                vcpuotimecheck = False
                                nextPlayQBpicker = True
                                Timer3.Start()
                            ElseIf safetykick = 1 Then 'Checks if a safetykick needs to be run.
                                clockRunning = False
                                safetykick = 0
                                safetykickSTART = True 'Start the safety kick for the user.
                            Else
                                If vposssb.Visible = True And vocontrol = False Then 'Start the cpu vs offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the cpu offense playselect process if the CPU has the ball and running.
                                    vcpuotimecheck = False
                                    startthecpu = True 'Start the CPU's play if it's defending
                                    Timer3.Start()
                                Else
                                    Run.Visible = True
                                    PASS.Visible = True
                                    SPECIAL.Visible = True
                                    QBKNEEL.Visible = True
                                    If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                        QBKNEEL.Enabled = False
                                    Else
                                        QBKNEEL.Enabled = True
                                    End If
                                End If
                            End If
                        Else
                            'Start the cpu vs. CPU playcalls here!
                            If vposssb.Visible = True And vocontrol = False Then 'Start the away CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            ElseIf hposssb.Visible = True And hocontrol = False Then 'Start the home CPU playselect process if it has the ball and is running.
                                vcpuotimecheck = False
                                startthecpu = True 'Start the CPU's play if it's defending
                                Timer3.Start()
                            Else
                                Run.Visible = True
                                PASS.Visible = True
                                SPECIAL.Visible = True
                                QBKNEEL.Visible = True
                                If (yardline < 2 And vposssb.Visible = True) Or (yardline > 98 And hposssb.Visible = True) Then
                                    QBKNEEL.Enabled = False
                                Else
                                    QBKNEEL.Enabled = True
                                End If
                            End If
                        End If
                    ElseIf e.KeyChar = "7" Then
                        ' Key 7 here clears the prompt and routes the timeout by vposssb, the same
                        ' as in "htimeout". sender and e are passed as Nothing.
                        promptstatus = "none"
                        KBtimeout.Visible = False
                        If vposssb.Visible = True Then
                            HTIMEOUT_Click(Nothing, Nothing)
                        Else
                            VTIMEOUT_Click(Nothing, Nothing)
                        End If
                    End If
                Else
                End If
            End If
        Else
            'KICKRETURN PROMPTSTATUS TO DETERMINE WHO RETURNS THE FREAKING FOOTBALL.
            If promptstatus = "hpr" Or promptstatus = "vpr" Then
                ' safemode is cleared before the key is checked. Even a key that matches nothing
                ' here drops a safe setting left over from an earlier punt. Only keys 5 and 6 set
                ' it back to True.
                safemode = False
                ' In this prompt each digit carries two choices. Odd keys pick KR_1 and even keys
                ' pick KR_2, and the pair picks the style: 1/2 return, 3/4 block, 5/6 safe. For
                ' example, key 4 is in the second pair, so it blocks, and it is even, so it uses
                ' KR_2. The "2pr" and "1pr" prompts below accept only the even or only the odd
                ' keys of the same scheme, so a key means the same thing in every punt prompt.
                If e.KeyChar = "1" Then 'Selects the first kick returner on the team.
                    kickreturner = KR_1
                    ' puntreturnaverage is always taken from the rating of the returner just
                    ' chosen, so the two describe one player. Change them together.
                    puntreturnaverage = KR_1rating
                    puntblockon = False
                    PRstyle = "(punt return)"
                    ' promptstatus returns to "none" before Prepuntaction runs. That routine
                    ' starts with the punt prompt already closed, and another key press does not
                    ' pick again unless promptstatus is set anew.
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "2" Then 'Selects the second return guy on the team.
                    ' Key 2 is the plain return with KR_2.
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = False
                    PRstyle = "(punt return)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "3" Then 'Selects first returner and sets the playtype up for a punt block
                    ' Key 3 uses KR_1 with puntblockon raised. Only keys 3 and 4 set it, and every
                    ' other choice clears it.
                    kickreturner = KR_1
                    puntreturnaverage = KR_1rating
                    puntblockon = True
                    PRstyle = "(punt block)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "4" Then 'Selects second returner and sets the playtype up for a punt block
                    ' Key 4 is the block with KR_2.
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = True
                    PRstyle = "(punt block)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "5" Then 'Selects first returner and sets the playtype for a safe punt
                    ' Key 5 is the safe punt with KR_1. safemode is set here after being cleared
                    ' above.
                    safemode = True
                    kickreturner = KR_1
                    puntreturnaverage = KR_1rating
                    puntblockon = False
                    PRstyle = "(punt safe)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "6" Then 'Selects second returner and sets the playtype up for a safe punt.
                    ' Key 6 is the safe punt with KR_2.
                    safemode = True
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = False
                    PRstyle = "(punt safe)"
                    promptstatus = "none"
                    Prepuntaction()
                Else
                End If
            ElseIf promptstatus = "v2pr" Or promptstatus = "h2pr" Then
                ' Only KR_2 is offered under "v2pr" and "h2pr". Keys 1, 3 and 5 are ignored,
                ' although safemode has already been cleared above.
                safemode = False
                If e.KeyChar = "2" Then 'Selects second returner and sets the playtype up for a return
                    ' Key 2 keeps its meaning from the two-returner prompt: a plain return with
                    ' KR_2.
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = False
                    PRstyle = "(punt return)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "4" Then 'Selects second returner and sets the playtype up for a punt block
                    ' Key 4: block with KR_2.
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = True
                    PRstyle = "(punt block)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "6" Then 'Selects second returner and sets the playtype up for a safe punt
                    ' Key 6: safe punt with KR_2.
                    safemode = True
                    kickreturner = KR_2
                    puntreturnaverage = KR_2rating
                    puntblockon = False
                    PRstyle = "(punt safe)"
                    promptstatus = "none"
                    Prepuntaction()
                Else
                End If
            ElseIf promptstatus = "h1pr" Or promptstatus = "v1pr" Then
                ' Only KR_1 is offered under "h1pr" and "v1pr". Keys 2, 4 and 6 are ignored, and
                ' safemode is cleared first as in the other punt prompts.
                safemode = False
                If e.KeyChar = "1" Then 'Selects first return guy and sets the playtype up for a return
                    ' Key 1: plain return with KR_1.
                    kickreturner = KR_1
                    puntreturnaverage = KR_1rating
                    puntblockon = False
                    PRstyle = "(punt return)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "3" Then 'Selects first returner and sets the playtype up for a punt block
                    ' Key 3: block with KR_1.
                    kickreturner = KR_1
                    puntreturnaverage = KR_1rating
                    puntblockon = True
                    PRstyle = "(punt block)"
                    promptstatus = "none"
                    Prepuntaction()
                ElseIf e.KeyChar = "5" Then 'Selects first returner and sets the playtype up for a safe punt
                    ' Key 5: safe punt with KR_1.
                    safemode = True
                    kickreturner = KR_1
                    puntreturnaverage = KR_1rating
                    puntblockon = False
                    PRstyle = "(punt safe)"
                    promptstatus = "none"
                    Prepuntaction()
                Else
                End If
            ElseIf promptstatus = "fg" Then 'This is the FG security setting which is keyed after the kick occurs.
                ' Field goal: key 1 picks the block style and key 2 the safe style. Both reset
                ' promptstatus and hide kbprompt before PreFG1point2 runs, and any other key
                ' leaves the prompt up. kickreturner, safemode and puntblockon are not written on
                ' this path.
                If e.KeyChar = "1" Then
                    ' PRstyle is written before the call, so it already holds this kick's choice
                    ' when PreFG1point2 starts. "(FG Block)" and "(FG Safe)" are the only values
                    ' this branch writes.
                    PRstyle = "(FG Block)"
                    promptstatus = "none"
                    ' Only the field-goal choices hide kbprompt in this handler. The punt choices
                    ' do not hide it here.
                    kbprompt.Visible = False
                    PreFG1point2()
                ElseIf e.KeyChar = "2" Then
                    kbprompt.Visible = False
                    PRstyle = "(FG Safe)"
                    promptstatus = "none"
                    PreFG1point2()
                Else
                End If
            End If
        End If
    End Sub

End Class
