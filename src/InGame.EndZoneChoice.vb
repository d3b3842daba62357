' Announces which end zone a team will defend and picks the kickoff type. Actiondefendright reads
' the Left position of defendleft to choose which team is named, hraw(0) or vraw(0). It then
' writes a play-by-play line matched to windnumber, restarts Timer3 and sets hpregameprekick or
' vpregameprekick. The vraw branch also calls Flipwind. ActionVprekickoff1 and ActionHprekickoff1
' run when a kickoff is pending. When the CPU kicks, each one chooses onside, squib or normal by
' calling the matching button Click handler directly, using the score, the clock text, a dice roll
' and summed roster values. When a user kicks, each one shows the three kick buttons and stops
' Timer3 so the choice waits for a click.
Imports System.Drawing.Drawing2D
Imports System.Threading

Partial Public Class InGame
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

    ''' <summary>
    ''' Always writes the end-zone announcement into pbp and starts Timer3. Which team it names and
    ''' which pregame flag it sets depend only on where defendleft currently sits on the form, so
    ''' that control's position has to be set before this is called.
    ''' </summary>
    Public Sub Actiondefendright()
        ' A Left above 200 gives the hraw(0) wording and ends by setting hpregameprekick. A Left
        ' of 200 or less gives the vraw(0) "flip the field" wording and ends by setting
        ' vpregameprekick after Flipwind. For example, Left = 350 takes the first branch and Left
        ' = 200 takes the second.
        If defendleft.Left > 200 Then
            ' Both arms of this quarter test choose their text the same way, case for case. A
            ' value of 4 or more, such as qtr = 4, still produces the same announcement as qtr =
            ' 1.
            If qtr < 4 Then
                ' The strings group windnumber by its tens digit. Tens 1 and 5 give crosswind
                ' wording, tens 6, 7 and 8 have the team with the wind, and tens 2, 3 and 4 have
                ' it against the wind. The ones digit 1, 2 or 3 picks gentle, normal or strong
                ' wording. There is no Case Else, so a windnumber not listed, such as 14, leaves
                ' pbp.Text holding whatever it already showed.
                Select Case windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & hraw(0) & " will defend the right end zone..."
                    ' Cases 11 and 51 read identically, and so do 12 with 52 and 13 with 53, so
                    ' both ranges announce the same crosswind.
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & hraw(0) & " will defend the right end zone..."
                    ' Tens digits 6, 7 and 8 share one set of sentences. For example, windnumber
                    ' 72 and 82 both print "will take the wind".
                    Case 61
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 62
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 63
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 71
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 72
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 73
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 81
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 82
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 83
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & hraw(0) & " will defend the right end zone..."
                    ' Tens digits 2, 3 and 4 share the against-the-wind sentences. The ones digit
                    ' 3 gives the strongest wording, "A terrible decision".
                    Case 21
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 22
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 23
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                    Case 31
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 32
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 33
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                    Case 41
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 42
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 43
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                End Select
            Else
                ' Same windnumber-to-text mapping as the qtr < 4 arm above, including leaving pbp
                ' unchanged for unlisted values.
                Select Case windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & hraw(0) & " will defend the right end zone..."
                    Case 61
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 62
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 63
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 71
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 72
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 73
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 81
                        pbp.Text = "The " & hraw(0) & " will take the light breeze. They'll defend the right end zone..."
                    Case 82
                        pbp.Text = "The " & hraw(0) & " will take the wind. They'll defend the right end zone..."
                    Case 83
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone and have this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & hraw(0) & " will defend the right end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & hraw(0) & " will defend the right end zone..."
                    Case 21
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 22
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 23
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                    Case 31
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 32
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 33
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                    Case 41
                        pbp.Text = "The " & hraw(0) & " will go against the light breeze. They'll defend the right end zone..."
                    Case 42
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone. Oh my... That's against the wind..."
                    Case 43
                        pbp.Text = "The " & hraw(0) & " will defend the right end zone! A terrible decision with the current winds..."
                End Select
            End If

            ' Only a speeed of exactly 1990 uses the smaller multiplier. With it, Timer3 waits
            ' 1990 × 2.5 = 4975. Any other value waits three times as long as speeed, so a speeed
            ' of 1000 gives 3000.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            ' Timer3 is enabled only after pbp has its text, so the announcement is already on
            ' screen for the whole wait.
            Timer3.Enabled = True
            ' Marks that the hraw side's pregame step has run. The vraw branch sets
            ' vpregameprekick instead, so exactly one of the two flags is set per call.
            hpregameprekick = True
        Else
            ' Here the vraw(0) team is named with "flip the field" wording. The same windnumber
            ' groups and ones-digit strengths apply as in the hraw branch.
            If qtr < 4 Then
                Select Case windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 61
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 62
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 63
                        ' For the strongest with-wind cases, 63, 73 and 83, and for every
                        ' against-wind case, the flipped text says "go right to left" instead of
                        ' "defend the right end zone".
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 71
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 72
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 73
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 81
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 82
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 83
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 21
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 22
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 23
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                    Case 31
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 32
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 33
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                    Case 41
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 42
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 43
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                End Select
            Else
                ' Identical mapping to the qtr < 4 arm just above. An unlisted windnumber again
                ' leaves pbp.Text untouched.
                Select Case windnumber
                    Case 0
                        pbp.Text = "With no wind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 11
                        pbp.Text = "With a gentle crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 12
                        pbp.Text = "With a crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 13
                        pbp.Text = "With a strong crosswind gusting, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 61
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 62
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 63
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 71
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 72
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 73
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 81
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the light breeze. They'll defend the right end zone..."
                    Case 82
                        pbp.Text = "The " & vraw(0) & " will flip the field and take the wind. They'll defend the right end zone..."
                    Case 83
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left with this powerful wind at their backs..."
                    Case 51
                        pbp.Text = "With a gentle crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 52
                        pbp.Text = "With a crosswind blowing, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 53
                        pbp.Text = "With a strong crosswind gusting, the " & vraw(0) & " will flip the field and defend the right end zone..."
                    Case 21
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 22
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 23
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                    Case 31
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 32
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 33
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                    Case 41
                        pbp.Text = "The " & vraw(0) & " will flip the field and go against the light breeze. They'll go right to left..."
                    Case 42
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left. Oh my... That's against the wind..."
                    Case 43
                        pbp.Text = "The " & vraw(0) & " will flip the field and go right to left! A terrible decision with the current winds..."
                End Select
            End If

            ' Same delay rule as the hraw branch: 4975 when speeed is 1990, otherwise speeed × 3.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If
            Timer3.Enabled = True
            ' Flipwind is called only on this flipped branch, after Timer3 has been enabled and
            ' before vpregameprekick is set. The hraw branch never calls it.
            Flipwind()
            vpregameprekick = True
        End If
    End Sub


    ''' <summary>
    ''' Chooses the kick when the side tested by vkickoffcontrol kicks off. The score and clock
    ''' rules look at the case where hscore leads vscore, and the roster sums read the h-prefixed
    ''' fields.
    ''' </summary>
    Public Sub ActionVprekickoff1()

        ' False means the CPU decides and one of the three kick Click handlers is called right
        ' away. True means the user decides through the buttons.
        If vkickoffcontrol = False Then 'CPU


            ' Rolled once per call and shared by every branch below. Next(1, 101) gives a value
            ' from 1 to 100, so the "<= 70" and "<= 40" tests give squib chances of 70 and 40 out
            ' of 100.
            Dim winnerko1 = Dice.Next(1, 101)

            If qtr = 4 Then
                ' Vertical teams SELECT options
                If hscore > vscore And hscore - 8 <= vscore And Timesb.Text = "0:15" Then
                    ' In the fourth quarter, with the clock reading exactly "0:15" and hscore
                    ' ahead by 1 to 8, the kick is onside. For example, hscore 21 and vscore 14
                    ' give 21 - 8 = 13 <= 14, so this branch runs. The handlers are called with
                    ' Nothing for sender and e, so they must not read either argument.
                    Call Onsideskick_Click(Nothing, Nothing)
                ElseIf hscore > vscore And hscore - 16 <= vscore And (Timesb.Text = "0:30" Or Timesb.Text = "0:45" Or Timesb.Text = "1:00" Or Timesb.Text = "1:15" Or Timesb.Text = "1:30" Or Timesb.Text = "1:45" Or Timesb.Text = "2:00" Or Timesb.Text = "2:15" Or Timesb.Text = "2:30" Or Timesb.Text = "2:45" Or Timesb.Text = "3:00" Or Timesb.Text = "3:15" Or Timesb.Text = "3:30" Or Timesb.Text = "3:45") Then
                    ' A wider margin of 1 to 16 points also leads to an onside kick, but only when
                    ' the clock shows one of the listed quarter-minute strings from "0:30" to
                    ' "3:45". For example, hscore 24 and vscore 14 give 24 - 16 = 8 <= 14. Clock
                    ' text is compared as exact strings, so a value like "0:20" matches none of
                    ' them.
                    Call Onsideskick_Click(Nothing, Nothing)
                ElseIf Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Then
                    ' Reached at "0:15" when the deficit is 9 to 16, and at "0:30" or "0:45" when
                    ' hscore does not lead. For example, hscore 30 and vscore 16 at "0:15" fails
                    ' the first test and is not listed in the second, so a squib is kicked.
                    Call Squibkick_Click(Nothing, Nothing)
                ElseIf hDB1kry + hDB2kry + hDB3kry + hDB4kry + hDB5kry + hDB6kry + hKR1kry + hKR2kry + hKR3kry + hKR4kry + hRB1kry + hRB2kry + hRB3kry + hRB4kry + hRB5kry + hWR1kry + hWR2kry + hWR3kry + hWR4kry + hWR5kry + hWR6kry + hWR7kry + hWR8kry > 200 Then
                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf hDB1krt + hDB2krt + hDB3krt + hDB4krt + hDB5krt + hDB6krt + hKR1krt + hKR2krt + hKR3krt + hKR4krt + hRB1krt + hRB2krt + hRB3krt + hRB4krt + hRB5krt + hWR1krt + hWR2krt + hWR3krt + hWR4krt + hWR5krt + hWR6krt + hWR7krt + hWR8krt > 0 Then
                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else
                    Call Normalkick_Click(Nothing, Nothing)
                End If

            ElseIf qtr = 2 Then
                ' Vertical teams SELECT options
                If Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Then
                    ' The second quarter has no onside rule. Only the last three clock strings
                    ' force a squib, whatever the score, and everything else goes to the same
                    ' roster tests used in the fourth quarter.
                    Call Squibkick_Click(Nothing, Nothing)
                ElseIf hDB1kry + hDB2kry + hDB3kry + hDB4kry + hDB5kry + hDB6kry + hKR1kry + hKR2kry + hKR3kry + hKR4kry + hRB1kry + hRB2kry + hRB3kry + hRB4kry + hRB5kry + hWR1kry + hWR2kry + hWR3kry + hWR4kry + hWR5kry + hWR6kry + hWR7kry + hWR8kry > 200 Then
                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf hDB1krt + hDB2krt + hDB3krt + hDB4krt + hDB5krt + hDB6krt + hKR1krt + hKR2krt + hKR3krt + hKR4krt + hRB1krt + hRB2krt + hRB3krt + hRB4krt + hRB5krt + hWR1krt + hWR2krt + hWR3krt + hWR4krt + hWR5krt + hWR6krt + hWR7krt + hWR8krt > 0 Then
                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else
                    Call Normalkick_Click(Nothing, Nothing)
                End If
            Else

                ' Any qtr other than 2 or 4 ignores score and clock, and the kick depends only on
                ' the kry and krt sums and the roll.
                If hDB1kry + hDB2kry + hDB3kry + hDB4kry + hDB5kry + hDB6kry + hKR1kry + hKR2kry + hKR3kry + hKR4kry + hRB1kry + hRB2kry + hRB3kry + hRB4kry + hRB5kry + hWR1kry + hWR2kry + hWR3kry + hWR4kry + hWR5kry + hWR6kry + hWR7kry + hWR8kry > 200 Then

                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf hDB1krt + hDB2krt + hDB3krt + hDB4krt + hDB5krt + hDB6krt + hKR1krt + hKR2krt + hKR3krt + hKR4krt + hRB1krt + hRB2krt + hRB3krt + hRB4krt + hRB5krt + hWR1krt + hWR2krt + hWR3krt + hWR4krt + hWR5krt + hWR6krt + hWR7krt + hWR8krt > 0 Then

                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else
                    Call Normalkick_Click(Nothing, Nothing)
                End If
            End If

        Else 'USER

            ' Both labels get their text, but only vunit is made visible. hraw(27) is still
            ' written into the hidden hunit.
            vunit.Text = vraw(27) & " SELECT:"
            hunit.Text = hraw(27) & " SELECT:"
            vunit.Visible = True
            ' Hiding hunit keeps a single prompt on screen. ActionHprekickoff1 does the reverse.
            hunit.Visible = False

            ' All three kick types are offered with no score or clock filtering, so the user can
            ' choose onside at any time.
            Normalkick.Visible = True
            Squibkick.Visible = True
            Onsideskick.Visible = True
            ' Timer3 is stopped only on this user path. The CPU path calls a Click handler
            ' immediately and leaves Timer3 as it was.
            Timer3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of ActionVprekickoff1 for the side tested by hkickoffcontrol. The score tests are
    ''' swapped, looking at vscore leading hscore, and the roster sums read the v-prefixed fields.
    ''' </summary>
    Public Sub ActionHprekickoff1()

        If hkickoffcontrol = False Then 'CPU

            ' One roll from 1 to 100 per call, compared against 70 or 40 exactly as in
            ' ActionVprekickoff1.
            Dim winnerko1 = Dice.Next(1, 101)

            If qtr = 4 Then
                ' HORIZONTAL teams SELECT options
                If vscore > hscore And vscore - 8 <= hscore And Timesb.Text = "0:15" Then
                    ' Onside at exactly "0:15" in the fourth quarter when vscore leads by 1 to 8.
                    ' For example, vscore 17 and hscore 10 give 17 - 8 = 9 <= 10.
                    Call Onsideskick_Click(Nothing, Nothing)
                ElseIf vscore > hscore And vscore - 16 <= hscore And (Timesb.Text = "0:30" Or Timesb.Text = "0:45" Or Timesb.Text = "1:00" Or Timesb.Text = "1:15" Or Timesb.Text = "1:30" Or Timesb.Text = "1:45" Or Timesb.Text = "2:00" Or Timesb.Text = "2:15" Or Timesb.Text = "2:30" Or Timesb.Text = "2:45" Or Timesb.Text = "3:00" Or Timesb.Text = "3:15" Or Timesb.Text = "3:30" Or Timesb.Text = "3:45") Then
                    ' Onside when vscore leads by 1 to 16 and the clock shows one of the listed
                    ' strings from "0:30" through "3:45".
                    Call Onsideskick_Click(Nothing, Nothing)
                ElseIf Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Then
                    ' Catches the last three clock strings that no onside rule claimed, including
                    ' "0:15" with a 9 to 16 point deficit.
                    Call Squibkick_Click(Nothing, Nothing)
                ElseIf vDB1kry + vDB2kry + vDB3kry + vDB4kry + vDB5kry + vDB6kry + vKR1kry + vKR2kry + vKR3kry + vKR4kry + vRB1kry + vRB2kry + vRB3kry + vRB4kry + vRB5kry + vWR1kry + vWR2kry + vWR3kry + vWR4kry + vWR5kry + vWR6kry + vWR7kry + vWR8kry > 200 Then
                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf vDB1krt + vDB2krt + vDB3krt + vDB4krt + vDB5krt + vDB6krt + vKR1krt + vKR2krt + vKR3krt + vKR4krt + vRB1krt + vRB2krt + vRB3krt + vRB4krt + vRB5krt + vWR1krt + vWR2krt + vWR3krt + vWR4krt + vWR5krt + vWR6krt + vWR7krt + vWR8krt > 0 Then
                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else
                    Call Normalkick_Click(Nothing, Nothing)
                End If

            ElseIf qtr = 2 Then
                ' Horizontal teams SELECT options
                If Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Then
                    ' The second-quarter rule again has no onside branch. The last 45 seconds of
                    ' clock text force a squib.
                    Call Squibkick_Click(Nothing, Nothing)
                ElseIf vDB1kry + vDB2kry + vDB3kry + vDB4kry + vDB5kry + vDB6kry + vKR1kry + vKR2kry + vKR3kry + vKR4kry + vRB1kry + vRB2kry + vRB3kry + vRB4kry + vRB5kry + vWR1kry + vWR2kry + vWR3kry + vWR4kry + vWR5kry + vWR6kry + vWR7kry + vWR8kry > 200 Then
                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf vDB1krt + vDB2krt + vDB3krt + vDB4krt + vDB5krt + vDB6krt + vKR1krt + vKR2krt + vKR3krt + vKR4krt + vRB1krt + vRB2krt + vRB3krt + vRB4krt + vRB5krt + vWR1krt + vWR2krt + vWR3krt + vWR4krt + vWR5krt + vWR6krt + vWR7krt + vWR8krt > 0 Then
                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else
                    Call Normalkick_Click(Nothing, Nothing)
                End If
            Else


                ' Quarters other than 2 and 4 use the roster sums and roll alone.
                If vDB1kry + vDB2kry + vDB3kry + vDB4kry + vDB5kry + vDB6kry + vKR1kry + vKR2kry + vKR3kry + vKR4kry + vRB1kry + vRB2kry + vRB3kry + vRB4kry + vRB5kry + vWR1kry + vWR2kry + vWR3kry + vWR4kry + vWR5kry + vWR6kry + vWR7kry + vWR8kry > 200 Then
                    If winnerko1 <= 70 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                ElseIf vDB1krt + vDB2krt + vDB3krt + vDB4krt + vDB5krt + vDB6krt + vKR1krt + vKR2krt + vKR3krt + vKR4krt + vRB1krt + vRB2krt + vRB3krt + vRB4krt + vRB5krt + vWR1krt + vWR2krt + vWR3krt + vWR4krt + vWR5krt + vWR6krt + vWR7krt + vWR8krt > 0 Then
                    If winnerko1 <= 40 Then
                        Call Squibkick_Click(Nothing, Nothing)
                    Else
                        Call Normalkick_Click(Nothing, Nothing)
                    End If
                Else

                    ' Reached when the kry total is 200 or less and the krt total is 0 or less, so
                    ' the roll is not used.
                    Call Normalkick_Click(Nothing, Nothing)

                End If
            End If
        Else
            ' Both labels are written, but only hunit is shown below. This is the reverse of the
            ' visibility set in ActionVprekickoff1.
            vunit.Text = vraw(27) & " SELECT:"
            hunit.Text = hraw(27) & " SELECT:"
            ' User selection of kick type
            hunit.Visible = True
            vunit.Visible = False

            ' Same three buttons as the other kicker's user path, offered without filtering.
            Normalkick.Visible = True
            Squibkick.Visible = True
            Onsideskick.Visible = True
            ' Timer3 stays off until something else re-enables it, so the user's choice through
            ' the buttons is what moves play on.
            Timer3.Enabled = False
        End If
    End Sub

End Class
