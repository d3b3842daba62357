' Picks CPU field-goal fakes, the defender credited with an interception, and the result of a
' quarterback audible, as parts of the InGame form that share its dice, raw roster arrays and play
' controls. PreFG1point2 either starts a delayed Timer3 step for a CPU kicker or hands the fake
' and kick buttons to a human. DeterminePicker fills intid and intskillpoints from the defending
' side's raw array. EvaluateAudibleAction grades the called audible and rolls against
' defenseeffect. It then fires the chosen play through Passit_Click or Vr1_Click, setting
' Passtype, Runtype, Playaction and the runner before each call.
Imports System.Media

Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relabels the punt fake buttons for a field goal, then branches on who controls the kicking
    ''' side. The CPU path sets CPUfake or preFG2 and starts Timer3 for a pause; the human path
    ''' shows the three choice buttons and stops Timer3.
    ''' </summary>
    Public Sub PreFG1point2()
        'adds a recurring 2% chance per FG play that the AI will call for a fake

        puntFakeRun.Text = "FAKE FG RUN"
        puntFakePass.Text = "FAKE FG PASS"

        ' And binds tighter than Or, so this reads as (visitor has the ball and is not
        ' human-controlled) or (home has the ball and is not human-controlled).
        If vposssb.Visible = True And vocontrol = False Or hposssb.Visible = True And hocontrol = False Then

            If vposssb.Visible = True Then

                ' Dice.Next(1, 101) yields 1 to 100, so randnminus < 3 accepts only 1 or 2. A fake
                ' also needs no earlier visitor fake, the ball past the 69 and fewer than 10 yards
                ' to go; any failure sets preFG2.
                Dim randnminus As Integer = Dice.Next(1, 101)
                If randnminus < 3 And vhasfaked = False And yardline > 69 And Distance < 10 Then
                    ' Score gate: the visitor fakes when ahead by 1 to 10, behind by 1 to 16, or
                    ' tied; larger margins fall back to preFG2. Example: leading 24-17 (7) fakes,
                    ' leading 31-17 (14) does not, trailing 3-17 (14) still fakes.
                    If vscore > hscore Then
                        If vscore - hscore < 11 Then
                            CPUfake = True
                        Else
                            preFG2 = True
                        End If
                    ElseIf hscore > vscore Then
                        If hscore - vscore < 17 Then
                            CPUfake = True
                        Else
                            preFG2 = True
                        End If
                    Else
                        CPUfake = True
                    End If
                Else
                    preFG2 = True
                End If
                ' Timer3 runs at twice the speeed interval with dramaticpause set, so the CPU
                ' decision is acted on after a delay rather than resolved here.
                Timer3.Interval = speeed * 2
                dramaticpause = True
                Timer3.Start()
            Else
                ' Home mirror of the visitor branch: yardline < 31 is the same field zone measured
                ' from the other end, and the lead and deficit margins swap sides.
                Dim randnminus As Integer = Dice.Next(1, 101)
                If randnminus < 3 And hhasfaked = False And yardline < 31 And Distance < 10 Then
                    If hscore > vscore Then
                        If hscore - vscore < 11 Then
                            CPUfake = True
                        Else
                            preFG2 = True
                        End If
                    ElseIf vscore > hscore Then
                        If vscore - hscore < 17 Then
                            CPUfake = True
                        Else
                            preFG2 = True
                        End If
                    Else
                        CPUfake = True
                    End If
                Else
                    preFG2 = True
                End If
                Timer3.Interval = speeed * 2
                dramaticpause = True
                Timer3.Start()
            End If
        Else
            ' A human kicker decides, so both fakes and the kick are shown and Timer3 is halted so
            ' no timed step fires.
            puntFakeRun.Visible = True
            puntFakePass.Visible = True
            kickTheFG.Visible = True
            Timer3.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the interceptor from the defending side's roster, stores the name in intid, and
    ''' derives intskillpoints from that player's roster entry plus a comparison of element 514 of
    ''' both raw arrays, floored at zero.
    ''' </summary>
    Public Sub DeterminePicker()
        ' intid must start empty; the Do loop below ends only once a slot has written a name into
        ' it.
        intid = ""
        ' switche walks down from 12 through twelve defender slots, LB6 first, then DB6, LB5 and
        ' so on, alternating down to DB1; each pass through the Do loop tests one slot.
        Dim switche As Integer = 12
        ' When the visitor does not have the ball, the visitor roster (vraw) supplies the
        ' defender.
        If vposssb.Visible = False Then
            Do Until intid <> ""
                ' randp is 1 to 3 and a slot is passed over when it is 2, so an eligible slot is
                ' taken two times in three. Because slot 12 is tried first, with every slot
                ' eligible LB6 gets about 67%, DB6 about 22%, LB5 about 7%, and the rest shrink by
                ' a third each step.
                Dim randp = Dice.Next(1, 4)
                Select Case switche 'determines the safety who actually picks off the pass.. linebackers are more likely to do it
                    Case 12
                        ' A slot qualifies only when its injury flag is clear, its name is longer
                        ' than one character and it is not the current kickreturner; any failure,
                        ' or a randp of 2, moves to the next slot.
                        If vLB6injured = False And vraw(357).Length > 1 And randp <> 2 And vraw(357) <> kickreturner Then
                            intid = vraw(357)
                        Else
                            switche -= 1
                        End If
                    Case 11
                        If vDB6injured = False And vraw(313).Length > 1 And randp <> 2 And vraw(313) <> kickreturner Then
                            intid = vraw(313)
                        Else
                            switche -= 1
                        End If

                    Case 10
                        If vLB5injured = False And vraw(350).Length > 1 And randp <> 2 And vraw(350) <> kickreturner Then
                            intid = vraw(350)
                        Else
                            switche -= 1
                        End If
                    Case 9
                        If vDB5injured = False And vraw(304).Length > 1 And randp <> 2 And vraw(304) <> kickreturner Then
                            intid = vraw(304)
                        Else
                            switche -= 1
                        End If
                    Case 8
                        If vLB4injured = False And vraw(343).Length > 1 And randp <> 2 And vraw(343) <> kickreturner Then
                            intid = vraw(343)
                        Else
                            switche -= 1
                        End If
                    Case 7
                        If vDB4injured = False And vraw(295).Length > 1 And randp <> 2 And vraw(295) <> kickreturner Then
                            intid = vraw(295)
                        Else
                            switche -= 1
                        End If
                    Case 6
                        If vLB3injured = False And vraw(336).Length > 1 And randp <> 2 And vraw(336) <> kickreturner Then
                            intid = vraw(336)
                        Else
                            switche -= 1
                        End If
                    Case 5
                        If vDB3injured = False And vraw(286).Length > 1 And randp <> 2 And vraw(286) <> kickreturner Then
                            intid = vraw(286)
                        Else
                            switche -= 1
                        End If
                    Case 4
                        If vLB2injured = False And vraw(329).Length > 1 And randp <> 2 And vraw(329) <> kickreturner Then
                            intid = vraw(329)
                        Else
                            switche -= 1
                        End If
                    Case 3
                        If vDB2injured = False And vraw(277).Length > 1 And randp <> 2 And vraw(277) <> kickreturner Then
                            intid = vraw(277)
                        Else
                            switche -= 1
                        End If
                    Case 2
                        If vLB1injured = False And vraw(322).Length > 1 And randp <> 2 And vraw(322) <> kickreturner Then
                            intid = vraw(322)
                        Else
                            switche -= 1
                        End If
                    Case Else
                        ' Last slot: on failure switche resets to 12, so the scan starts again
                        ' from LB6 with fresh rolls.
                        If vDB1injured = False And vraw(268).Length > 1 And randp <> 2 And vraw(268) <> kickreturner Then
                            intid = vraw(268)
                        Else
                            switche = 12
                        End If
                End Select
            Loop
            ' A player's skill value sits in the element right after the name, so name index n
            ' maps to n+1. The first matching name wins if two slots hold the same text, and a
            ' name matching none of these indexes gives 0.
            If intid = vraw(268) Then
                intskillpoints = vraw(269)
            ElseIf intid = vraw(277) Then
                intskillpoints = vraw(278)
            ElseIf intid = vraw(286) Then
                intskillpoints = vraw(287)
            ElseIf intid = vraw(295) Then
                intskillpoints = vraw(296)
            ElseIf intid = vraw(304) Then
                intskillpoints = vraw(305)
            ElseIf intid = vraw(313) Then
                intskillpoints = vraw(314)
            ElseIf intid = vraw(322) Then
                intskillpoints = vraw(323)
            ElseIf intid = vraw(329) Then
                intskillpoints = vraw(330)
            ElseIf intid = vraw(336) Then
                intskillpoints = vraw(337)
            ElseIf intid = vraw(343) Then
                intskillpoints = vraw(344)
            ElseIf intid = vraw(350) Then
                intskillpoints = vraw(351)
            ElseIf intid = vraw(357) Then
                intskillpoints = vraw(358)
            ElseIf intid = vraw(364) Then
                intskillpoints = vraw(365)
            ElseIf intid = vraw(371) Then
                intskillpoints = vraw(372)
            ElseIf intid = vraw(378) Then
                intskillpoints = vraw(379)
            ElseIf intid = vraw(385) Then
                intskillpoints = vraw(386)
            ElseIf intid = vraw(392) Then
                intskillpoints = vraw(393)
            ElseIf intid = vraw(399) Then
                intskillpoints = vraw(400)
            Else
                intskillpoints = 0
            End If
            ' The defending visitor gains 30 when its element 514 is at least two below the home
            ' value, 15 when one below, and loses 30 or 15 in the opposite cases; equal values
            ' change nothing. Example: vraw(514)=2, hraw(514)=5 gives 2 < 4, so +30; vraw(514)=4,
            ' hraw(514)=3 gives -15.
            If CInt(vraw(514)) < CInt(hraw(514)) Then
                If CInt(vraw(514)) < (CInt(hraw(514)) - 1) Then
                    intskillpoints = intskillpoints + 30
                Else
                    intskillpoints = intskillpoints + 15
                End If
            ElseIf CInt(vraw(514)) > CInt(hraw(514)) Then
                If CInt(vraw(514)) > CInt(hraw(514)) + 1 Then
                    intskillpoints = intskillpoints - 30
                Else
                    intskillpoints = intskillpoints - 15
                End If
            End If
            ' Floor at zero: a base of 10 with a -15 adjustment would be -5 and becomes 0 here.
            If intskillpoints < 0 Then
                intskillpoints = 0
            End If

        Else
            ' Home-defending mirror of the loop above: same slot order, odds and eligibility
            ' rules, but with the h injury flags and hraw.
            Do Until intid <> ""
                Dim randp = Dice.Next(1, 4)
                Select Case switche 'determines the safety who actually picks off the pass.. linebackers are more likely to do it
                    Case 12
                        If hLB6injured = False And hraw(357).Length > 1 And randp <> 2 And hraw(357) <> kickreturner Then
                            intid = hraw(357)
                        Else
                            switche -= 1
                        End If
                    Case 11
                        If hDB6injured = False And hraw(313).Length > 1 And randp <> 2 And hraw(313) <> kickreturner Then
                            intid = hraw(313)
                        Else
                            switche -= 1
                        End If
                    Case 10
                        If hLB5injured = False And hraw(350).Length > 1 And randp <> 2 And hraw(350) <> kickreturner Then
                            intid = hraw(350)
                        Else
                            switche -= 1
                        End If
                    Case 9
                        If hDB5injured = False And hraw(304).Length > 1 And randp <> 2 And hraw(304) <> kickreturner Then
                            intid = hraw(304)
                        Else
                            switche -= 1
                        End If
                    Case 8
                        If hLB4injured = False And hraw(343).Length > 1 And randp <> 2 And hraw(343) <> kickreturner Then
                            intid = hraw(343)
                        Else
                            switche -= 1
                        End If
                    Case 7
                        If hDB4injured = False And hraw(295).Length > 1 And randp <> 2 And hraw(295) <> kickreturner Then
                            intid = hraw(295)
                        Else
                            switche -= 1
                        End If
                    Case 6
                        If hLB3injured = False And hraw(336).Length > 1 And randp <> 2 And hraw(336) <> kickreturner Then
                            intid = hraw(336)
                        Else
                            switche -= 1
                        End If
                    Case 5
                        If hDB3injured = False And hraw(286).Length > 1 And randp <> 2 And hraw(286) <> kickreturner Then
                            intid = hraw(286)
                        Else
                            switche -= 1
                        End If
                    Case 4
                        If hLB2injured = False And hraw(329).Length > 1 And randp <> 2 And hraw(329) <> kickreturner Then
                            intid = hraw(329)
                        Else
                            switche -= 1
                        End If
                    Case 3
                        If hDB2injured = False And hraw(277).Length > 1 And randp <> 2 And hraw(277) <> kickreturner Then
                            intid = hraw(277)
                        Else
                            switche -= 1
                        End If
                    Case 2
                        If hLB1injured = False And hraw(322).Length > 1 And randp <> 2 And hraw(322) <> kickreturner Then
                            intid = hraw(322)
                        Else
                            switche -= 1
                        End If
                    Case Else
                        If hDB1injured = False And hraw(268).Length > 1 And randp <> 2 And hraw(268) <> kickreturner Then
                            intid = hraw(268)
                        Else
                            switche = 12
                        End If
                End Select
            Loop
            ' Same name-to-next-element lookup as the visitor branch, against hraw.
            If intid = hraw(268) Then
                intskillpoints = hraw(269)
            ElseIf intid = hraw(277) Then
                intskillpoints = hraw(278)
            ElseIf intid = hraw(286) Then
                intskillpoints = hraw(287)
            ElseIf intid = hraw(295) Then
                intskillpoints = hraw(296)
            ElseIf intid = hraw(304) Then
                intskillpoints = hraw(305)
            ElseIf intid = hraw(313) Then
                intskillpoints = hraw(314)
            ElseIf intid = hraw(322) Then
                intskillpoints = hraw(323)
            ElseIf intid = hraw(329) Then
                intskillpoints = hraw(330)
            ElseIf intid = hraw(336) Then
                intskillpoints = hraw(337)
            ElseIf intid = hraw(343) Then
                intskillpoints = hraw(344)
            ElseIf intid = hraw(350) Then
                intskillpoints = hraw(351)
            ElseIf intid = hraw(357) Then
                intskillpoints = hraw(358)
            ElseIf intid = hraw(364) Then
                intskillpoints = hraw(365)
            ElseIf intid = hraw(371) Then
                intskillpoints = hraw(372)
            ElseIf intid = hraw(378) Then
                intskillpoints = hraw(379)
            ElseIf intid = hraw(385) Then
                intskillpoints = hraw(386)
            ElseIf intid = hraw(392) Then
                intskillpoints = hraw(393)
            ElseIf intid = hraw(399) Then
                intskillpoints = hraw(400)
            Else
                intskillpoints = 0
            End If
            ' Mirrored comparison: the home side gains 30 when its 514 value is at least two below
            ' the visitor's and 15 when one below, and loses the same amounts when it is higher.
            If CInt(vraw(514)) > CInt(hraw(514)) Then
                If CInt(hraw(514)) < (CInt(vraw(514)) - 1) Then
                    intskillpoints = intskillpoints + 30
                Else
                    intskillpoints = intskillpoints + 15
                End If
            ElseIf CInt(vraw(514)) < CInt(hraw(514)) Then
                If CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                    intskillpoints = intskillpoints - 30
                Else
                    intskillpoints = intskillpoints - 15
                End If
            End If
            If intskillpoints < 0 Then
                intskillpoints = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resolves an audible for the side with the ball: a letter grade for the selected quarterback
    ''' sets the odds of a good call, defenseeffect then steers pass or run, and the matching
    ''' control handler runs the play.
    ''' </summary>
    Public Sub EvaluateAudibleAction()


        Dim audibletype As String
        ' The selected quarterback is matched against the names at 28, 36, 44 and 52; each grade
        ' is stored two elements after its name. Any other selection gets grade D.
        If vposssb.Visible = True Then 'determines audible DIFFICULTY
            Select Case vQBComboBox1.SelectedItem
                Case vraw(28)
                    audibletype = vraw(30)
                Case vraw(36)
                    audibletype = vraw(38)
                Case vraw(44)
                    audibletype = vraw(46)
                Case vraw(52)
                    audibletype = vraw(54)
                Case Else
                    audibletype = "D"
            End Select
        Else
            Select Case hQBCombobox1.SelectedItem
                Case hraw(28)
                    audibletype = hraw(30)
                Case hraw(36)
                    audibletype = hraw(38)
                Case hraw(44)
                    audibletype = hraw(46)
                Case hraw(52)
                    audibletype = hraw(54)
                Case Else
                    audibletype = "D"
            End Select
        End If

        ' d1 is 1 to 10: grade A is good on 3-10 (80%), B on 6-10 (50%), C on 9-10 (20%); D and
        ' any other grade skip the roll and become selfrun.
        Dim d1 = Dice.Next(1, 11) 'This rolls the initial audible DETERMINANT
        Dim audiblesuccess As String
        Select Case audibletype
            Case "A"
                If d1 > 2 Then
                    audiblesuccess = "good"
                Else
                    audiblesuccess = "bad"
                End If
            Case "B"
                If d1 > 5 Then
                    audiblesuccess = "good"
                Else
                    audiblesuccess = "bad"
                End If
            Case "C"
                If d1 > 8 Then
                    audiblesuccess = "good"
                Else
                    audiblesuccess = "bad"
                End If
            Case Else 'Gives a DIFFICULT audible the opportunity to STILL change a play to the implied play via selfaudible play
                audiblesuccess = "selfrun" '"in the execution of the run"
        End Select
        'At this point we have determined whether the audible was a good call or not. But that shouldn't determine if it came off, and the DC's intentions should have some effect
        Dim d2 = Dice.Next(1, 11) 'Sets us up for two different die rolls.. one for pass and one for run audibles
        Select Case audiblesuccess
            Case "good"
                ' Explicit cases are 1, 2 to 3 and 5; every other defenseeffect value, 4 included,
                ' falls to Case Else and runs.
                Select Case defenseeffect
                    Case 1 'pass defense play
                        'can technically call a run and be successful or they can also call another pass play, which may be successful or could be a sack of course
                        If vposssb.Visible = True Then
                            ' Element 407 of the offense's raw array is added to the 1-10 roll, so
                            ' a larger value pushes the result toward the run branch. Example:
                            ' roll 3 plus 1 gives 4 and a pass; roll 3 plus 2 gives 5 and a run.
                            d2 = d2 + CInt(vraw(407))
                        Else
                            d2 = d2 + CInt(hraw(407))
                        End If
                        If d2 < 5 Then
                            ' With And binding tighter than Or, both halves test the same zone,
                            ' yardline above 89 or below 11, for whichever side has the ball. In
                            ' that zone Passtype is drawn from indexes 0-5; elsewhere from 0-8.
                            If vposssb.Visible = True And (yardline > 89 Or yardline < 11) Or hposssb.Visible = True And (yardline < 11 Or yardline > 89) Then
                                Passtype.SelectedIndex = Dice.Next(0, 6)
                            Else
                                Passtype.SelectedIndex = Dice.Next(0, 9)
                            End If
                            Playaction.Checked = False
                            ' Passit_Click is called directly with Nothing for sender and event
                            ' args, only after Passtype and Playaction have been set.
                            Passit_Click(Nothing, Nothing)
                        Else
                            ' FindAudibleRunner runs before the run type is drawn from indexes 0-2
                            ' and Vr1_Click fires the run.
                            FindAudibleRunner()
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                            Vr1_Click(Nothing, Nothing)
                        End If
                    Case 2 To 3 'blitzes minor pass and minor run counts as a blitz
                        If vposssb.Visible = True And (yardline > 89 Or yardline < 11) Or hposssb.Visible = True And (yardline < 11 Or yardline > 89) Then
                            Passtype.SelectedIndex = Dice.Next(0, 6)
                        Else
                            Passtype.SelectedIndex = Dice.Next(0, 9)
                        End If
                        ' A good audible against defenseeffect 2 or 3 is always a pass; play
                        ' action is checked for pass indexes 2 and above.
                        If Passtype.SelectedIndex < 2 Then
                            Playaction.Checked = False
                        Else
                            Playaction.Checked = True
                        End If
                        Passit_Click(Nothing, Nothing)
                    Case 5 'blitz runs
                        If vposssb.Visible = True Then
                            d2 = d2 + CInt(vraw(407))
                        Else
                            d2 = d2 + CInt(hraw(407))
                        End If
                        If d2 < 5 Then
                            ' Against defenseeffect 5 a pass is limited to the first three pass
                            ' types, indexes 0-2, wherever the ball is.
                            Passtype.SelectedIndex = Dice.Next(0, 3)
                            Playaction.Checked = False
                            Passit_Click(Nothing, Nothing)
                        Else
                            FindAudibleRunner()
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                            Vr1_Click(Nothing, Nothing)
                        End If
                    Case Else 'read OR anything else does not override the good audible
                        FindAudibleRunner()
                        Runtype.SelectedIndex = Dice.Next(0, 3)
                        Vr1_Click(Nothing, Nothing)
                End Select
            Case "bad"
                Select Case defenseeffect
                    Case 1 'always a pass.. Heavier chance of getting sacked with a blitz flip
                        If vposssb.Visible = True Then
                            d2 = d2 + CInt(vraw(407))
                        Else
                            d2 = d2 + CInt(hraw(407))
                        End If
                        ' Same handling as the good-audible case for defenseeffect 1: the adjusted
                        ' roll below 5 passes, otherwise runs.
                        If d2 < 5 Then
                            If vposssb.Visible = True And (yardline > 89 Or yardline < 11) Or hposssb.Visible = True And (yardline < 11 Or yardline > 89) Then
                                Passtype.SelectedIndex = Dice.Next(0, 6)
                            Else
                                Passtype.SelectedIndex = Dice.Next(0, 9)
                            End If
                            Playaction.Checked = False
                            Passit_Click(Nothing, Nothing)
                        Else
                            FindAudibleRunner()
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                            Vr1_Click(Nothing, Nothing)
                        End If
                    Case 2 To 3 'If the defense is ready for the play, it is immediately "found out" because can't run with a 3-2-6 no matter WHAT
                        FindAudibleRunner()
                        Runtype.SelectedIndex = Dice.Next(0, 3)
                        Vr1_Click(Nothing, Nothing)
                    Case Else 'either CPU A. recognizes that the audible is coming or B. replays it.. either way, pass play and a dropback
                        If vposssb.Visible = True And (yardline > 89 Or yardline < 11) Or hposssb.Visible = True And (yardline < 11 Or yardline > 89) Then
                            ' Dice.Next(3, 6) and Dice.Next(3, 9) leave out the first three pass
                            ' types, giving 3-5 in the goal-line zone and 3-8 elsewhere.
                            Passtype.SelectedIndex = Dice.Next(3, 6)
                        Else
                            Passtype.SelectedIndex = Dice.Next(3, 9)
                        End If
                        ' d2 is still the unadjusted 1-10 roll on this path, so play action is
                        ' checked 40% of the time (2, 4, 6, 8; 10 is not listed), and every time
                        ' when defenseeffect is 5.
                        If defenseeffect = 5 Or d2 = 2 Or d2 = 4 Or d2 = 6 Or d2 = 8 Then
                            Playaction.Checked = True
                        Else
                            Playaction.Checked = False
                        End If
                        Passit_Click(Nothing, Nothing)
                End Select
            Case Else 'selfaudible or not... all bets are off.. could have been called on interceptreturning side and the selfaudible determined by CPU audible logic if the defense called a run on a 1
                If vposssb.Visible = True Then
                    ' The selected quarterback is put in the runner combo, so the quarterback
                    ' carries the ball on the run that follows.
                    vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                Else
                    hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                End If
                ' The run type is drawn from indexes 0-2 as in the other run branches, then
                ' Vr1_Click executes it.
                Runtype.SelectedIndex = Dice.Next(0, 3)
                Vr1_Click(Nothing, Nothing)
        End Select
    End Sub
End Class
