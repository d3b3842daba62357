' Resolves one pass play through Vpasscalculate. The passer's QBthrowrating is adjusted and
' clamped, and a percentile roll against it sets a passresult code. Pressure, interception,
' red-zone and offensive-line block stages may then rewrite that code. A receiver is drawn from
' the offense's uninjured receivers and backs, by run weight or by target name, and his clamped
' receiverrating drives the caughtat and receiveryards dice. State is shared through form fields
' and controls: with vposssb visible the v side (vraw, v* flags) is the offense and the h side's
' star boxes supply the defense, and the reverse otherwise; PassMidAction is called last.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in a fixed order where later stages override earlier ones. The throw rating is built
    ''' and clamped first, dice turn it into passresult, and pressure, interception and block stages
    ''' rewrite passresult; only then are receiver, receiverrating and yards chosen. passresult
    ''' always ends as one of 1, 0, -1, -2, -11 or -22, because those are the only values ever
    ''' assigned to it. QBthrowrating is a shared field changed in place, starting with the minus
    ''' 25, so a second call for the same play would stack every adjustment.
    ''' </summary>
    Private Sub Vpasscalculate()

        ' An OFF injury setting sets both hNoinjury and vNoinjury to 1. Nothing in this sub gives
        ' them any other value, so when the setting is on they keep whatever they held before the
        ' call.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If

        ' With vposssb hidden, the v side's defensive counts are checked, matching the rest of the
        ' sub, where a visible vposssb means v supplies the passer, linemen and receivers. The
        ' flag is set only when all three defensive groups have 4 or fewer active players; e.g. 4
        ' DBs, 3 LBs and 5 DL leaves it unchanged.
        If vposssb.Visible = False Then
            If vDBactive <= 4 And vLBactive <= 4 And vDLactive <= 4 Then vNoinjury = 1
        Else
            If hDBactive <= 4 And hLBactive <= 4 And hDLactive <= 4 Then hNoinjury = 1
        End If

        ' Percentile roll taken before any adjustment and compared with the final QBthrowrating at
        ' the passing table; only a value above the rating reaches the table. Rolls in this sub
        ' are read with an exclusive upper bound, so Dice.Next(1, 101) gives 1 to 100 and
        ' Dice.Next(1, 11) gives 1 to 10.
        Dim passdice As Integer = Dice.Next(1, 101)

        ' QBthrowrating arrives holding the passer's rating and loses 25 before the modifiers.
        ' Example: a 70 passer with defenseeffect 2 on index 0 without play action, defense star
        ' 82, equal raw(514) values, mid-field and no wind or weather gives 70 - 25 + 8 + 0 + 0 +
        ' 0 + 15 = 68, inside the 45..80 band.
        QBthrowrating = QBthrowrating - 25

        ' defenseeffect shifts the rating by pass type (Passtype.SelectedIndex) and play action.
        ' Any value outside 1 to 6 matches no case and changes nothing, the same as 1. Example:
        ' defenseeffect 5 on index 4 with play action gives -5 and then -5 more, -10 in all.
        Select Case defenseeffect

            ' defenseeffect 1 leaves the throw rating untouched here, and it also leaves
            ' receiverrating untouched in the later defense step.
            Case Is = 1
            ' defenseeffect 2 gives the largest boost: +8 on indexes 0 and 1, +5 on every other
            ' index, and 3 more with play action; e.g. index 0 with play action gains 11.
            Case Is = 2
                If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
                    QBthrowrating = QBthrowrating + 8
                Else
                    QBthrowrating = QBthrowrating + 5
                End If
                If Playaction.Checked = True Then QBthrowrating = QBthrowrating + 3
            ' Value 3 gives +3 on any pass type, and +6 with play action.
            Case Is = 3
                QBthrowrating = QBthrowrating + 3
                If Playaction.Checked = True Then QBthrowrating = QBthrowrating + 3
            ' Value 4 is the only one that lowers every throw: -3, or -6 with play action.
            Case Is = 4
                QBthrowrating = QBthrowrating - 3
                If Playaction.Checked = True Then QBthrowrating = QBthrowrating - 3
            ' Value 5 helps indexes 0 to 2 by 5 and costs every other index 5. Play action then
            ' always takes 5, so indexes 0 to 2 net 0 with it.
            Case Is = 5
                If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Or Passtype.SelectedIndex = 2 Then
                    QBthrowrating = QBthrowrating + 5
                Else
                    QBthrowrating = QBthrowrating - 5
                End If
                If Playaction.Checked = True Then QBthrowrating = QBthrowrating - 5
            ' Value 6 splits on pass type: indexes 6 to 9 lose 8 and all others gain 5. Play
            ' action then takes 5 in every case; e.g. index 8 with play action loses 13.
            Case Is = 6
                If Passtype.SelectedIndex = 6 Or Passtype.SelectedIndex = 7 Or Passtype.SelectedIndex = 8 Or Passtype.SelectedIndex = 9 Then
                    QBthrowrating = QBthrowrating - 8
                Else
                    QBthrowrating = QBthrowrating + 5
                End If
                If Playaction.Checked = True Then QBthrowrating = QBthrowrating - 5
        End Select
        ' Play action is consumed here: the box is cleared whatever defenseeffect was, and nothing
        ' later in the sub reads it.
        Playaction.Checked = False
        ' Only the listed wind numbers, each ending in 3 from 13 to 83, cost 5 points; 33 costs 5
        ' while 34 or 3 cost nothing. Weather numbers 6 and 7 and their negatives cost 3, and
        ' other weather values cost nothing.
        If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then QBthrowrating = QBthrowrating - 5
        If weathernumber = 6 Or weathernumber = -6 Or weathernumber = 7 Or weathernumber = -7 Then QBthrowrating = QBthrowrating - 3

        ' passDefense comes from the defending side's p-d star box: hpdSTAR when v has the ball,
        ' vpdSTAR otherwise. Assigning the Text to an Integer uses VB's implicit string
        ' conversion, which throws if the box does not hold a number.
        Dim passDefense As Integer = 0
        If vposssb.Visible = True Then
            passDefense = hpdSTAR.Text
        Else
            passDefense = vpdSTAR.Text
        End If

        ' A weaker pass defense helps the throw: 0 to 74 adds 10, 75 to 79 adds 5, 80 to 84 is
        ' neutral, and 95 to 100 takes 20. A value outside 0 to 100 matches no case and changes
        ' nothing. Example: 88 falls in 85 to 89 and costs 10.
        Select Case passDefense
            Case 0 To 74
                QBthrowrating = QBthrowrating + 10
            Case 75 To 79
                QBthrowrating = QBthrowrating + 5
            Case 80 To 84
                QBthrowrating = QBthrowrating + 0
            Case 85 To 89
                QBthrowrating = QBthrowrating - 10
            Case 90 To 94
                QBthrowrating = QBthrowrating - 15
            Case 95 To 100
                QBthrowrating = QBthrowrating - 20
        End Select

        ' Compares the two sides' raw(514) values; a lower number for the offense helps it. VB
        ' evaluates And before Or, so each test reads as (v has ball And test) Or (h has ball And
        ' test). Offense lower by 2 or more adds 20 and lower by exactly 1 adds 10; higher by 1
        ' costs 10 and higher by 2 or more costs 20; equal values change nothing. Example: v on
        ' offense at 3 against h at 5 gives +20.
        If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
            ' The inner test separates a one-step gap from a wider one: with v on offense,
            ' vraw(514) < hraw(514) - 1 holds only when hraw exceeds vraw by at least 2.
            If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                QBthrowrating = QBthrowrating + 20
            Else
                QBthrowrating = QBthrowrating + 10
            End If
        ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
            ' Mirror of the bonus: with v on offense, vraw(514) > hraw(514) + 1 means v is behind
            ' by 2 or more and loses 20, while a one-step deficit loses 10.
            If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                QBthrowrating = QBthrowrating - 20
            Else
                QBthrowrating = QBthrowrating - 10
            End If
        End If

        ' Field position shifts the rating by 4, with yardline read in opposite directions for the
        ' two sides. v on offense loses 4 above 74 and gains 4 below 26; h on offense loses 4
        ' below 26 and gains 4 above 74; from 26 to 74 nothing changes.
        If vposssb.Visible = True And yardline > 74 Or hposssb.Visible = True And yardline < 26 Then
            QBthrowrating = QBthrowrating - 4
        ElseIf vposssb.Visible = True And yardline < 26 Or hposssb.Visible = True And yardline > 74 Then
            QBthrowrating = QBthrowrating + 4
        End If

        ' Pass type sets the final offset and its own clamp band. Indexes 0 and 1 add 15 and clamp
        ' to 45..80, and index 2 adds 14 with the same band. Indexes 3 to 5 add nothing and clamp
        ' to 25..75. Indexes 6 and 7 subtract 35 when temperature is below 25 and 32 otherwise,
        ' clamping to 20..75, and index 8 subtracts 37 or 35 with the same band. Example: 45 on
        ' index 7 at temperature 30 gives 13, raised to 20.
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
            QBthrowrating = QBthrowrating + 15
            If QBthrowrating > 80 Then QBthrowrating = 80 Else
                If QBthrowrating < 45 Then QBthrowrating = 45
        ElseIf Passtype.SelectedIndex = 2 Then
            QBthrowrating = QBthrowrating + 14
            If QBthrowrating > 80 Then QBthrowrating = 80 Else
                If QBthrowrating < 45 Then QBthrowrating = 45
        ElseIf Passtype.SelectedIndex = 3 Or Passtype.SelectedIndex = 4 Or Passtype.SelectedIndex = 5 Then
            ' No offset for indexes 3 to 5, so only the 25..75 clamp acts; 80 becomes 75 and 22
            ' becomes 25.
            QBthrowrating = QBthrowrating
            If QBthrowrating > 75 Then QBthrowrating = 75 Else
                If QBthrowrating < 25 Then QBthrowrating = 25
        ElseIf Passtype.SelectedIndex = 6 Or Passtype.SelectedIndex = 7 Then
            ' Cold below temperature 25 costs 3 more points on these deep types, 35 instead of 32.
            If temperature < 25 Then QBthrowrating = QBthrowrating - 35 Else QBthrowrating = QBthrowrating - 32
            If QBthrowrating > 75 Then QBthrowrating = 75 Else
                If QBthrowrating < 20 Then QBthrowrating = 20
        ElseIf Passtype.SelectedIndex = 8 Then
            If temperature < 25 Then QBthrowrating = QBthrowrating - 37 Else QBthrowrating = QBthrowrating - 35
            If QBthrowrating > 75 Then QBthrowrating = 75 Else
                If QBthrowrating < 20 Then QBthrowrating = 20
        Else
            ' Any other index, including no selection, gets the sentinel 1. Almost every passdice
            ' roll then exceeds it, so such plays nearly always go to the 1 to 8 row of the
            ' passing table.
            QBthrowrating = 1
        End If

        ' The sentinel 1 is kept out of the 20..80 clamp, which would lift it to 20. For every
        ' other rating, passerint D then forces 25, the one value with its own rows in both
        ' passing tables.
        If QBthrowrating = 1 Then
            'Do nothing
        Else
            If QBthrowrating > 80 Then QBthrowrating = 80 Else
                If QBthrowrating < 20 Then QBthrowrating = 20 'Throw rating is established
            ' The forced 25 replaces whatever the modifiers produced, so for this passer the
            ' defense, weather and pass-type steps no longer matter to the throw rating; only a
            ' later good block can still change it.
            If passerint = "D" Then QBthrowrating = 25
        End If

        'Offensive line check
        activeOLiner_global = ""
        ' OLRunblockingrating holds the picked lineman's rating, read from raw two entries after
        ' his name. It stays 0 when no block check runs and feeds the threshold pass_blocket = 6 +
        ' 3 × rating.
        Dim OLRunblockingrating As Integer = 0
        ' Both OL strings are shared fields cleared on every call. Later stages treat an empty
        ' activeOLineResult_global as the sign that no block check has run for this play.
        activeOLineResult_global = ""

        ' The first block check applies only to pass types past index 2, and then only on 1 roll
        ' in 20. Here a good block raises the throw rating before the passing table; the second
        ' chance further on works differently.
        If Passtype.SelectedIndex > 2 Then
            ' dash runs 1 to 20 and only 3 triggers the check. The empty Else leaves both result
            ' strings empty on the other 19 rolls.
            Dim dash As Integer = Dice.Next(1, 21)
            If dash = 3 Then
                ' Counts the offense's uninjured linemen in two groups. activeOL counts those
                ' whose name (raw 469, 474 and so on to 504, one every 5 entries) equals one of
                ' the five names at raw 509 to 513; throw_FixOL counts the rest. Injured linemen
                ' count in neither, and the two counts only steer rollOL.
                Dim activeOL As Integer = 0
                Dim throw_FixOL As Integer = 0

                ' The eight blocks differ only in the raw index and injury flag; the v data is
                ' used when v has the ball.
                If vposssb.Visible = True Then
                    If vOL1injured = False Then
                        ' A lineman counts as listed when his name matches any of the five entries
                        ' at raw 509 to 513; a match on any one of them is enough.
                        If vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL2injured = False Then
                        If vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL3injured = False Then
                        If vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL4injured = False Then
                        If vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL5injured = False Then
                        If vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL6injured = False Then
                        If vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL7injured = False Then
                        If vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL8injured = False Then
                        If vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                Else
                    ' Same count from hraw and the h injury flags; both teams use the same index
                    ' layout.
                    If hOL1injured = False Then
                        If hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL2injured = False Then
                        If hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL3injured = False Then
                        If hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL4injured = False Then
                        If hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL5injured = False Then
                        If hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL6injured = False Then
                        If hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL7injured = False Then
                        If hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL8injured = False Then
                        If hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If

                End If
                ' rollOL decides which group may supply the lineman: 1 to 6 allows only listed
                ' names, 7 to 9 allows either group, 10 allows only unlisted names. With no
                ' uninjured unlisted lineman it is forced to 1, and with no uninjured listed
                ' lineman to 10, so the draw has someone to find. The second override is applied
                ' last and wins when both counts are zero.
                Dim rollOL As Integer = Dice.Next(1, 11)
                If throw_FixOL < 1 Then rollOL = 1
                If activeOL < 1 Then rollOL = 10
                ' Redraws a lineman until one passes the injury and group test. Each try is
                ' uniform over the eight, so the result is uniform among the linemen rollOL
                ' allows; e.g. with rollOL 4 and three uninjured listed linemen, each has a
                ' one-in-three chance. Setting activeOLiner_global ends the loop.
                Do While activeOLiner_global = "" ' OLine Block status
                    ' oneToEight is 1 to 8, one draw per pass; a rejected lineman costs only
                    ' another draw.
                    Dim oneToEight As Integer = Dice.Next(1, 9)
                    If vposssb.Visible = True Then
                        Select Case oneToEight
                            Case Is = 1 'ol1
                                ' And binds tighter than Or, so the test reads: not injured And
                                ' ((rollOL < 10 And listed) Or (rollOL > 6 And not listed)).
                                If vOL1injured = False And (rollOL < 10 And (vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513)) Or rollOL > 6 And (vraw(469) <> vraw(509) And vraw(469) <> vraw(510) And vraw(469) <> vraw(511) And vraw(469) <> vraw(512) And vraw(469) <> vraw(513))) Then
                                    activeOLiner_global = vraw(469)
                                    ' The rating sits two entries after the name in each
                                    ' five-entry lineman block (469/471, 474/476, and so on to
                                    ' 504/506). It is assigned to an Integer, so that entry must
                                    ' hold a number.
                                    OLRunblockingrating = vraw(471)
                                End If
                            Case Is = 2 'ol2
                                If vOL2injured = False And (rollOL < 10 And (vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513)) Or rollOL > 6 And (vraw(474) <> vraw(509) And vraw(474) <> vraw(510) And vraw(474) <> vraw(511) And vraw(474) <> vraw(512) And vraw(474) <> vraw(513))) Then
                                    activeOLiner_global = vraw(474)
                                    OLRunblockingrating = vraw(476)
                                End If
                            Case Is = 3 'ol3
                                If vOL3injured = False And (rollOL < 10 And (vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513)) Or rollOL > 6 And (vraw(479) <> vraw(509) And vraw(479) <> vraw(510) And vraw(479) <> vraw(511) And vraw(479) <> vraw(512) And vraw(479) <> vraw(513))) Then
                                    activeOLiner_global = vraw(479)
                                    OLRunblockingrating = vraw(481)
                                End If
                            Case Is = 4 'ol4
                                If vOL4injured = False And (rollOL < 10 And (vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513)) Or rollOL > 6 And (vraw(484) <> vraw(509) And vraw(484) <> vraw(510) And vraw(484) <> vraw(511) And vraw(484) <> vraw(512) And vraw(484) <> vraw(513))) Then
                                    activeOLiner_global = vraw(484)
                                    OLRunblockingrating = vraw(486)
                                End If
                            Case Is = 5 'ol5
                                If vOL5injured = False And (rollOL < 10 And (vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513)) Or rollOL > 6 And (vraw(489) <> vraw(509) And vraw(489) <> vraw(510) And vraw(489) <> vraw(511) And vraw(489) <> vraw(512) And vraw(489) <> vraw(513))) Then
                                    activeOLiner_global = vraw(489)
                                    OLRunblockingrating = vraw(491)
                                End If
                            Case Is = 6 'ol6
                                If vOL6injured = False And (rollOL < 10 And (vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513)) Or rollOL > 6 And (vraw(494) <> vraw(509) And vraw(494) <> vraw(510) And vraw(494) <> vraw(511) And vraw(494) <> vraw(512) And vraw(494) <> vraw(513))) Then
                                    activeOLiner_global = vraw(494)
                                    OLRunblockingrating = vraw(496)
                                End If
                            Case Is = 7 'ol7
                                If vOL7injured = False And (rollOL < 10 And (vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513)) Or rollOL > 6 And (vraw(499) <> vraw(509) And vraw(499) <> vraw(510) And vraw(499) <> vraw(511) And vraw(499) <> vraw(512) And vraw(499) <> vraw(513))) Then
                                    activeOLiner_global = vraw(499)
                                    OLRunblockingrating = vraw(501)
                                End If
                            ' Case Else serves 8, the only value left from Dice.Next(1, 9).
                            Case Else 'ol8
                                If vOL8injured = False And (rollOL < 10 And (vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513)) Or rollOL > 6 And (vraw(504) <> vraw(509) And vraw(504) <> vraw(510) And vraw(504) <> vraw(511) And vraw(504) <> vraw(512) And vraw(504) <> vraw(513))) Then
                                    activeOLiner_global = vraw(504)
                                    OLRunblockingrating = vraw(506)
                                End If
                        End Select
                    Else
                        ' Same draw on hraw with the h injury flags when h has the ball.
                        Select Case oneToEight
                            Case Is = 1 'ol1
                                If hOL1injured = False And (rollOL < 10 And (hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513)) Or rollOL > 6 And (hraw(469) <> hraw(509) And hraw(469) <> hraw(510) And hraw(469) <> hraw(511) And hraw(469) <> hraw(512) And hraw(469) <> hraw(513))) Then
                                    activeOLiner_global = hraw(469)
                                    OLRunblockingrating = hraw(471)
                                End If
                            Case Is = 2 'ol2
                                If hOL2injured = False And (rollOL < 10 And (hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513)) Or rollOL > 6 And (hraw(474) <> hraw(509) And hraw(474) <> hraw(510) And hraw(474) <> hraw(511) And hraw(474) <> hraw(512) And hraw(474) <> hraw(513))) Then
                                    activeOLiner_global = hraw(474)
                                    OLRunblockingrating = hraw(476)
                                End If
                            Case Is = 3 'ol3
                                If hOL3injured = False And (rollOL < 10 And (hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513)) Or rollOL > 6 And (hraw(479) <> hraw(509) And hraw(479) <> hraw(510) And hraw(479) <> hraw(511) And hraw(479) <> hraw(512) And hraw(479) <> hraw(513))) Then
                                    activeOLiner_global = hraw(479)
                                    OLRunblockingrating = hraw(481)
                                End If
                            Case Is = 4 'ol4
                                If hOL4injured = False And (rollOL < 10 And (hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513)) Or rollOL > 6 And (hraw(484) <> hraw(509) And hraw(484) <> hraw(510) And hraw(484) <> hraw(511) And hraw(484) <> hraw(512) And hraw(484) <> hraw(513))) Then
                                    activeOLiner_global = hraw(484)
                                    OLRunblockingrating = hraw(486)
                                End If
                            Case Is = 5 'ol5
                                If hOL5injured = False And (rollOL < 10 And (hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513)) Or rollOL > 6 And (hraw(489) <> hraw(509) And hraw(489) <> hraw(510) And hraw(489) <> hraw(511) And hraw(489) <> hraw(512) And hraw(489) <> hraw(513))) Then
                                    activeOLiner_global = hraw(489)
                                    OLRunblockingrating = hraw(491)
                                End If
                            Case Is = 6 'ol6
                                If hOL6injured = False And (rollOL < 10 And (hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513)) Or rollOL > 6 And (hraw(494) <> hraw(509) And hraw(494) <> hraw(510) And hraw(494) <> hraw(511) And hraw(494) <> hraw(512) And hraw(494) <> hraw(513))) Then
                                    activeOLiner_global = hraw(494)
                                    OLRunblockingrating = hraw(496)
                                End If
                            Case Is = 7 'ol7
                                If hOL7injured = False And (rollOL < 10 And (hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513)) Or rollOL > 6 And (hraw(499) <> hraw(509) And hraw(499) <> hraw(510) And hraw(499) <> hraw(511) And hraw(499) <> hraw(512) And hraw(499) <> hraw(513))) Then
                                    activeOLiner_global = hraw(499)
                                    OLRunblockingrating = hraw(501)
                                End If
                            Case Else 'ol8
                                If hOL8injured = False And (rollOL < 10 And (hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513)) Or rollOL > 6 And (hraw(504) <> hraw(509) And hraw(504) <> hraw(510) And hraw(504) <> hraw(511) And hraw(504) <> hraw(512) And hraw(504) <> hraw(513))) Then
                                    activeOLiner_global = hraw(504)
                                    OLRunblockingrating = hraw(506)
                                End If
                        End Select
                    End If

                Loop
                ' line_dis is a 1 to 10 roll shifted by the same raw(514) gap used on the throw
                ' rating, so a team advantage counts twice, once in QBthrowrating and again here.
                Dim line_dis As Integer = Dice.Next(1, 11)
                If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                        ' Offense ahead by 2 or more: line_dis is fixed at 1, below any threshold
                        ' of 6 or more, so the block holds for any rating of 0 or more.
                        line_dis = 1
                    Else
                        ' Ahead by one step: 2 off the roll, giving -1 to 8.
                        line_dis = line_dis - 2
                    End If
                ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                        ' Behind by 2 or more: line_dis is fixed at 10, which only a rating of 2
                        ' or more (threshold 12) beats.
                        line_dis = 10
                    Else
                        ' Behind by one step: 2 added to the roll, giving 3 to 12.
                        line_dis = line_dis + 2
                    End If
                End If
                ' The block holds when line_dis is below 6 + 3 × rating. Rating 0 gives 6, so
                ' rolls 1 to 5 hold; rating 1 gives 9; rating 2 or more gives at least 12, which
                ' beats even a forced 10. Example: rating 1 holds on line_dis 7 and fails on 9.
                Dim pass_blocket As Integer = 6 + (3 * OLRunblockingrating)
                If line_dis < pass_blocket Then 'stats Block!
                    ' A held block adds 5 before the passing table, capped at 75. Pass types past
                    ' index 2 were already clamped to 75 or less, so the gain is 0 to 5; e.g. 72
                    ' becomes 77 and then 75. A forced 25 becomes 30 and leaves the dedicated 25
                    ' row, and the sentinel 1 becomes 6.
                    QBthrowrating = QBthrowrating + 5
                    If QBthrowrating > 75 Then QBthrowrating = 75
                    ' The lineman's name starts the result text. Later stages search it for "nice
                    ' block" and "block badly", so the wording changes outcomes.
                    activeOLineResult_global = activeOLiner_global & " throws a nice block! " 'RESULT PANEL
                    ' soundblock plays only for held blocks, not for misses.
                    soundblock()
                    'code for block bonus starts here
                    If vposssb.Visible = True Then
                        ' The good-block counter is matched by name in lineman order, so if two
                        ' linemen share a name the lower-numbered one gets the count.
                        Select Case activeOLiner_global
                            Case Is = vraw(469)
                                vOL1PBg = vOL1PBg + 1
                            Case Is = vraw(474)
                                vOL2PBg = vOL2PBg + 1
                            Case Is = vraw(479)
                                vOL3PBg = vOL3PBg + 1
                            Case Is = vraw(484)
                                vOL4PBg = vOL4PBg + 1
                            Case Is = vraw(489)
                                vOL5PBg = vOL5PBg + 1
                            Case Is = vraw(494)
                                vOL6PBg = vOL6PBg + 1
                            Case Is = vraw(499)
                                vOL7PBg = vOL7PBg + 1
                            Case Is = vraw(504)
                                vOL8PBg = vOL8PBg + 1
                        End Select
                    Else
                        Select Case activeOLiner_global
                            Case Is = hraw(469)
                                hOL1PBg = hOL1PBg + 1
                            Case Is = hraw(474)
                                hOL2PBg = hOL2PBg + 1
                            Case Is = hraw(479)
                                hOL3PBg = hOL3PBg + 1
                            Case Is = hraw(484)
                                hOL4PBg = hOL4PBg + 1
                            Case Is = hraw(489)
                                hOL5PBg = hOL5PBg + 1
                            Case Is = hraw(494)
                                hOL6PBg = hOL6PBg + 1
                            Case Is = hraw(499)
                                hOL7PBg = hOL7PBg + 1
                            Case Is = hraw(504)
                                hOL8PBg = hOL8PBg + 1
                        End Select
                    End If
                Else
                    ' A missed block records this text; the "block badly" part later forces
                    ' passresult to -1 whatever the table gives.
                    activeOLineResult_global = activeOLiner_global & " missed a block badly..."
                    'code for block bonus starts here
                    If vposssb.Visible = True Then
                        ' Miss counters are matched by name the same way, first lineman first.
                        Select Case activeOLiner_global
                            Case Is = vraw(469)
                                vOL1PBb = vOL1PBb + 1
                            Case Is = vraw(474)
                                vOL2PBb = vOL2PBb + 1
                            Case Is = vraw(479)
                                vOL3PBb = vOL3PBb + 1
                            Case Is = vraw(484)
                                vOL4PBb = vOL4PBb + 1
                            Case Is = vraw(489)
                                vOL5PBb = vOL5PBb + 1
                            Case Is = vraw(494)
                                vOL6PBb = vOL6PBb + 1
                            Case Is = vraw(499)
                                vOL7PBb = vOL7PBb + 1
                            Case Is = vraw(504)
                                vOL8PBb = vOL8PBb + 1
                        End Select
                    Else
                        Select Case activeOLiner_global
                            Case Is = hraw(469)
                                hOL1PBb = hOL1PBb + 1
                            Case Is = hraw(474)
                                hOL2PBb = hOL2PBb + 1
                            Case Is = hraw(479)
                                hOL3PBb = hOL3PBb + 1
                            Case Is = hraw(484)
                                hOL4PBb = hOL4PBb + 1
                            Case Is = hraw(489)
                                hOL5PBb = hOL5PBb + 1
                            Case Is = hraw(494)
                                hOL6PBb = hOL6PBb + 1
                            Case Is = hraw(499)
                                hOL7PBb = hOL7PBb + 1
                            Case Is = hraw(504)
                                hOL8PBb = hOL8PBb + 1
                        End Select
                    End If
                End If
                'bonuses code ends here
            Else

            End If
        End If

        ' Only a die above the throw rating reaches the table; at or below it passresult is 1. A
        ' second percentile roll picks the row within the band of QBthrowrating. Example: rating
        ' 68 with passdice 75 uses the 66 to 69 row, where passrolld 10 gives -11, 19 gives -2, 25
        ' gives -1 and 28 or more gives 0.
        If passdice > QBthrowrating Then 'Passing table
            Dim passrolld As Integer = Dice.Next(1, 101)
            Select Case QBthrowrating
                ' Only the sentinel 1, or 6 after a good block, lands here, since the clamps keep
                ' other ratings at 20 or more. This row has no -11 or -22: 1 to 4 gives -1, 5 to
                ' 25 gives -2, and the rest 0.
                Case 1 To 8 'Receiver table
                    Select Case passrolld
                        Case 1 To 4
                            passresult = -1
                        Case 5 To 25
                            passresult = -2
                        Case Else
                            passresult = 0
                    End Select
                ' Rating 25 has its own case, outside the next range. With passerint D the rows
                ' give 21 of 100 as -11, 20 as -2, 3 as -1 and no -22; for other passers they
                ' match the 9 to 47 rows.
                Case 25
                    If passerint = "D" Then
                        Select Case passrolld
                            Case 1 To 21
                                passresult = -11
                            Case 22 To 41
                                passresult = -2
                            Case 42 To 44
                                passresult = -1
                            Case Else
                                passresult = 0
                        End Select
                    Else
                        Select Case passrolld
                            Case 1 To 3
                                passresult = -22
                            Case 4 To 15
                                passresult = -11
                            Case 16 To 23
                                passresult = -2
                            Case 24 To 41
                                passresult = -1
                            Case Else
                                passresult = 0
                        End Select
                    End If
                ' After the clamps, values 9 to 19 cannot occur here, so this row serves ratings
                ' 20 to 24 and 26 to 47: 3 rows of -22, 12 of -11, 8 of -2 and 18 of -1.
                Case 9 To 24, 26 To 47
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 15
                            passresult = -11
                        Case 16 To 23
                            passresult = -2
                        Case 24 To 41
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                ' From 48 up, higher bands trade -1 rows for 0 as the rating rises. The -1 share
                ' falls from 17 of 100 at 48 to 50 to 7 at 70 and over, while -11 stays between 11
                ' and 14. A higher rating also makes reaching the table less likely in the first
                ' place.
                Case 48 To 50 'Verybad
                    Select Case passrolld
                        Case 1 To 2
                            passresult = -22
                        Case 3 To 13
                            passresult = -11
                        Case 14 To 21
                            passresult = -2
                        Case 22 To 38
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                Case 51 To 53 'bad
                    Select Case passrolld
                        Case 1 To 2
                            passresult = -22
                        Case 3 To 14
                            passresult = -11
                        Case 15 To 20
                            passresult = -2
                        Case 21 To 35
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                Case 54 To 59 'poor
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 17
                            passresult = -11
                        Case 18 To 22
                            passresult = -2
                        Case 23 To 36
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                Case 60 To 62
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 17
                            passresult = -11
                        Case 18 To 21
                            passresult = -2
                        Case 22 To 32
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                Case 63 To 65
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 17
                            passresult = -11
                        Case 18 To 20
                            passresult = -2
                        Case 21 To 30
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                Case 66 To 69 'avg
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 17
                            passresult = -11
                        Case 18 To 19
                            passresult = -2
                        Case 20 To 27
                            passresult = -1
                        Case Else
                            passresult = 0
                    End Select
                ' Ratings 70 and over. The last range, 17 To 100, overlaps earlier ones, but
                ' Select Case takes the first matching case, so it only receives 27 to 100.
                Case Else
                    Select Case passrolld
                        Case 1 To 3
                            passresult = -22
                        Case 4 To 17
                            passresult = -11
                        Case 18 To 19
                            passresult = -2
                        Case 20 To 26
                            passresult = -1
                        Case 17 To 100
                            passresult = 0
                    End Select

            End Select
        Else
            passresult = 1
        End If


        'Interceured!
        Dim interceutick As Integer = Dice.Next(1, 51)
        ' One roll in 50 (interceutick 49) turns a 0 into -2, only at yardline 50 or more with v
        ' on offense, or 50 or less with h on offense.
        If passresult = 0 And interceutick = 49 And (vposssb.Visible = True And yardline > 49 Or hposssb.Visible = True And yardline < 51) Then passresult = -2

        'PRESSURE TABLE
        ' Pass-defense (p-d) pressure.
        Dim protection As Integer = 0
        ' Same defending-side value as passDefense at the top of this sub, read again from the text box.
        If vposssb.Visible = True Then
            protection = hpdSTAR.Text
        Else
            protection = vpdSTAR.Text
        End If

        ' manpack is a percentile roll that only matters when defenseeffect is 5.
        Dim manpack As Integer = Dice.Next(1, 101)
        'pass-defense (P-D) pressure
        If passresult = -1 = False And defenseeffect = 5 Then
            Select Case protection
                Case 90 To 100
                    If manpack <= 10 Then passresult = -1
                Case 80 To 89
                    If manpack <= 5 Then passresult = -1
                Case 0 To 79
                    If manpack <= 2 Then passresult = -1
            End Select
        End If
        ' The chain applies at most one change, chosen in this order. With passerint A a -2
        ' becomes -22 on half the rolls, because Dice.Next(2, 4) gives only 2 or 3.
        If passresult = -2 And passerint = "A" Then
            Dim DBquality As Integer = Dice.Next(2, 4)
            If DBquality = 3 Then
                passresult = -22
            Else
                passresult = -2
            End If
        ElseIf passresult = -1 And passerscram >= 80 Then
            ' When passerscram is 80 or more, a -1 becomes -11 on half the rolls (scramquality 2
            ' of 1 to 2).
            Dim scramquality As Integer = Dice.Next(1, 3)
            If scramquality = 2 Then
                passresult = -11
            Else
                passresult = -1
            End If
        ElseIf passresult = -1 Then
            ' For other passers LBquality runs 1 to 9, so the 2 that upgrades -1 to -11 comes on 1
            ' roll in 9.
            Dim LBquality As Integer = Dice.Next(1, 10)
            If LBquality = 2 Then
                passresult = -11
            Else
                passresult = -1
            End If
        ElseIf passresult = 0 And passerint = "C" Then
            ' passerint C turns a 0 into -2 on 1 roll in 50; D does it on 1 in 20 below. Other
            ' passerint values leave a 0 alone.
            Dim DLquality As Integer = Dice.Next(1, 51)
            If DLquality = 3 Then passresult = -2
        ElseIf passresult = 0 And passerint = "D" Then
            Dim DLquality As Integer = Dice.Next(1, 21)
            If DLquality = 3 Then passresult = -2
        End If

        ' Indexes 0 and 1 wipe both -1 and -11 back to 0. The next test repeats the -1 reset and
        ' adds index 2, but only for -1, so a -11 on index 2 survives.
        If passresult = -1 Or passresult = -11 Then 'Scanning Ahead
            If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then passresult = 0
        End If
        If Passtype.SelectedIndex = 0 And passresult = -1 Or Passtype.SelectedIndex = 1 And passresult = -1 Or Passtype.SelectedIndex = 2 And passresult = -1 Then
            passresult = 0
        End If
        ' DLspy gives indexes 6 and 7 a 1 in 20 chance of turning a 0 into -1; both use this one
        ' roll.
        Dim DLspy As Integer = Dice.Next(1, 21)
        If Passtype.SelectedIndex = 6 And passresult = 0 And DLspy = 1 Then passresult = -1
        If Passtype.SelectedIndex = 7 And passresult = 0 And DLspy = 1 Then passresult = -1

        ' defenseeffect 6 cancels any -1 left at this point.
        If passresult = -1 And defenseeffect = 6 Then passresult = 0 'Defensive effect spot
        ' Inside yardline 11 or past 89, a -1 becomes -11 on 2 rolls in 3 (swaymebaby 1 or 3).
        ' This runs after the defenseeffect 6 cancel, so a -1 cleared there is not upgraded.
        If passresult = -1 And yardline < 11 Or passresult = -1 And yardline > 89 Then ' Redzone rule
            Dim swaymebaby As Integer = Dice.Next(1, 4)
            If swaymebaby <> 2 Then
                passresult = -11
            End If
        End If
        ' OL BLOCK OVERRULE YO!
        If activeOLineResult_global.Contains("block badly") Then
            ' A missed block from the first check overrides every earlier stage and forces -1,
            ' even over a 1 or a 0. It comes after the red-zone step, so this -1 is never upgraded
            ' to -11.
            passresult = -1
        ElseIf activeOLineResult_global.Contains("nice block") Then
            ' A held block turns a -1 into -11 and leaves other codes alone.
            If passresult = -1 Then passresult = -11
        End If
        ' Second block chance, only when no first check ran (its text is still empty) and
        ' passresult is -1. activeOLiner_global is set only by a completed first check, so it is
        ' still empty here and the selection loop below can run.
        If activeOLineResult_global = "" And passresult = -1 Then

            ' One roll in 10 (finalBCK 3) triggers it. The counting, rollOL overrides and lineman
            ' draw follow the first check's rules exactly.
            Dim finalBCK As Integer = Dice.Next(1, 11)
            If finalBCK = 3 Then 'block chance
                ' Counts start again from 0: listed linemen go to activeOL, unlisted to
                ' throw_FixOL, injured to neither.
                Dim activeOL As Integer = 0
                Dim throw_FixOL As Integer = 0

                If vposssb.Visible = True Then
                    If vOL1injured = False Then
                        If vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL2injured = False Then
                        If vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL3injured = False Then
                        If vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL4injured = False Then
                        If vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL5injured = False Then
                        If vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL6injured = False Then
                        If vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL7injured = False Then
                        If vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If vOL8injured = False Then
                        If vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                Else
                    If hOL1injured = False Then
                        If hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL2injured = False Then
                        If hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL3injured = False Then
                        If hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL4injured = False Then
                        If hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL5injured = False Then
                        If hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL6injured = False Then
                        If hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL7injured = False Then
                        If hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If
                    If hOL8injured = False Then
                        If hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513) Then
                            activeOL = activeOL + 1
                        Else
                            throw_FixOL = throw_FixOL + 1
                        End If
                    End If

                End If
                Dim rollOL As Integer = Dice.Next(1, 11)
                ' Same overrides as in the first check: no unlisted lineman forces 1, no listed
                ' lineman forces 10, and the second wins if both apply.
                If throw_FixOL < 1 Then rollOL = 1
                If activeOL < 1 Then rollOL = 10
                ' The loop needs activeOLiner_global empty on entry; the guard above guarantees
                ' that.
                Do While activeOLiner_global = "" ' OLine Block status
                    Dim oneToEight As Integer = Dice.Next(1, 9)
                    If vposssb.Visible = True Then
                        Select Case oneToEight
                            Case Is = 1 'ol1
                                If vOL1injured = False And (rollOL < 10 And (vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513)) Or rollOL > 6 And (vraw(469) <> vraw(509) And vraw(469) <> vraw(510) And vraw(469) <> vraw(511) And vraw(469) <> vraw(512) And vraw(469) <> vraw(513))) Then
                                    activeOLiner_global = vraw(469)
                                    OLRunblockingrating = vraw(471)
                                End If
                            Case Is = 2 'ol2
                                If vOL2injured = False And (rollOL < 10 And (vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513)) Or rollOL > 6 And (vraw(474) <> vraw(509) And vraw(474) <> vraw(510) And vraw(474) <> vraw(511) And vraw(474) <> vraw(512) And vraw(474) <> vraw(513))) Then
                                    activeOLiner_global = vraw(474)
                                    OLRunblockingrating = vraw(476)
                                End If
                            Case Is = 3 'ol3
                                If vOL3injured = False And (rollOL < 10 And (vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513)) Or rollOL > 6 And (vraw(479) <> vraw(509) And vraw(479) <> vraw(510) And vraw(479) <> vraw(511) And vraw(479) <> vraw(512) And vraw(479) <> vraw(513))) Then
                                    activeOLiner_global = vraw(479)
                                    OLRunblockingrating = vraw(481)
                                End If
                            Case Is = 4 'ol4
                                If vOL4injured = False And (rollOL < 10 And (vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513)) Or rollOL > 6 And (vraw(484) <> vraw(509) And vraw(484) <> vraw(510) And vraw(484) <> vraw(511) And vraw(484) <> vraw(512) And vraw(484) <> vraw(513))) Then
                                    activeOLiner_global = vraw(484)
                                    OLRunblockingrating = vraw(486)
                                End If
                            Case Is = 5 'ol5
                                If vOL5injured = False And (rollOL < 10 And (vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513)) Or rollOL > 6 And (vraw(489) <> vraw(509) And vraw(489) <> vraw(510) And vraw(489) <> vraw(511) And vraw(489) <> vraw(512) And vraw(489) <> vraw(513))) Then
                                    activeOLiner_global = vraw(489)
                                    OLRunblockingrating = vraw(491)
                                End If
                            Case Is = 6 'ol6
                                If vOL6injured = False And (rollOL < 10 And (vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513)) Or rollOL > 6 And (vraw(494) <> vraw(509) And vraw(494) <> vraw(510) And vraw(494) <> vraw(511) And vraw(494) <> vraw(512) And vraw(494) <> vraw(513))) Then
                                    activeOLiner_global = vraw(494)
                                    OLRunblockingrating = vraw(496)
                                End If
                            Case Is = 7 'ol7
                                If vOL7injured = False And (rollOL < 10 And (vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513)) Or rollOL > 6 And (vraw(499) <> vraw(509) And vraw(499) <> vraw(510) And vraw(499) <> vraw(511) And vraw(499) <> vraw(512) And vraw(499) <> vraw(513))) Then
                                    activeOLiner_global = vraw(499)
                                    OLRunblockingrating = vraw(501)
                                End If
                            Case Else 'ol8
                                If vOL8injured = False And (rollOL < 10 And (vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513)) Or rollOL > 6 And (vraw(504) <> vraw(509) And vraw(504) <> vraw(510) And vraw(504) <> vraw(511) And vraw(504) <> vraw(512) And vraw(504) <> vraw(513))) Then
                                    activeOLiner_global = vraw(504)
                                    OLRunblockingrating = vraw(506)
                                End If
                        End Select
                    Else
                        Select Case oneToEight
                            Case Is = 1 'ol1
                                If hOL1injured = False And (rollOL < 10 And (hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513)) Or rollOL > 6 And (hraw(469) <> hraw(509) And hraw(469) <> hraw(510) And hraw(469) <> hraw(511) And hraw(469) <> hraw(512) And hraw(469) <> hraw(513))) Then
                                    activeOLiner_global = hraw(469)
                                    OLRunblockingrating = hraw(471)
                                End If
                            Case Is = 2 'ol2
                                If hOL2injured = False And (rollOL < 10 And (hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513)) Or rollOL > 6 And (hraw(474) <> hraw(509) And hraw(474) <> hraw(510) And hraw(474) <> hraw(511) And hraw(474) <> hraw(512) And hraw(474) <> hraw(513))) Then
                                    activeOLiner_global = hraw(474)
                                    OLRunblockingrating = hraw(476)
                                End If
                            Case Is = 3 'ol3
                                If hOL3injured = False And (rollOL < 10 And (hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513)) Or rollOL > 6 And (hraw(479) <> hraw(509) And hraw(479) <> hraw(510) And hraw(479) <> hraw(511) And hraw(479) <> hraw(512) And hraw(479) <> hraw(513))) Then
                                    activeOLiner_global = hraw(479)
                                    OLRunblockingrating = hraw(481)
                                End If
                            Case Is = 4 'ol4
                                If hOL4injured = False And (rollOL < 10 And (hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513)) Or rollOL > 6 And (hraw(484) <> hraw(509) And hraw(484) <> hraw(510) And hraw(484) <> hraw(511) And hraw(484) <> hraw(512) And hraw(484) <> hraw(513))) Then
                                    activeOLiner_global = hraw(484)
                                    OLRunblockingrating = hraw(486)
                                End If
                            Case Is = 5 'ol5
                                If hOL5injured = False And (rollOL < 10 And (hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513)) Or rollOL > 6 And (hraw(489) <> hraw(509) And hraw(489) <> hraw(510) And hraw(489) <> hraw(511) And hraw(489) <> hraw(512) And hraw(489) <> hraw(513))) Then
                                    activeOLiner_global = hraw(489)
                                    OLRunblockingrating = hraw(491)
                                End If
                            Case Is = 6 'ol6
                                If hOL6injured = False And (rollOL < 10 And (hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513)) Or rollOL > 6 And (hraw(494) <> hraw(509) And hraw(494) <> hraw(510) And hraw(494) <> hraw(511) And hraw(494) <> hraw(512) And hraw(494) <> hraw(513))) Then
                                    activeOLiner_global = hraw(494)
                                    OLRunblockingrating = hraw(496)
                                End If
                            Case Is = 7 'ol7
                                If hOL7injured = False And (rollOL < 10 And (hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513)) Or rollOL > 6 And (hraw(499) <> hraw(509) And hraw(499) <> hraw(510) And hraw(499) <> hraw(511) And hraw(499) <> hraw(512) And hraw(499) <> hraw(513))) Then
                                    activeOLiner_global = hraw(499)
                                    OLRunblockingrating = hraw(501)
                                End If
                            Case Else 'ol8
                                If hOL8injured = False And (rollOL < 10 And (hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513)) Or rollOL > 6 And (hraw(504) <> hraw(509) And hraw(504) <> hraw(510) And hraw(504) <> hraw(511) And hraw(504) <> hraw(512) And hraw(504) <> hraw(513))) Then
                                    activeOLiner_global = hraw(504)
                                    OLRunblockingrating = hraw(506)
                                End If
                        End Select
                    End If

                Loop
                ' line_dis uses the same roll and raw(514) shifts as in the first check.
                Dim line_dis As Integer = Dice.Next(1, 11)
                If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                        line_dis = 1
                    Else
                        line_dis = line_dis - 2
                    End If
                ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                        line_dis = 10
                    Else
                        line_dis = line_dis + 2
                    End If
                End If
                ' Same threshold as in the first check: 6 + 3 × the picked lineman's rating.
                Dim pass_blocket As Integer = 6 + (3 * OLRunblockingrating)
                ' Unlike the first check, a held block here adds nothing to QBthrowrating. It
                ' drops the -1 and re-rolls passdice against the unchanged rating, with a table
                ' that gives only 0 or -2.
                If line_dis < pass_blocket Then 'stats Block!
                    ' A fresh percentile roll; at or below QBthrowrating the play becomes 1, so
                    ' the block can turn the -1 into 1.
                    passdice = Dice.Next(1, 101)
                    If passdice > QBthrowrating Then 'Passing table
                        Dim passrolld As Integer = Dice.Next(1, 101)
                        ' The -2 share shrinks as the rating rises: 33 rows for 1 to 8, 20 for 25,
                        ' 15 for 9 to 47, 11 for 48 to 50, and down to 4 for 70 and over. Every
                        ' other row is 0.
                        Select Case QBthrowrating
                            Case 1 To 8
                                Select Case passrolld
                                    Case 1 To 7
                                        passresult = 0
                                    Case 8 To 40
                                        passresult = -2
                                    Case 41 To 100
                                        passresult = 0
                                End Select
                            Case 25
                                Select Case passrolld
                                    Case 1 To 19
                                        passresult = 0
                                    Case 20 To 39
                                        passresult = -2
                                    Case 40 To 100
                                        passresult = 0
                                End Select
                            Case 9 To 24, 26 To 47
                                Select Case passrolld
                                    Case 1 To 3
                                        passresult = 0
                                    Case 4 To 18
                                        passresult = -2
                                    Case 19 To 100
                                        passresult = 0
                                End Select
                            Case 48 To 50 'Verybad
                                Select Case passrolld
                                    Case 1 To 11
                                        passresult = -2
                                    Case 12 To 100
                                        passresult = 0
                                End Select
                            Case 51 To 53 'bad
                                Select Case passrolld
                                    Case 1 To 10
                                        passresult = -2
                                    Case 11 To 100
                                        passresult = 0
                                End Select
                            Case 54 To 56 'poor
                                Select Case passrolld
                                    Case 1 To 9
                                        passresult = -2
                                    Case 10 To 100
                                        passresult = 0
                                End Select
                            Case 57 To 59
                                Select Case passrolld
                                    Case 1 To 8
                                        passresult = -2
                                    Case 9 To 100
                                        passresult = 0
                                End Select
                            Case 60 To 62
                                Select Case passrolld
                                    Case 1 To 7
                                        passresult = -2
                                    Case 8 To 100
                                        passresult = 0
                                End Select
                            Case 63 To 65
                                Select Case passrolld
                                    Case 1 To 5
                                        passresult = -2
                                    Case 6 To 100
                                        passresult = 0
                                End Select
                            Case 66 To 69 'avg
                                Select Case passrolld
                                    Case 1 To 5
                                        passresult = -2
                                    Case 6 To 100
                                        passresult = 0
                                End Select
                            Case Else
                                Select Case passrolld
                                    Case 1 To 4
                                        passresult = -2
                                    Case 5 To 100
                                        passresult = 0
                                End Select
                        End Select
                    Else
                        ' At or below the throw rating the blocked play becomes 1.
                        passresult = 1
                    End If

                    ' This nice-block text is written after the override stage has already run, so
                    ' it does not upgrade passresult; it only feeds the result text and the
                    ' counters.
                    activeOLineResult_global = activeOLiner_global & " throws a nice block! " 'RESULT PANEL
                    soundblock()
                    'code for block bonus starts here
                    If vposssb.Visible = True Then
                        ' Good-block counter, matched by name in lineman order as in the first
                        ' check.
                        Select Case activeOLiner_global
                            Case Is = vraw(469)
                                vOL1PBg = vOL1PBg + 1
                            Case Is = vraw(474)
                                vOL2PBg = vOL2PBg + 1
                            Case Is = vraw(479)
                                vOL3PBg = vOL3PBg + 1
                            Case Is = vraw(484)
                                vOL4PBg = vOL4PBg + 1
                            Case Is = vraw(489)
                                vOL5PBg = vOL5PBg + 1
                            Case Is = vraw(494)
                                vOL6PBg = vOL6PBg + 1
                            Case Is = vraw(499)
                                vOL7PBg = vOL7PBg + 1
                            Case Is = vraw(504)
                                vOL8PBg = vOL8PBg + 1
                        End Select
                    Else
                        Select Case activeOLiner_global
                            Case Is = hraw(469)
                                hOL1PBg = hOL1PBg + 1
                            Case Is = hraw(474)
                                hOL2PBg = hOL2PBg + 1
                            Case Is = hraw(479)
                                hOL3PBg = hOL3PBg + 1
                            Case Is = hraw(484)
                                hOL4PBg = hOL4PBg + 1
                            Case Is = hraw(489)
                                hOL5PBg = hOL5PBg + 1
                            Case Is = hraw(494)
                                hOL6PBg = hOL6PBg + 1
                            Case Is = hraw(499)
                                hOL7PBg = hOL7PBg + 1
                            Case Is = hraw(504)
                                hOL8PBg = hOL8PBg + 1
                        End Select
                    End If
                Else
                    ' A miss leaves passresult at -1. The wording differs from the first check's,
                    ' though both contain "block badly".
                    activeOLineResult_global = activeOLiner_global & " missed his block badly..."
                    'code for block bonus starts here
                    If vposssb.Visible = True Then
                        Select Case activeOLiner_global
                            Case Is = vraw(469)
                                vOL1PBb = vOL1PBb + 1
                            Case Is = vraw(474)
                                vOL2PBb = vOL2PBb + 1
                            Case Is = vraw(479)
                                vOL3PBb = vOL3PBb + 1
                            Case Is = vraw(484)
                                vOL4PBb = vOL4PBb + 1
                            Case Is = vraw(489)
                                vOL5PBb = vOL5PBb + 1
                            Case Is = vraw(494)
                                vOL6PBb = vOL6PBb + 1
                            Case Is = vraw(499)
                                vOL7PBb = vOL7PBb + 1
                            Case Is = vraw(504)
                                vOL8PBb = vOL8PBb + 1
                        End Select
                    Else
                        Select Case activeOLiner_global
                            Case Is = hraw(469)
                                hOL1PBb = hOL1PBb + 1
                            Case Is = hraw(474)
                                hOL2PBb = hOL2PBb + 1
                            Case Is = hraw(479)
                                hOL3PBb = hOL3PBb + 1
                            Case Is = hraw(484)
                                hOL4PBb = hOL4PBb + 1
                            Case Is = hraw(489)
                                hOL5PBb = hOL5PBb + 1
                            Case Is = hraw(494)
                                hOL6PBb = hOL6PBb + 1
                            Case Is = hraw(499)
                                hOL7PBb = hOL7PBb + 1
                            Case Is = hraw(504)
                                hOL8PBb = hOL8PBb + 1
                        End Select
                    End If
                End If
                'bonuses code ends here
            Else

            End If
        End If


        'RECEIVER RESULTS TABLE STARTS HERE
        Dim selectwr(7) As String
        ' Eight WR slots (0 to 7) and five RB slots (0 to 4) are rebuilt on every call.
        Dim selectwrrating(7) As Integer
        Dim selectwrrun(7) As Integer
        Dim selectwrstyle(7) As String
        Dim selectrb(4) As String
        Dim selectrbrating(4) As Integer
        Dim selectrbrun(4) As Integer
        Dim selectrbstyle(4) As String
        ' Defaults are empty name, rating 70, run weight 0 and empty style. An injured player
        ' keeps them, so a weighted draw never lands on his slot.
        For i As Integer = 0 To 7
            selectwr(i) = ""
            selectwrrating(i) = 70
            selectwrrun(i) = 0
            selectwrstyle(i) = ""
        Next
        For i As Integer = 0 To 4
            selectrb(i) = ""
            selectrbrating(i) = 70
            selectrbrun(i) = 0
            selectrbstyle(i) = ""
        Next
        ' Each uninjured player is read from raw in blocks of 11: WR1 at 115 for name, 118 for
        ' style, 120 for rating and 121 for run value, WR2 from 126, and so on up to 192. RBs
        ' start at 60 and step by 11 up to 104. The run value plus 2 becomes the draw weight, so a
        ' run value of 0 still gives weight 2.
        If vposssb.Visible = True Then
            If vWR1injured = False Then
                selectwr(0) = vraw(115)
                selectwrrun(0) = CInt(vraw(121)) + 2
                selectwrrating(0) = vraw(120)
                selectwrstyle(0) = vraw(118)
            End If
            If vWR2injured = False Then
                selectwr(1) = vraw(126)
                selectwrrating(1) = vraw(131)
                selectwrrun(1) = CInt(vraw(132)) + 2
                selectwrstyle(1) = vraw(129)
            End If
            If vWR3injured = False Then
                selectwr(2) = vraw(137)
                selectwrrating(2) = vraw(142)
                selectwrrun(2) = CInt(vraw(143)) + 2
                selectwrstyle(2) = vraw(140)
            End If
            If vWR4injured = False Then
                selectwr(3) = vraw(148)
                selectwrrating(3) = vraw(153)
                selectwrrun(3) = CInt(vraw(154)) + 2
                selectwrstyle(3) = vraw(151)
            End If
            If vWR5injured = False Then
                selectwr(4) = vraw(159)
                selectwrrating(4) = vraw(164)
                selectwrrun(4) = CInt(vraw(165)) + 2
                selectwrstyle(4) = vraw(162)
            End If
            If vWR6injured = False Then
                selectwr(5) = vraw(170)
                selectwrrating(5) = vraw(175)
                selectwrrun(5) = CInt(vraw(176)) + 2
                selectwrstyle(5) = vraw(173)
            End If
            If vWR7injured = False Then
                selectwr(6) = vraw(181)
                selectwrrating(6) = vraw(186)
                selectwrrun(6) = CInt(vraw(187)) + 2
                selectwrstyle(6) = vraw(184)
            End If
            If vWR8injured = False Then
                selectwr(7) = vraw(192)
                selectwrrating(7) = vraw(197)
                selectwrrun(7) = CInt(vraw(198)) + 2
                selectwrstyle(7) = vraw(195)
            End If
            If vRB1injured = False Then
                selectrb(0) = vraw(60)
                selectrbrating(0) = vraw(65)
                selectrbrun(0) = CInt(vraw(66)) + 2
                selectrbstyle(0) = vraw(63)
            End If
            If vRB2injured = False Then
                selectrb(1) = vraw(71)
                selectrbrating(1) = vraw(76)
                selectrbrun(1) = CInt(vraw(77)) + 2
                selectrbstyle(1) = vraw(74)
            End If
            If vRB3injured = False Then
                selectrb(2) = vraw(82)
                selectrbrating(2) = vraw(87)
                selectrbrun(2) = CInt(vraw(88)) + 2
                selectrbstyle(2) = vraw(85)
            End If
            If vRB4injured = False Then
                selectrb(3) = vraw(93)
                selectrbrating(3) = vraw(98)
                selectrbrun(3) = CInt(vraw(99)) + 2
                selectrbstyle(3) = vraw(96)
            End If
            If vRB5injured = False Then
                selectrb(4) = vraw(104)
                selectrbrating(4) = vraw(109)
                selectrbrun(4) = CInt(vraw(110)) + 2
                selectrbstyle(4) = vraw(107)
            End If
        Else
            ' Same layout read from hraw with the h injury flags when h has the ball.
            If hWR1injured = False Then
                selectwr(0) = hraw(115)
                selectwrrun(0) = CInt(hraw(121)) + 2
                selectwrrating(0) = hraw(120)
                selectwrstyle(0) = hraw(118)
            End If
            If hWR2injured = False Then
                selectwr(1) = hraw(126)
                selectwrrating(1) = hraw(131)
                selectwrrun(1) = CInt(hraw(132)) + 2
                selectwrstyle(1) = hraw(129)
            End If
            If hWR3injured = False Then
                selectwr(2) = hraw(137)
                selectwrrating(2) = hraw(142)
                selectwrrun(2) = CInt(hraw(143)) + 2
                selectwrstyle(2) = hraw(140)
            End If
            If hWR4injured = False Then
                selectwr(3) = hraw(148)
                selectwrrating(3) = hraw(153)
                selectwrrun(3) = CInt(hraw(154)) + 2
                selectwrstyle(3) = hraw(151)
            End If
            If hWR5injured = False Then
                selectwr(4) = hraw(159)
                selectwrrating(4) = hraw(164)
                selectwrrun(4) = CInt(hraw(165)) + 2
                selectwrstyle(4) = hraw(162)
            End If
            If hWR6injured = False Then
                selectwr(5) = hraw(170)
                selectwrrating(5) = hraw(175)
                selectwrrun(5) = CInt(hraw(176)) + 2
                selectwrstyle(5) = hraw(173)
            End If
            If hWR7injured = False Then
                selectwr(6) = hraw(181)
                selectwrrating(6) = hraw(186)
                selectwrrun(6) = CInt(hraw(187)) + 2
                selectwrstyle(6) = hraw(184)
            End If
            If hWR8injured = False Then
                selectwr(7) = hraw(192)
                selectwrrating(7) = hraw(197)
                selectwrrun(7) = CInt(hraw(198)) + 2
                selectwrstyle(7) = hraw(195)
            End If
            If hRB1injured = False Then
                selectrb(0) = hraw(60)
                selectrbrating(0) = hraw(65)
                selectrbrun(0) = CInt(hraw(66)) + 2
                selectrbstyle(0) = hraw(63)
            End If
            If hRB2injured = False Then
                selectrb(1) = hraw(71)
                selectrbrating(1) = hraw(76)
                selectrbrun(1) = CInt(hraw(77)) + 2
                selectrbstyle(1) = hraw(74)
            End If
            If hRB3injured = False Then
                selectrb(2) = hraw(82)
                selectrbrating(2) = hraw(87)
                selectrbrun(2) = CInt(hraw(88)) + 2
                selectrbstyle(2) = hraw(85)
            End If
            If hRB4injured = False Then
                selectrb(3) = hraw(93)
                selectrbrating(3) = hraw(98)
                selectrbrun(3) = CInt(hraw(99)) + 2
                selectrbstyle(3) = hraw(96)
            End If
            If hRB5injured = False Then
                selectrb(4) = hraw(104)
                selectrbrating(4) = hraw(109)
                selectrbrun(4) = CInt(hraw(110)) + 2
                selectrbstyle(4) = hraw(107)
            End If

        End If
        ' z is the shared index for every scan and walk below and is reset before each one.
        Dim z As Integer = 0
        Dim primaryreceiver As String = ""
        Dim secondaryreceiver As String = ""
        Dim thirdreceiver As String = ""
        Dim primaryreceiverrating As Integer = 70
        Dim secondaryreceiverrating As Integer = 70
        Dim thirdreceiverrating As Integer = 70

        Dim primaryreceiverstyle As String = ""
        Dim secondaryreceiverstyle As String = ""
        Dim thirdreceiverstyle As String = ""
        ' Matches the play's three target names at raw 413, 414 and 415 against the uninjured
        ' players, WRs first and RBs second. A later match overwrites an earlier one, so an RB
        ' sharing a WR's name wins. A name not found leaves that target empty with rating 70.
        If vposssb.Visible = True Then
            Do While z <= 7
                If selectwr(z) = vraw(413) Then
                    primaryreceiver = selectwr(z)
                    primaryreceiverrating = selectwrrating(z)
                    primaryreceiverstyle = selectwrstyle(z)
                End If
                If selectwr(z) = vraw(414) Then
                    secondaryreceiver = selectwr(z)
                    secondaryreceiverrating = selectwrrating(z)
                    secondaryreceiverstyle = selectwrstyle(z)
                End If
                If selectwr(z) = vraw(415) Then
                    thirdreceiver = selectwr(z)
                    thirdreceiverrating = selectwrrating(z)
                    thirdreceiverstyle = selectwrstyle(z)
                End If
                z = z + 1
            Loop
            z = 0
            Do While z <= 4
                If selectrb(z) = vraw(413) Then
                    primaryreceiver = selectrb(z)
                    primaryreceiverrating = selectrbrating(z)
                    primaryreceiverstyle = selectrbstyle(z)
                End If
                If selectrb(z) = vraw(414) Then
                    secondaryreceiver = selectrb(z)
                    secondaryreceiverrating = selectrbrating(z)
                    secondaryreceiverstyle = selectrbstyle(z)
                End If
                If selectrb(z) = vraw(415) Then
                    thirdreceiver = selectrb(z)
                    thirdreceiverrating = selectrbrating(z)
                    thirdreceiverstyle = selectrbstyle(z)
                End If
                z = z + 1
            Loop
        Else
            ' Same matching against hraw 413 to 415 when h has the ball.
            Do While z <= 7
                If selectwr(z) = hraw(413) Then
                    primaryreceiver = selectwr(z)
                    primaryreceiverrating = selectwrrating(z)
                    primaryreceiverstyle = selectwrstyle(z)
                End If
                If selectwr(z) = hraw(414) Then
                    secondaryreceiver = selectwr(z)
                    secondaryreceiverrating = selectwrrating(z)
                    secondaryreceiverstyle = selectwrstyle(z)
                End If
                If selectwr(z) = hraw(415) Then
                    thirdreceiver = selectwr(z)
                    thirdreceiverrating = selectwrrating(z)
                    thirdreceiverstyle = selectwrstyle(z)
                End If
                z = z + 1
            Loop
            z = 0
            Do While z <= 4
                If selectrb(z) = hraw(413) Then
                    primaryreceiver = selectrb(z)
                    primaryreceiverrating = selectrbrating(z)
                    primaryreceiverstyle = selectrbstyle(z)
                End If
                If selectrb(z) = hraw(414) Then
                    secondaryreceiver = selectrb(z)
                    secondaryreceiverrating = selectrbrating(z)
                    secondaryreceiverstyle = selectrbstyle(z)
                End If
                If selectrb(z) = hraw(415) Then
                    thirdreceiver = selectrb(z)
                    thirdreceiverrating = selectrbrating(z)
                    thirdreceiverstyle = selectrbstyle(z)
                End If
                z = z + 1
            Loop
        End If
        z = 0

        ' wrtarget holds running totals of weight: WRs in entries 0 to 7 and RBs in 8 to 12 when
        ' both are drawn, or RBs in 0 to 4 for the screen branch.
        Dim wrtarget(12) As Integer

        ' maxtarget starts at 1, so after summing, maxtarget - 1 equals the running total and
        ' Dice.Next(1, maxtarget) spans 1 to the total.
        Dim maxtarget As Integer = 1
        receivername = ""
        Dim wrchanceselector As Integer = Dice.Next(1, 101) '100 percent fro WR
        Dim rbchanceselector As Integer = Dice.Next(1, 11) '50% chance for a RB
        ' Branches on the selected item's text: the six named routes, Screen Pass, and every other
        ' pass type. Matching is on the exact strings shown.
        Select Case Passtype.SelectedItem
            Case Is = "Quick Out", "Quick Slant", "Long Flag", "Long Post", "Hail Mary", "Long Streak"
                ' On rbchanceselector 6 to 10 the named routes draw by run weight from the eight
                ' WR slots only; 1 to 5 use the target tiers.
                If rbchanceselector > 5 Then 'RB PASS TARGET DONE
                    Do While z <= 7
                        ' Example: weights 5, 3 and 0 for WR1 to WR3, with the rest injured, give
                        ' wrtarget 5, 8, 8, ... and maxtarget 9. A draw of 1 to 5 picks WR1 and 6
                        ' to 8 picks WR2; WR3 is never reached because its total does not rise.
                        maxtarget = maxtarget + selectwrrun(z)
                        wrtarget(z) = maxtarget - 1
                        z = z + 1
                    Loop
                    z = 0
                    Dim targetselectnum As Integer = Dice.Next(1, maxtarget)
                    ' The walk stops at the first slot whose running total reaches the draw. With
                    ' a positive total that happens by slot 7; entries 8 to 12 stay 0 in this
                    ' WR-only draw, so passing 7 runs on to 13, resets z and draws again.
                    Do While receivername = ""
                        If targetselectnum <= wrtarget(z) Then
                            receivername = selectwr(z)
                            receiverrating = selectwrrating(z)
                            runnerStyle = selectwrstyle(z)
                        Else
                            z = z + 1
                            If z = 13 Then
                                z = 0
                                ' The redraw uses the same maxtarget, so the weights stay as
                                ' computed.
                                targetselectnum = Dice.Next(1, maxtarget)
                            End If
                        End If
                    Loop
                Else 'receiver table the real one
                    ' Tiers by percentile: 1 to 36 aim at the primary target, 37 to 61 at the
                    ' secondary, 62 to 80 at the third, and 81 to 100 at a WR outside the three.
                    ' Each tier falls back when its name is empty.
                    Select Case wrchanceselector
                        Case 0 To 36 'primary receiver
                            ' The primary tier falls back to the secondary, then the third, then a
                            ' random non-empty WR.
                            If primaryreceiver <> "" Then
                                receivername = primaryreceiver
                                receiverrating = primaryreceiverrating
                                runnerStyle = primaryreceiverstyle
                            ElseIf secondaryreceiver <> "" Then
                                receivername = secondaryreceiver
                                receiverrating = secondaryreceiverrating
                                runnerStyle = secondaryreceiverstyle
                            ElseIf thirdreceiver <> "" Then
                                receivername = thirdreceiver
                                receiverrating = thirdreceiverrating
                                runnerStyle = thirdreceiverstyle
                            Else
                                ' The random fallback redraws a WR slot 0 to 7 until it finds a
                                ' non-empty name; RB slots are not considered.
                                Dim randwreceiver As Integer = Dice.Next(0, 8)
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                        Case 37 To 61 'secondary receiver
                            ' With no primary, the secondary tier goes to the third target, or
                            ' else a random WR, without checking the secondary name. Otherwise it
                            ' takes the secondary, then the third, then a random WR.
                            If primaryreceiver = "" Then
                                If thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            Else
                                If secondaryreceiver <> "" Then
                                    receivername = secondaryreceiver
                                    receiverrating = secondaryreceiverrating
                                    runnerStyle = secondaryreceiverstyle
                                ElseIf thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        Case 62 To 80 'third receiver
                            ' The third tier needs both primary and secondary present; if either
                            ' is empty it goes straight to a random WR, otherwise to the third
                            ' target or a random WR.
                            If primaryreceiver = "" Or secondaryreceiver = "" Then
                                Dim randwreceiver As Integer = Dice.Next(0, 8)
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            Else
                                If thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        Case Else 'random receiver excluding firsts- done
                            z = 0
                            Dim randwreceiver As Integer = Dice.Next(0, 8)
                            ' Tries for a WR who is none of the three targets; z counts misses, so
                            ' the search gives up after 11 failed draws.
                            Do Until receivername <> "" Or z > 10
                                If selectwr(randwreceiver) <> "" And selectwr(randwreceiver) <> primaryreceiver And selectwr(randwreceiver) <> secondaryreceiver And selectwr(randwreceiver) <> thirdreceiver Then
                                    receivername = selectwr(randwreceiver)
                                    receiverrating = selectwrrating(randwreceiver)
                                    runnerStyle = selectwrstyle(randwreceiver)
                                Else
                                    randwreceiver = Dice.Next(0, 8)
                                    z = z + 1
                                End If
                            Loop
                            z = 0
                            ' If every try failed, it accepts any non-empty WR, starting from the
                            ' last slot drawn, which may now be one of the three targets.
                            If receivername = "" Then
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                    End Select


                End If
            Case "Screen Pass"
                z = 0
                ' Screen Pass: on rbchanceselector 8 (1 in 10) a weighted WR draw, otherwise a
                ' weighted draw over the five RB slots.
                If rbchanceselector = 8 Then
                    Do While z <= 7
                        maxtarget = maxtarget + selectwrrun(z)
                        wrtarget(z) = maxtarget - 1
                        z = z + 1
                    Loop
                    z = 0
                    Dim targetselectnum As Integer = Dice.Next(1, maxtarget)
                    Do While receivername = ""
                        If targetselectnum <= wrtarget(z) Then
                            receivername = selectwr(z)
                            receiverrating = selectwrrating(z)
                            runnerStyle = selectwrstyle(z)
                        Else
                            z = z + 1
                            If z = 13 Then
                                z = 0
                                targetselectnum = Dice.Next(1, maxtarget)
                            End If
                        End If
                    Loop
                Else
                    ' RB totals go into wrtarget 0 to 4, so this walk wraps at 5 instead of 13.
                    Do While z <= 4
                        maxtarget = maxtarget + selectrbrun(z)
                        wrtarget(z) = maxtarget - 1
                        z = z + 1
                    Loop
                    z = 0
                    Dim targetselectnum As Integer = Dice.Next(1, maxtarget)
                    Do While receivername = ""
                        If targetselectnum <= wrtarget(z) Then
                            receivername = selectrb(z)
                            receiverrating = selectrbrating(z)
                            runnerStyle = selectrbstyle(z)
                        Else
                            z = z + 1
                            If z = 5 Then
                                z = 0
                                targetselectnum = Dice.Next(1, maxtarget)
                            End If
                        End If
                    Loop
                End If
            Case Else
                ' Other pass types draw from WRs and RBs together on 6 to 10. RB totals continue
                ' the WR running sum in entries 8 to 12. Example: a WR total of 20 and RB1 weight
                ' 4 put RB1 at wrtarget(8) = 24, so draws 21 to 24 pick RB1.
                If rbchanceselector > 5 Then 'Still the RB PASS TARGET DONE
                    Do While z <= 7
                        maxtarget = maxtarget + selectwrrun(z)
                        wrtarget(z) = maxtarget - 1
                        z = z + 1
                    Loop
                    z = 0
                    Do While z <= 4
                        maxtarget = maxtarget + selectrbrun(z)
                        wrtarget(z + 8) = maxtarget - 1
                        z = z + 1
                    Loop
                    z = 0
                    Dim targetselectnum As Integer = Dice.Next(1, maxtarget)
                    Do While receivername = ""
                        If targetselectnum <= wrtarget(z) Then
                            ' Entries 8 to 12 map back to RB slots z - 8.
                            If z < 8 Then
                                receivername = selectwr(z)
                                receiverrating = selectwrrating(z)
                                runnerStyle = selectwrstyle(z)
                            Else
                                receivername = selectrb(z - 8)
                                receiverrating = selectrbrating(z - 8)
                                runnerStyle = selectrbstyle(z - 8)
                            End If
                        Else
                            z = z + 1
                            If z = 13 Then
                                z = 0
                                targetselectnum = Dice.Next(1, maxtarget)
                            End If
                        End If
                    Loop
                Else 'receiver table the real one
                    ' Same tier table as for the named routes.
                    Select Case wrchanceselector
                        Case 0 To 36 'primary receiver
                            If primaryreceiver <> "" Then
                                receivername = primaryreceiver
                                receiverrating = primaryreceiverrating
                                runnerStyle = primaryreceiverstyle
                            ElseIf secondaryreceiver <> "" Then
                                receivername = secondaryreceiver
                                receiverrating = secondaryreceiverrating
                                runnerStyle = secondaryreceiverstyle
                            ElseIf thirdreceiver <> "" Then
                                receivername = thirdreceiver
                                receiverrating = thirdreceiverrating
                                runnerStyle = thirdreceiverstyle
                            Else
                                Dim randwreceiver As Integer = Dice.Next(0, 8)
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                        Case 37 To 61 'secondary receiver
                            If primaryreceiver = "" Then
                                If thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            Else
                                If secondaryreceiver <> "" Then
                                    receivername = secondaryreceiver
                                    receiverrating = secondaryreceiverrating
                                    runnerStyle = secondaryreceiverstyle
                                ElseIf thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        Case 62 To 80 'third receiver
                            If primaryreceiver = "" Or secondaryreceiver = "" Then
                                Dim randwreceiver As Integer = Dice.Next(0, 8)
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            Else
                                If thirdreceiver <> "" Then
                                    receivername = thirdreceiver
                                    receiverrating = thirdreceiverrating
                                    runnerStyle = thirdreceiverstyle
                                Else
                                    Dim randwreceiver As Integer = Dice.Next(0, 8)
                                    Do While receivername = ""
                                        If selectwr(randwreceiver) <> "" Then
                                            receivername = selectwr(randwreceiver)
                                            receiverrating = selectwrrating(randwreceiver)
                                            runnerStyle = selectwrstyle(randwreceiver)
                                        Else
                                            randwreceiver = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        Case Else 'random receiver excluding firsts- done
                            z = 0
                            Dim randwreceiver As Integer = Dice.Next(0, 8)
                            Do Until receivername <> "" Or z > 10
                                If selectwr(randwreceiver) <> "" And selectwr(randwreceiver) <> primaryreceiver And selectwr(randwreceiver) <> secondaryreceiver And selectwr(randwreceiver) <> thirdreceiver Then
                                    receivername = selectwr(randwreceiver)
                                    receiverrating = selectwrrating(randwreceiver)
                                    runnerStyle = selectwrstyle(randwreceiver)
                                Else
                                    randwreceiver = Dice.Next(0, 8)
                                    z = z + 1
                                End If
                            Loop
                            z = 0
                            If receivername = "" Then
                                Do While receivername = ""
                                    If selectwr(randwreceiver) <> "" Then
                                        receivername = selectwr(randwreceiver)
                                        receiverrating = selectwrrating(randwreceiver)
                                        runnerStyle = selectwrstyle(randwreceiver)
                                    Else
                                        randwreceiver = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                    End Select

                End If
        End Select
        'RECEIVER RESULTS TABLE ENDs HERE

        'WR rating limiter starts here for short passes
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
            ' Short-pass cap: on indexes 0 and 1 a rating of 80 or more becomes 82, so a 95 and an
            ' 80 start equal. The adjustments below can still move the value.
            If receiverrating < 80 Then
            Else
                receiverrating = 82
            End If
        End If
        'WR rating limiter ends here for short passes
        rbchancepass = 0
        'The CATCH section starts here
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
            ' caughtat depends on pass type and later serves as the floor for receiveryards: 1 to
            ' 3 for indexes 0 and 1, 5 to 12 for 3 to 5, 18 to 34 for 6 and 7, 24 to 44 for index
            ' 8, and 45 to 63 otherwise.
            caughtat = Dice.Next(1, 4)
        ElseIf Passtype.SelectedIndex = 2 Then
            ' Index 2 uses a negative caughtat, -5 or -4. If yardline plus caughtat is 0 or below,
            ' or 100 or above, a -2 result is cleared to 0.
            caughtat = Dice.Next(-5, -3)
            If yardline + caughtat <= 0 Or yardline + caughtat >= 100 Then
                If passresult = -2 Then
                    passresult = 0 ' STOP SAFTY ON MEDIUM
                End If
            End If
        ElseIf Passtype.SelectedIndex = 3 Or Passtype.SelectedIndex = 4 Or Passtype.SelectedIndex = 5 Then
            caughtat = Dice.Next(5, 13)
        ElseIf Passtype.SelectedIndex = 6 Or Passtype.SelectedIndex = 7 Then
            caughtat = Dice.Next(18, 35)
        ElseIf Passtype.SelectedIndex = 8 Then
            caughtat = Dice.Next(24, 45)
        Else
            caughtat = Dice.Next(45, 64)
        End If

        Dim limiterpass As Integer
        If vposssb.Visible = True Then
            ' limiterpass is the defense star value minus 5. CInt throws if the text is not
            ' numeric.
            limiterpass = CInt(hpdSTAR.Text) - 5
        Else
            limiterpass = CInt(vpdSTAR.Text) - 5
        End If
        Dim receivertargetlimit As Integer = limiterpass
        Dim receiverdice As Integer = Dice.Next(1, 101)
        ' The receiver gains 5 unless the roll is below the limit, so stronger defenses grant it
        ' less often. Example: defense 85 gives limit 80, and rolls of 80 to 100, 21 of 100, add
        ' 5.
        If receiverdice < receivertargetlimit Then
        Else
            receiverrating = receiverrating + 5
        End If

        ' A second defense-based step: below 80 adds 5, above 90 takes 5, and 80 to 90 leaves the
        ' rating alone.
        If vposssb.Visible = True Then
            If CInt(hpdSTAR.Text) < 80 Then
                receiverrating = receiverrating + 5
            ElseIf CInt(hpdSTAR.Text) > 90 Then
                receiverrating = receiverrating - 5
            End If
        Else
            If CInt(vpdSTAR.Text) < 80 Then
                receiverrating = receiverrating + 5
            ElseIf CInt(vpdSTAR.Text) > 90 Then
                receiverrating = receiverrating - 5
            End If
        End If
        'end of p-d 2 of 3 for pass
        'deffect spot
        Select Case defenseeffect
            ' defenseeffect moves receiverrating in steps of 5 or 10: 2 adds 10, 3 and 5 add 5,
            ' and 4 takes 5. Value 6 costs indexes 6 to 9 ten points and adds 10 for all others,
            ' the same index split it used on the throw rating.
            Case Is = 1
            Case Is = 2
                receiverrating = receiverrating + 10
            Case Is = 3
                receiverrating = receiverrating + 5
            Case Is = 4
                receiverrating = receiverrating - 5
            Case Is = 5 'D-3
                receiverrating = receiverrating + 5
            Case Is = 6
                If Passtype.SelectedIndex = 6 Or Passtype.SelectedIndex = 7 Or Passtype.SelectedIndex = 8 Or Passtype.SelectedIndex = 9 Then
                    receiverrating = receiverrating - 10
                Else
                    receiverrating = receiverrating + 10
                End If
        End Select

        ' Same raw(514) gap scheme as on the throw rating, here plus or minus 10 or 20 on
        ' receiverrating.
        If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
            If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                receiverrating = receiverrating + 20
            Else
                receiverrating = receiverrating + 10
            End If
        ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
            If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                receiverrating = receiverrating - 20
            Else
                receiverrating = receiverrating - 10
            End If
        End If
        ' Clamps to 70..100 for the yards tables; e.g. 62 becomes 70 and 115 becomes 100.
        If receiverrating > 100 Then receiverrating = 100 Else
            If receiverrating < 70 Then receiverrating = 70

        ' Each short-pass tier rolls a base gain and, on its top value, rolls again into a higher
        ' band. For 70 to 79 the base is 1 to 5. A 5 leads to 5 to 7, a 7 to 7 to 10, and a 10 to
        ' 10 to 100. The long band is reached on 1 roll in 60 (1/5 × 1/3 × 1/4).
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1 Then
            Select Case receiverrating

                Case 70 To 79
                    receiveryards = Dice.Next(1, 6)
                    If receiveryards = 5 Then
                        receiveryards = Dice.Next(5, 8)
                        If receiveryards = 7 Then
                            receiveryards = Dice.Next(7, 11)
                            If receiveryards = 10 Then
                                receiveryards = Dice.Next(10, 101)
                            Else
                            End If
                        Else
                        End If
                    Else
                    End If
                ' For 80 to 89 the base is 2 to 5 and the same 5, 7, 10 chain follows, so the 10
                ' to 100 roll comes on 1 roll in 48 (1/4 × 1/3 × 1/4).
                Case 80 To 89
                    receiveryards = Dice.Next(2, 6)
                    If receiveryards = 5 Then
                        receiveryards = Dice.Next(5, 8)
                        If receiveryards = 7 Then
                            receiveryards = Dice.Next(7, 11)
                            If receiveryards = 10 Then
                                receiveryards = Dice.Next(10, 101)
                            Else
                            End If
                        Else
                        End If
                    Else
                    End If
                ' For 90 to 100 the base is 3 to 6; a 6 rolls 6 to 8, an 8 rolls 8 to 10, and a 10
                ' rolls 10 to 100, which is 1 roll in 36 (1/4 × 1/3 × 1/3).
                Case 90 To 100
                    receiveryards = Dice.Next(3, 7)
                    If receiveryards = 6 Then
                        receiveryards = Dice.Next(6, 9)
                        If receiveryards = 8 Then
                            receiveryards = Dice.Next(8, 11)
                            If receiveryards = 10 Then
                                receiveryards = Dice.Next(10, 101)
                            Else
                            End If
                        Else
                        End If
                    Else
                    End If

            End Select
        ElseIf Passtype.SelectedIndex = 2 Or Passtype.SelectedIndex = 3 Or Passtype.SelectedIndex = 4 Or Passtype.SelectedIndex = 5 Then
            ' Medium types 2 to 5 key on exact ratings, each Case matching one value from 70 to
            ' 100 in steps of 5. For 70: base 3 to 6, a 6 rolls 6 to 8, an 8 rolls 8 to 10, a 10
            ' rolls 10 to 100.
            Select Case receiverrating
                Case Is = 70
                    receiveryards = Dice.Next(3, 7)
                    If receiveryards = 6 Then
                        receiveryards = Dice.Next(6, 9)
                        If receiveryards = 8 Then
                            receiveryards = Dice.Next(8, 11)
                            If receiveryards = 10 Then
                                receiveryards = Dice.Next(10, 101)
                            Else
                            End If
                        Else
                        End If
                    Else
                    End If
                ' For 75: base 5 to 9, a 9 rolls 9 to 14, and a 14 jumps to 15 to 100, so the long
                ' roll comes on 1 in 30 (1/5 × 1/6).
                Case Is = 75
                    receiveryards = Dice.Next(5, 10)
                    If receiveryards = 9 Then
                        receiveryards = Dice.Next(9, 15)
                        If receiveryards = 14 Then
                            receiveryards = Dice.Next(15, 101)
                        Else
                        End If
                    Else
                    End If
                ' For 80: base 6 to 10, a 10 rolls 10 to 12, and a 12 jumps to 13 to 100, which is
                ' 1 in 15 (1/5 × 1/3).
                Case Is = 80
                    receiveryards = Dice.Next(6, 11)
                    If receiveryards = 10 Then
                        receiveryards = Dice.Next(10, 13)
                        If receiveryards = 12 Then
                            receiveryards = Dice.Next(13, 101)
                        Else
                        End If
                    Else
                    End If
                ' For 85: base 6 to 14, and a 14, one roll in 9, opens 14 to 100.
                Case Is = 85
                    receiveryards = Dice.Next(6, 15)
                    If receiveryards = 14 Then
                        receiveryards = Dice.Next(14, 101)
                    Else
                    End If
                ' For 90: base 9 to 17, and a 17, one roll in 9, opens 17 to 100.
                Case Is = 90
                    receiveryards = Dice.Next(9, 18)
                    If receiveryards = 17 Then
                        receiveryards = Dice.Next(17, 101)
                    Else
                    End If
                ' For 95: base 9 to 21, and a 21, one roll in 13, opens 21 to 100.
                Case Is = 95
                    receiveryards = Dice.Next(9, 22)
                    If receiveryards = 21 Then
                        receiveryards = Dice.Next(21, 101)
                    Else
                    End If
                Case Is = 100
                    receiveryards = Dice.Next(9, 22)
                    If receiveryards = 21 Then
                        receiveryards = Dice.Next(21, 101)
                    Else
                    End If
                    ' For 100: the 95 rolls plus -1 to 3 yards after the catch, so the result can
                    ' end one below what 95 would give.
                    Dim yardsafter As Integer = Dice.Next(-1, 4)
                    receiveryards = receiveryards + yardsafter

            End Select
        ElseIf Passtype.SelectedIndex = 6 Or Passtype.SelectedIndex = 7 Or Passtype.SelectedIndex = 8 Then
            ' Deep types 6 to 8 start from caughtat. 70 rolls in 100 keep it; 25 add 1 to N, where
            ' N is 6 at rating 70 and rises by 3 per 5 points to 24 at 100; 5 add 1 to 85.
            Dim afterCatchRoll As Integer = Dice.Next(1, 101)
            Select Case afterCatchRoll
                Case 1 To 70 '70% chance gricatch caught yard line
                    receiveryards = caughtat
                Case 71 To 95 '25% chance of catch
                    Select Case receiverrating
                        Case Is = 70
                            receiveryards = caughtat + Dice.Next(1, 7)
                        Case Is = 75
                            receiveryards = caughtat + Dice.Next(1, 10)
                        Case Is = 80
                            receiveryards = caughtat + Dice.Next(1, 13)
                        Case Is = 85
                            receiveryards = caughtat + Dice.Next(1, 16)
                        Case Is = 90
                            receiveryards = caughtat + Dice.Next(1, 19)
                        Case Is = 95
                            receiveryards = caughtat + Dice.Next(1, 22)
                        Case Is = 100
                            receiveryards = caughtat + Dice.Next(1, 25)
                    End Select
                Case 96 To 100 '5% chance of break away play
                    ' Break-away: 1 to 85 yards after the catch, whatever the rating.
                    receiveryards = caughtat + Dice.Next(1, 86)
            End Select
        Else
            ' Types past 8 keep caughtat on 95 rolls in 100 and add 1 to 3 on the other 5.
            Dim afterCatchRoll As Integer = Dice.Next(1, 101)
            Select Case afterCatchRoll
                Case 1 To 95 '95% chance gricatch caught yard line
                    receiveryards = caughtat
                Case 96 To 100 '5% chance of break away play
                    receiveryards = caughtat + Dice.Next(1, 4)
            End Select
        End If
        'FALL short solution
        If caughtat > receiveryards Then
            ' Floor: receiveryards never ends below caughtat. Example: index 3 with caughtat 12
            ' and a rolled 6 ends at 12.
            receiveryards = caughtat
        End If
        ' Index 4 trims long gains after the catch: when receiveryards exceeds caughtat by more
        ' than 7, it loses 30, floored at caughtat. Example: caughtat 8 with 20 yards drops to 8,
        ' and with 45 yards drops to 15.
        If Passtype.SelectedIndex = 4 Then
            If receiveryards - 7 > caughtat Then
                receiveryards = receiveryards - 30
                If receiveryards < caughtat Then receiveryards = caughtat

            End If
        End If
        ' Index 3 removes 15 when the excess over caughtat is more than 15. The result then still
        ' exceeds caughtat; e.g. caughtat 10 with 30 yards gives 15.
        If Passtype.SelectedIndex = 3 Then
            If receiveryards - 15 > caughtat Then
                receiveryards = receiveryards - 15
                If receiveryards < caughtat Then receiveryards = caughtat

            End If
        End If
        'ADD sidelines dice
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 3 Or Passtype.SelectedIndex = 6 Then
            ' obroll of 3 or less marks obreceiver. For indexes 0, 3 and 6 the chance is 3 in 4
            ' with OutofBounds checked, 3 in 12 with Inbounds, and 3 in 9 with neither; for 2, 4
            ' and 8 it is 3 in 5, 3 in 60 and 3 in 15.
            If OutofBounds.Checked = True Then
                obroll = Dice.Next(1, 5)
            ElseIf Inbounds.Checked = True Then
                obroll = Dice.Next(1, 13)
            Else
                obroll = Dice.Next(1, 10)
            End If
        ElseIf Passtype.SelectedIndex = 2 Or Passtype.SelectedIndex = 4 Or Passtype.SelectedIndex = 8 Then
            If OutofBounds.Checked = True Then
                obroll = Dice.Next(1, 6)
            ElseIf Inbounds.Checked = True Then
                obroll = Dice.Next(1, 61)
            Else
                obroll = Dice.Next(1, 16)
            End If
        Else
            ' All other pass types use 4, so obreceiver is always 0 for them.
            obroll = 4
        End If
        'OBreveiver rule
        If obroll <= 3 Then
            obreceiver = 1
            ' receiveryards = caughtat = False reads as receiveryards <> caughtat. Yards are
            ' already at least caughtat, so taking one yard off never drops below it; e.g. 9 yards
            ' with caughtat 7 becomes 8.
            If receiveryards = caughtat = False And receiveryards > 2 Then
                receiveryards = receiveryards - 1
            End If
        Else
            ' obreceiver is set on every call, so it never carries over from an earlier play.
            obreceiver = 0
        End If

        'INT OR INC Changer Section
        Dim hownetsupposedtocatch As Integer = Dice.Next(1, 4)
        ' After the first quarter, a 1 with more than 11 yards and equal raw(514) values can
        ' become 0 on 1 roll in 3 (hownetsupposedtocatch 2).
        If qtr > 1 And passresult = 1 And receiveryards > 11 And vraw(514) = hraw(514) And hownetsupposedtocatch = 2 Then
            ' It applies only against a defense star above 78 that the offense's po star exceeds
            ' by less than 7. Example: defense 85 and offense 90 differ by 5, so the play becomes
            ' 0; offense 93 would keep it.
            If vposssb.Visible = True And CInt(hpdSTAR.Text) > 78 And CInt(vpoSTAR.Text) - CInt(hpdSTAR.Text) < 7 Then
                passresult = 0
            ElseIf hposssb.Visible = True And CInt(vpdSTAR.Text) > 78 And CInt(hpoSTAR.Text) - CInt(vpdSTAR.Text) < 7 Then
                passresult = 0
            End If
        End If

        ' Every outcome is left in shared fields before PassMidAction runs: passresult,
        ' receivername, receiverrating, runnerStyle, receiveryards, caughtat, obreceiver and the
        ' OL result text.
        PassMidAction()

    End Sub
End Class
