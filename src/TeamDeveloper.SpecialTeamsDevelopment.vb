Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Season-end development for up to four kick and punt returners and up to five kickers. It
    ''' works directly on the form controls. Each new rating is written back into its box, coloured
    ''' green for a rise, black for no change or red for a drop, and given a tooltip with the
    ''' difference. Each listed player's experience is then raised by one. The single progression
    ''' variable is reused for every returner rating.
    ''' </summary>
    Private Sub specialdeveloper()
        ' Only the returner ratings use this variable. Kicker ratings are worked out directly in
        ' their own boxes' Text. Its starting 0 never reaches a box: every branch that writes
        ' progression to a box first runs through a Select table that assigns it in each case.
        Dim progression As Integer = 0
        ' A row whose name has 0 or 1 characters is skipped entirely, including the experience
        ' increment.
        If KR1name.Text.Length > 1 Then
            ' Blank stat boxes are set to "0" and written back to the form before any CInt reads
            ' them.
            If KR1exp.Text = "" Then KR1exp.Text = "0"
            If KR1kr.Text = "" Then KR1kr.Text = "0"
            ' Zero kick returns skip the table, which also keeps the division below away from
            ' zero.
            If CInt(KR1kr.Text) <> 0 Then
                ' The yards box is filled only when there is at least one return. With no returns,
                ' a blank yards box stays blank on the form.
                If KR1kryds.Text = "" Then KR1kryds.Text = "0"
                ' Yards per return, to one decimal. The / operator divides as Double, so 70 yards
                ' on 3 returns is 23.33, which rounds to 23.3. Math.Round with one digit sends an
                ' exact half to the even digit. The thresholds end in .5 or .6, so a rounded
                ' average always falls clearly on one side: 25.5 keeps a 70, while 25.6 moves it
                ' up.
                Dim kravg As Decimal = Math.Round(CInt(KR1kryds.Text) / CInt(KR1kr.Text), 1)
                ' Two or more returns use the table below. A single return uses the stricter table
                ' in the Else part, where a 70 needs more than 28.5 to rise and a 90 can only hold
                ' or drop.
                If CInt(KR1kr.Text) > 1 Then
                    ' The Select works on the rating from before this season. Every case assigns
                    ' progression, so nothing carries over from the previous player or from the
                    ' other return type.
                    Select Case CInt(KR1KRrating.Text)
                        ' With two or more returns a 70 can only rise or stay, because no branch
                        ' here sends it lower. Example: 52 yards on 2 returns is 26.0, which is
                        ' over 25.5, so it becomes 80. With 51 yards the average is exactly 25.5
                        ' and it stays 70.
                        Case 70
                            If kravg > 25.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        ' An 80 moves one step either way. Example: 196 yards on 10 returns is
                        ' 19.6, which holds 80 because the drop needs less than 19.6. 195 yards is
                        ' 19.5 and drops it to 70. 57 yards on 2 returns is 28.5, which is still
                        ' only a hold, because a rise needs more than 28.5.
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        ' An 85 uses the same two cut-offs as an 80, but each move is one step on
                        ' its own ladder: up to 90 above 28.5, and down to 80 below 19.6.
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' A 90 needs the same 28.5 to reach 100 but falls sooner, because its hold
                        ' band starts at 22.6 rather than 19.6. Example: 45 yards on 2 returns is
                        ' 22.5 and drops a 90 to 85.
                        Case 90
                            If kravg > 28.5 Then
                                progression = 100
                            Else
                                If kravg < 22.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        ' Any rating not listed lands here, whether 100 or a value between the
                        ' steps such as 75. An average over 22.5 gives 100; anything else gives
                        ' 90.
                        Case Else
                            If kravg > 22.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' This branch is reached with exactly one return, because zero returns never
                    ' get this far. Example: a single 29-yard return lifts a 70 to 80. A single
                    ' 28-yard return leaves it at 70, although the same 28.0 average over two
                    ' returns would have lifted it.
                    Select Case CInt(KR1KRrating.Text)
                        Case 70
                            If kravg > 28.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        ' In this single-return table the 80 and 85 cases use the same 28.5 and
                        ' 19.6 cut-offs as the two-or-more table. For those two ratings the number
                        ' of returns makes no difference.
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' With a single kick return a 90 cannot rise. It keeps 90 above 19.5 and
                        ' drops to 85 otherwise.
                        Case 90
                            If kravg > 19.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        ' With a single kick return an unlisted rating such as 100 keeps 100 above
                        ' 19.5 and falls to 90 otherwise.
                        Case Else
                            If kravg > 19.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                ' Results above 100 are held at 100, and anything below 74 becomes 70, so the
                ' stored rating stays between 70 and 100.
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' A returner with more than 7 seasons cannot rise, but a drop still applies. The
                ' season count is the one from before this season's increment at the end of the
                ' block. And evaluates both sides, so both CInt calls always run.
                If CInt(KR1exp.Text) > 7 And progression > CInt(KR1KRrating.Text) Then
                    ' The assignment converts the old rating text back to an Integer. Example: 8
                    ' seasons, an old rating of 85 and a table result of 90 end at 85, which then
                    ' shows black with "---".
                    progression = KR1KRrating.Text
                End If
                ' The colour and tooltip are decided while KR1KRrating.Text still holds the old
                ' rating. The new value is written only at the end of this branch, so moving that
                ' assignment earlier would make every change compare equal and show black.
                KR1KRrating.ForeColor = Color.White
                If progression > CInt(KR1KRrating.Text) Then
                    KR1KRrating.BackColor = Color.DarkGreen
                    ' The tooltip shows the signed difference from the old rating. Example: 70 to
                    ' 80 shows +10.
                    ToolTip1.SetToolTip(KR1KRrating, "+" & (progression - CInt(KR1KRrating.Text)))
                ElseIf progression = CInt(KR1KRrating.Text) Then
                    KR1KRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR1KRrating, "---")
                Else
                    KR1KRrating.BackColor = Color.Crimson
                    ' The negative difference is passed as a number and converted to text, so it
                    ' already carries its minus sign, for example -10.
                    ToolTip1.SetToolTip(KR1KRrating, (progression - CInt(KR1KRrating.Text)))
                End If
                ' progression is an Integer, and assigning it to Text converts it to its decimal
                ' string.
                KR1KRrating.Text = progression
            Else
                ' With no kick returns the rating is left as it was and marked black with "---".
                KR1KRrating.ForeColor = Color.White
                KR1KRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR1KRrating, "---")
            End If
            ' Punt returns go through the same steps with punt-return thresholds and reuse
            ' progression. Every case below assigns progression again.
            If KR1pr.Text = "" Then KR1pr.Text = "0"
            ' The test converts with CInt, so any text that reads as zero, such as "00", takes the
            ' no-returns branch below instead of dividing.
            If CInt(KR1pr.Text) <> 0 Then
                If KR1pryds.Text = "" Then KR1pryds.Text = "0"
                ' Example: 95 yards on 9 punt returns is 10.56, which rounds to 10.6. With two or
                ' more returns that moves a 70 up to 80.
                Dim pravg As Decimal = Math.Round(CInt(KR1pryds.Text) / CInt(KR1pr.Text), 1)
                ' Two or more punt returns use the table below. A single punt return uses the Else
                ' table, where a 70 needs more than 13.5 rather than 10.5 to rise.
                If CInt(KR1pr.Text) > 1 Then
                    ' Punt cut-offs replace the kick-return ones. More than 10.5 lifts a 70, and
                    ' more than 13.5 lifts an 80, 85 or 90. Below 4.6 an 80 or 85 drops, and below
                    ' 7.6 a 90 drops.
                    Select Case CInt(KR1PRrating.Text)
                        Case 70
                            If pravg > 10.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        ' Example: 28 yards on 2 punt returns is 14.0, which is over 13.5, so an
                        ' 80 becomes 85. 9 yards on 2 is 4.5, which is below 4.6, so it falls to
                        ' 70.
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: 15 yards on 2 punt returns is 7.5, which is below 7.6 and drops
                        ' a 90 to 85. 16 yards gives 8.0 and holds it.
                        Case 90
                            If pravg > 13.5 Then
                                progression = 100
                            Else
                                If pravg < 7.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        ' Any rating not listed, such as 100, keeps 100 when the average is over
                        ' 7.5 and drops to 90 otherwise.
                        Case Else
                            If pravg > 7.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' For a single punt return the 80 and 85 cases match the two-or-more table.
                    ' Only 70, 90 and unlisted ratings behave differently here.
                    Select Case CInt(KR1PRrating.Text)
                        Case 70
                            If pravg > 13.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' With a single punt return a 90 cannot rise. It keeps 90 above 4.5 and
                        ' drops to 85 otherwise.
                        Case 90
                            If pravg > 4.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        ' Any unlisted punt rating, 100 included, becomes 100 above 4.5 and 90
                        ' otherwise. Example: a 75 with one 5-yard return is set to 100 here, and
                        ' only the veteran test below can hold it at 75.
                        Case Else
                            If pravg > 4.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' The veteran rule for punt returns is the same as for kick returns: more than 7
                ' seasons means no rise.
                If CInt(KR1exp.Text) > 7 And progression > CInt(KR1PRrating.Text) Then
                    ' This converts the old punt rating text back to an Integer. The colour step
                    ' below then finds no change and shows black.
                    progression = KR1PRrating.Text
                End If
                KR1PRrating.ForeColor = Color.White
                If progression > CInt(KR1PRrating.Text) Then
                    KR1PRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR1PRrating, "+" & (progression - CInt(KR1PRrating.Text)))
                ElseIf progression = CInt(KR1PRrating.Text) Then
                    KR1PRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR1PRrating, "---")
                Else
                    KR1PRrating.BackColor = Color.Crimson
                    ' Example: an 85 that drops to 80 gets a crimson box and the tooltip -5.
                    ToolTip1.SetToolTip(KR1PRrating, (progression - CInt(KR1PRrating.Text)))
                End If
                KR1PRrating.Text = progression
            Else
                ' With no punt returns the rating is left as it was and marked black with "---".
                KR1PRrating.ForeColor = Color.White
                KR1PRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR1PRrating, "---")
            End If
            ' Experience is raised only after both return ratings have been worked out. This way
            ' the veteran tests above see the count from before this season.
            If KR1exp.Text = "" Then KR1exp.Text = "0"
            ' Example: "7" becomes "8". From next season this returner counts as over 7 and can no
            ' longer rise.
            KR1exp.Text = CInt(KR1exp.Text) + 1
        End If
        ' The second returner follows the same rules as the first, on the KR2 controls.
        If KR2name.Text.Length > 1 Then
            ' Filling a blank experience box first means the veteran tests below see 0 for a new
            ' returner.
            If KR2exp.Text = "" Then KR2exp.Text = "0"
            If KR2kr.Text = "" Then KR2kr.Text = "0"
            If CInt(KR2kr.Text) <> 0 Then
                If KR2kryds.Text = "" Then KR2kryds.Text = "0"
                ' Example: 131 yards on 5 kick returns is 26.2, which is over 25.5, so a 70 with
                ' this average rises to 80.
                Dim kravg As Decimal = Math.Round(CInt(KR2kryds.Text) / CInt(KR2kr.Text), 1)
                If CInt(KR2kr.Text) > 1 Then
                    ' Example: 150 yards on 5 returns is 30.0, which is over 28.5. An 80 becomes
                    ' 85, an 85 becomes 90 and a 90 becomes 100.
                    Select Case CInt(KR2KRrating.Text)
                        Case 70
                            If kravg > 25.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: 112 yards on 5 returns is 22.4, which is below 22.6, so a 90
                        ' drops to 85. The same average would hold an 80 or an 85.
                        Case 90
                            If kravg > 28.5 Then
                                progression = 100
                            Else
                                If kravg < 22.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        ' Example: a 100 averaging 23.0 stays 100. At 22.5 it falls to 90.
                        Case Else
                            If kravg > 22.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' Example: one 27-yard return leaves a 70 at 70 here. The same 27.0 average
                    ' over two returns would have lifted it to 80.
                    Select Case CInt(KR2KRrating.Text)
                        Case 70
                            If kravg > 28.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: one 20-yard return is 20.0, which is over 19.5, so a 90 holds.
                        Case 90
                            If kravg > 19.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        ' Example: a 100 with one 15-yard return drops to 90.
                        Case Else
                            If kravg > 19.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' Example: with 9 seasons, an 80 whose table result is 85 stays 80. One whose
                ' result is 70 still drops to 70, because the test blocks only a rise.
                If CInt(KR2exp.Text) > 7 And progression > CInt(KR2KRrating.Text) Then
                    progression = KR2KRrating.Text
                End If
                KR2KRrating.ForeColor = Color.White
                ' Example: 85 to 90 gives a dark green box and the tooltip +5.
                If progression > CInt(KR2KRrating.Text) Then
                    KR2KRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR2KRrating, "+" & (progression - CInt(KR2KRrating.Text)))
                ElseIf progression = CInt(KR2KRrating.Text) Then
                    KR2KRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR2KRrating, "---")
                Else
                    KR2KRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR2KRrating, (progression - CInt(KR2KRrating.Text)))
                End If
                KR2KRrating.Text = progression
            Else
                KR2KRrating.ForeColor = Color.White
                KR2KRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR2KRrating, "---")
            End If
            If KR2pr.Text = "" Then KR2pr.Text = "0"
            If CInt(KR2pr.Text) <> 0 Then
                If KR2pryds.Text = "" Then KR2pryds.Text = "0"
                ' Example: 63 yards on 6 punt returns is exactly 10.5, which is not over 10.5. A
                ' 70 therefore stays 70, even with several returns.
                Dim pravg As Decimal = Math.Round(CInt(KR2pryds.Text) / CInt(KR2pr.Text), 1)
                If CInt(KR2pr.Text) > 1 Then
                    Select Case CInt(KR2PRrating.Text)
                        Case 70
                            If pravg > 10.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        ' Example: 23 yards on 5 punt returns is 4.6. That holds an 80, because
                        ' the drop needs an average below 4.6.
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: 76 yards on 10 punt returns is 7.6, which holds a 90. 75 yards
                        ' gives 7.5 and drops it to 85.
                        Case 90
                            If pravg > 13.5 Then
                                progression = 100
                            Else
                                If pravg < 7.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        ' Example: a 100 averaging 7.5 over several punt returns falls to 90,
                        ' because the hold needs more than 7.5.
                        Case Else
                            If pravg > 7.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' Example: one 12-yard punt return leaves a 70 at 70 here. The same 12.0
                    ' average over two or more returns would lift it to 80.
                    Select Case CInt(KR2PRrating.Text)
                        Case 70
                            If pravg > 13.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: a single 5-yard punt return is 5.0, which is over 4.5, so a 90
                        ' holds.
                        Case 90
                            If pravg > 4.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        Case Else
                            If pravg > 4.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' Experience is tested before the increment at the end of this block. A returner
                ' whose box reads 8 therefore cannot rise this season.
                If CInt(KR2exp.Text) > 7 And progression > CInt(KR2PRrating.Text) Then
                    progression = KR2PRrating.Text
                End If
                KR2PRrating.ForeColor = Color.White
                If progression > CInt(KR2PRrating.Text) Then
                    KR2PRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR2PRrating, "+" & (progression - CInt(KR2PRrating.Text)))
                ElseIf progression = CInt(KR2PRrating.Text) Then
                    KR2PRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR2PRrating, "---")
                Else
                    KR2PRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR2PRrating, (progression - CInt(KR2PRrating.Text)))
                End If
                KR2PRrating.Text = progression
            Else
                KR2PRrating.ForeColor = Color.White
                KR2PRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR2PRrating, "---")
            End If
            If KR2exp.Text = "" Then KR2exp.Text = "0"
            ' Example: a blank experience box was set to "0" at the top of this block and now
            ' becomes "1".
            KR2exp.Text = CInt(KR2exp.Text) + 1
        End If
        ' The third returner follows the same rules as the first, on the KR3 controls.
        If KR3name.Text.Length > 1 Then
            ' Any blank box filled with "0" here stays filled on the form after this method,
            ' whether or not a rating changes.
            If KR3exp.Text = "" Then KR3exp.Text = "0"
            If KR3kr.Text = "" Then KR3kr.Text = "0"
            If CInt(KR3kr.Text) <> 0 Then
                If KR3kryds.Text = "" Then KR3kryds.Text = "0"
                ' Example: 100 yards on 3 returns is about 33.33, which rounds to 33.3 and is over
                ' 28.5. With two or more returns every rating then moves up: 70 to 80, 80 to 85,
                ' 85 to 90, and 90 or any unlisted rating to 100.
                Dim kravg As Decimal = Math.Round(CInt(KR3kryds.Text) / CInt(KR3kr.Text), 1)
                If CInt(KR3kr.Text) > 1 Then
                    Select Case CInt(KR3KRrating.Text)
                        Case 70
                            If kravg > 25.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        ' Example: 88 yards on 4 returns is 22.0, which lies inside the 19.6 to
                        ' 28.5 band, so an 80 holds.
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Among the listed ratings in this table, only the 90 has a hold band that
                        ' starts higher, at 22.6 instead of 19.6.
                        Case 90
                            If kravg > 28.5 Then
                                progression = 100
                            Else
                                If kravg < 22.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        Case Else
                            If kravg > 22.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' Example: one 40-yard return is 40.0. It lifts a 70 to 80, an 80 to 85 and an
                    ' 85 to 90, but leaves a 90 at 90.
                    Select Case CInt(KR3KRrating.Text)
                        Case 70
                            If kravg > 28.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If kravg > 19.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        Case Else
                            If kravg > 19.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' Example: with 8 seasons, a 70 whose table result is 80 stays 70 and shows black
                ' with "---".
                If CInt(KR3exp.Text) > 7 And progression > CInt(KR3KRrating.Text) Then
                    progression = KR3KRrating.Text
                End If
                KR3KRrating.ForeColor = Color.White
                If progression > CInt(KR3KRrating.Text) Then
                    KR3KRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR3KRrating, "+" & (progression - CInt(KR3KRrating.Text)))
                ElseIf progression = CInt(KR3KRrating.Text) Then
                    KR3KRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR3KRrating, "---")
                Else
                    KR3KRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR3KRrating, (progression - CInt(KR3KRrating.Text)))
                End If
                KR3KRrating.Text = progression
            Else
                KR3KRrating.ForeColor = Color.White
                KR3KRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR3KRrating, "---")
            End If
            If KR3pr.Text = "" Then KR3pr.Text = "0"
            If CInt(KR3pr.Text) <> 0 Then
                If KR3pryds.Text = "" Then KR3pryds.Text = "0"
                ' Example: 110 yards on 10 punt returns is 11.0. That is enough to lift a 70 to 80
                ' but not enough to move an 80, 85 or 90 up.
                Dim pravg As Decimal = Math.Round(CInt(KR3pryds.Text) / CInt(KR3pr.Text), 1)
                If CInt(KR3pr.Text) > 1 Then
                    Select Case CInt(KR3PRrating.Text)
                        Case 70
                            If pravg > 10.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        ' Example: 140 yards on 10 punt returns is 14.0, which is over 13.5, so a
                        ' 90 becomes 100.
                        Case 90
                            If pravg > 13.5 Then
                                progression = 100
                            Else
                                If pravg < 7.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        Case Else
                            If pravg > 7.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    Select Case CInt(KR3PRrating.Text)
                        Case 70
                            If pravg > 13.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If pravg > 4.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        Case Else
                            If pravg > 4.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' Punt returns read the same experience box as kick returns, so one season count
                ' governs both of this returner's ratings.
                If CInt(KR3exp.Text) > 7 And progression > CInt(KR3PRrating.Text) Then
                    progression = KR3PRrating.Text
                End If
                KR3PRrating.ForeColor = Color.White
                If progression > CInt(KR3PRrating.Text) Then
                    KR3PRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR3PRrating, "+" & (progression - CInt(KR3PRrating.Text)))
                ElseIf progression = CInt(KR3PRrating.Text) Then
                    KR3PRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR3PRrating, "---")
                Else
                    KR3PRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR3PRrating, (progression - CInt(KR3PRrating.Text)))
                End If
                KR3PRrating.Text = progression
            Else
                KR3PRrating.ForeColor = Color.White
                KR3PRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR3PRrating, "---")
            End If
            If KR3exp.Text = "" Then KR3exp.Text = "0"
            KR3exp.Text = CInt(KR3exp.Text) + 1
        End If
        ' The fourth returner follows the same rules as the first, on the KR4 controls.
        If KR4name.Text.Length > 1 Then
            If KR4exp.Text = "" Then KR4exp.Text = "0"
            If KR4kr.Text = "" Then KR4kr.Text = "0"
            If CInt(KR4kr.Text) <> 0 Then
                If KR4kryds.Text = "" Then KR4kryds.Text = "0"
                ' Example: 45 yards on 2 returns is exactly 22.5, so the rounding changes nothing.
                ' A 100 or other unlisted rating then falls to 90, because the hold needs more
                ' than 22.5.
                Dim kravg As Decimal = Math.Round(CInt(KR4kryds.Text) / CInt(KR4kr.Text), 1)
                If CInt(KR4kr.Text) > 1 Then
                    Select Case CInt(KR4KRrating.Text)
                        Case 70
                            If kravg > 25.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If kravg > 28.5 Then
                                progression = 100
                            Else
                                If kravg < 22.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        Case Else
                            If kravg > 22.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' Example: one 19-yard return is 19.0, which is below 19.6. An 80 drops to 70
                    ' and an 85 to 80, and because 19.0 is not over 19.5, a 90 drops to 85.
                    Select Case CInt(KR4KRrating.Text)
                        Case 70
                            If kravg > 28.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If kravg > 28.5 Then
                                progression = 85
                            Else
                                If kravg < 19.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If kravg > 28.5 Then
                                progression = 90
                            Else
                                If kravg < 19.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If kravg > 19.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        Case Else
                            If kravg > 19.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                ' Example: with 12 seasons, an 85 with a table result of 90 stays 85. The returner
                ' limit is more than 7 seasons, lower than the limit of more than 11 used for
                ' kickers further down.
                If CInt(KR4exp.Text) > 7 And progression > CInt(KR4KRrating.Text) Then
                    progression = KR4KRrating.Text
                End If
                KR4KRrating.ForeColor = Color.White
                If progression > CInt(KR4KRrating.Text) Then
                    KR4KRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR4KRrating, "+" & (progression - CInt(KR4KRrating.Text)))
                ElseIf progression = CInt(KR4KRrating.Text) Then
                    KR4KRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR4KRrating, "---")
                Else
                    KR4KRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR4KRrating, (progression - CInt(KR4KRrating.Text)))
                End If
                KR4KRrating.Text = progression
            Else
                KR4KRrating.ForeColor = Color.White
                KR4KRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR4KRrating, "---")
            End If
            If KR4pr.Text = "" Then KR4pr.Text = "0"
            If CInt(KR4pr.Text) <> 0 Then
                If KR4pryds.Text = "" Then KR4pryds.Text = "0"
                ' Example: 0 yards on 3 punt returns is 0.0, which is below 4.6. An 80 drops to
                ' 70, and since 0.0 is also below 7.6, a 90 drops to 85.
                Dim pravg As Decimal = Math.Round(CInt(KR4pryds.Text) / CInt(KR4pr.Text), 1)
                If CInt(KR4pr.Text) > 1 Then
                    Select Case CInt(KR4PRrating.Text)
                        Case 70
                            If pravg > 10.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If pravg > 13.5 Then
                                progression = 100
                            Else
                                If pravg < 7.6 Then
                                    progression = 85
                                Else
                                    progression = 90
                                End If
                            End If
                        Case Else
                            If pravg > 7.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                Else
                    ' Example: 4 yards on a single punt return is 4.0, which is not over 4.5. A 90
                    ' drops to 85 and a 100 to 90.
                    Select Case CInt(KR4PRrating.Text)
                        Case 70
                            If pravg > 13.5 Then
                                progression = 80
                            Else
                                progression = 70
                            End If
                        Case 80
                            If pravg > 13.5 Then
                                progression = 85
                            Else
                                If pravg < 4.6 Then
                                    progression = 70
                                Else
                                    progression = 80
                                End If
                            End If
                        Case 85
                            If pravg > 13.5 Then
                                progression = 90
                            Else
                                If pravg < 4.6 Then
                                    progression = 80
                                Else
                                    progression = 85
                                End If
                            End If
                        Case 90
                            If pravg > 4.5 Then
                                progression = 90
                            Else
                                progression = 85
                            End If
                        Case Else
                            If pravg > 4.5 Then
                                progression = 100
                            Else
                                progression = 90
                            End If
                    End Select
                End If
                If progression > 100 Then
                    progression = 100
                ElseIf progression < 74 Then
                    progression = 70
                End If
                If CInt(KR4exp.Text) > 7 And progression > CInt(KR4PRrating.Text) Then
                    progression = KR4PRrating.Text
                End If
                KR4PRrating.ForeColor = Color.White
                If progression > CInt(KR4PRrating.Text) Then
                    KR4PRrating.BackColor = Color.DarkGreen
                    ToolTip1.SetToolTip(KR4PRrating, "+" & (progression - CInt(KR4PRrating.Text)))
                ElseIf progression = CInt(KR4PRrating.Text) Then
                    KR4PRrating.BackColor = Color.Black
                    ToolTip1.SetToolTip(KR4PRrating, "---")
                Else
                    KR4PRrating.BackColor = Color.Crimson
                    ToolTip1.SetToolTip(KR4PRrating, (progression - CInt(KR4PRrating.Text)))
                End If
                KR4PRrating.Text = progression
            Else
                KR4PRrating.ForeColor = Color.White
                KR4PRrating.BackColor = Color.Black
                ToolTip1.SetToolTip(KR4PRrating, "---")
            End If
            If KR4exp.Text = "" Then KR4exp.Text = "0"
            KR4exp.Text = CInt(KR4exp.Text) + 1
        End If
        ' Kicker rows cover the kickoff value, punting, short, mid and long field goals, the
        ' longest kick, and then experience. This kicker's reference values are hraw(224) to
        ' hraw(229). Each later kicker uses the same six slots shifted by 9.
        If K1name.Text.Length > 1 Then
            ' Experience must be numeric before the kickoff step below compares it, so the
            ' blank-to-zero fill comes first here, unlike in the returner rows.
            If K1exp.Text = "" Then K1exp.Text = "0"
            ' An entered kickoff value is moved toward this kicker's reference. A blank one is
            ' replaced by the reference.
            If K1tb.Text <> "" Then
                ' K1exp was filled in just above, so this CInt sees a number even for a
                ' first-season kicker. A kicker with 12 or more seasons whose value exceeds
                ' hraw(229) is set straight down to hraw(229). Every other kicker moves halfway
                ' toward it. Example: hraw(229) = 80 and a value of 85 give 82.5, which CInt
                ' rounds to 82.
                If (CInt(K1exp.Text) > 11) And (hraw(229) < CInt(K1tb.Text)) Then
                    ' Example: 13 seasons, hraw(229) = 80 and a value of 90 give 80. With a value
                    ' of 75 the same kicker takes the Else branch and moves halfway up to 78,
                    ' because 77.5 rounds to even.
                    K1tb.Text = CInt(hraw(229))
                Else
                    K1tb.Text = CInt((CInt(hraw(229)) + CInt(K1tb.Text)) / 2)
                End If
            Else
                ' With no kickoff value entered, the kicker takes hraw(229) as it is.
                K1tb.Text = hraw(229)
            End If
            ' A blank punt count becomes "0", and the test below compares the text. A count
            ' entered as "00" would pass that test and then divide by zero.
            If K1p.Text = "" Then K1p.Text = "0"
            If K1p.Text <> "0" Then
                If K1pyds.Text = "" Then K1pyds.Text = "0"
                Dim aip As Decimal
                ' Average yards per punt, not rounded, unlike the return averages. Example: 1850
                ' yards on 42 punts is about 44.05. Because there is no rounding, 45.95 already
                ' counts as above 45.9.
                aip = CDec(CInt(K1pyds.Text) / CInt(K1p.Text))
                ' There is no Case Else here. A punt rating other than 70, 80, 85, 90 or 100 is
                ' left unchanged and goes straight to the comparison below.
                Select Case CInt(K1Prating.Text)
                    ' A 70 can rise two steps at once. Example: 1700 yards on 40 punts is 42.5,
                    ' which lies between 41 and 45.9 and gives 80. 1880 yards on 40 is 47.0 and
                    ' gives 85. 1600 yards on 40 is 40.0 and keeps 70.
                    Case 70
                        If aip < 41 Then
                            K1Prating.Text = "70"
                        Else
                            If aip > 45.9 Then
                                K1Prating.Text = "85"
                            Else
                                K1Prating.Text = "80"
                            End If
                        End If
                    ' An 80 falls to 70 only below 31 yards. Example: 38.0 yards holds 80, 48.0
                    ' gives 85 and 52.0 gives 90.
                    Case 80
                        If aip < 31 Then
                            K1Prating.Text = "70"
                        Else
                            If aip > 50.9 Then
                                K1Prating.Text = "90"
                            Else
                                If aip > 45.9 Then
                                    K1Prating.Text = "85"
                                Else
                                    K1Prating.Text = "80"
                                End If
                            End If
                        End If
                    ' The 85 case is the only one that can produce 95. A 95 is not among the
                    ' listed cases, so in a later run this table leaves it as it is, before the
                    ' veteran and colour steps.
                    Case 85
                        If aip < 31 Then
                            K1Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K1Prating.Text = "95"
                            Else
                                If aip > 45.9 Then
                                    K1Prating.Text = "90"
                                Else
                                    K1Prating.Text = "85"
                                End If
                            End If
                        End If
                    ' For a 90 the hold band runs from above 40.9 to 50.9, wider than the 45.9
                    ' used for 80 and 85. An average from 31 to 40.9 costs one step, to 85.
                    ' Example: 1640 yards on 40 punts is 41.0 and holds 90.
                    Case 90
                        If aip < 31 Then
                            K1Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K1Prating.Text = "100"
                            Else
                                If aip > 40.9 Then
                                    K1Prating.Text = "90"
                                Else
                                    K1Prating.Text = "85"
                                End If
                            End If
                        End If
                    ' A 100 holds above 40.9, drops to 90 from 31 to 40.9, and drops to 85 below
                    ' 31. Example: 1200 yards on 40 punts is 30.0 and gives 85.
                    Case 100
                        If aip < 31 Then
                            K1Prating.Text = "85"
                        Else
                            If aip > 40.9 Then
                                K1Prating.Text = "100"
                            Else
                                K1Prating.Text = "90"
                            End If
                        End If
                End Select
                ' A kicker with 12 or more seasons cannot finish above hraw(224), though he can
                ' still drop. The season count is the one from before the increment at the end of
                ' this kicker's block.
                If CInt(K1exp.Text) > 11 And CInt(K1Prating.Text) > CInt(hraw(224)) Then
                    ' Example: 13 seasons, hraw(224) = 85 and a table result of 90 end at 85,
                    ' which then shows black with "---".
                    K1Prating.Text = hraw(224)
                End If
                ' K1Prating.Text has already been overwritten, so the colour and tooltip compare
                ' the new value with hraw(224) rather than with the rating the table started from.
                If CInt(K1Prating.Text) > CInt(hraw(224)) Then
                    ' Example: hraw(224) = 80 and a new rating of 90 show +10.
                    ToolTip1.SetToolTip(K1Prating, "+" & (CInt(K1Prating.Text) - CInt(hraw(224))))
                    K1Prating.ForeColor = Color.White
                    K1Prating.BackColor = Color.DarkGreen
                ElseIf CInt(K1Prating.Text) = CInt(hraw(224)) Then
                    ToolTip1.SetToolTip(K1Prating, "---")
                    K1Prating.ForeColor = Color.White
                    K1Prating.BackColor = Color.Black
                Else
                    ' Example: hraw(224) = 85 and a new 80 pass -5 as a number, which keeps its
                    ' minus sign in the tooltip.
                    ToolTip1.SetToolTip(K1Prating, CInt(K1Prating.Text) - CInt(hraw(224)))
                    K1Prating.ForeColor = Color.White
                    K1Prating.BackColor = Color.Crimson
                End If
            Else
                ' With no punts the punt rating is left as it was and marked black with "---".
                ToolTip1.SetToolTip(K1Prating, "---")
                K1Prating.ForeColor = Color.White
                K1Prating.BackColor = Color.Black
            End If
            ' All six field-goal boxes are set to "0" when blank, before any of them is read with
            ' CInt below.
            If K1shatt.Text = "" Then K1shatt.Text = "0"
            If K1midatt.Text = "" Then K1midatt.Text = "0"
            If K1lgatt.Text = "" Then K1lgatt.Text = "0"
            If K1shmade.Text = "" Then K1shmade.Text = "0"
            If K1midmade.Text = "" Then K1midmade.Text = "0"
            If K1lgmade.Text = "" Then K1lgmade.Text = "0"
            ' Fewer than 2 short attempts leaves the rating unchanged. This also keeps the
            ' division below away from zero and from one-kick samples.
            If CInt(K1shatt.Text) < 2 Then
                ToolTip1.SetToolTip(K1shortrating, "---")
                K1shortrating.ForeColor = Color.White
                K1shortrating.BackColor = Color.Black
            Else
                ' Percentage made, rounded to a whole number by CInt, which rounds halves to even:
                ' 7 of 8 is 87.5 and becomes 88, while 5 of 8 is 62.5 and becomes 62. The attempt
                ' check above keeps the divisor at 2 or more.
                Dim shg As Integer = CInt(CInt(K1shmade.Text) / CInt(K1shatt.Text) * 100)
                ' Equal counts as success here. A kicker who converts exactly at his rating takes
                ' this branch, and averaging two equal numbers leaves his value unchanged.
                If shg > CInt(K1shortrating.Text) Or shg = CInt(K1shortrating.Text) Then
                    ' Example: a rating of 80 with 9 of 10 made, which is 90 percent, becomes (80
                    ' + 90) / 2 = 85.
                    K1shortrating.Text = CInt((CInt(K1shortrating.Text) + shg) / 2)
                    ' The 98 ceiling is applied only on this rising branch.
                    If CInt(K1shortrating.Text) > 98 Then K1shortrating.Text = 98
                    ' The new value is compared with hraw(225). This branch shows green when the
                    ' value is above the reference and black otherwise; it never shows red.
                    If CInt(K1shortrating.Text) > hraw(225) Then
                        ' Example: hraw(225) = 82 and a new 85 show +3.
                        ToolTip1.SetToolTip(K1shortrating, "+" & (CInt(K1shortrating.Text) - CInt(hraw(225))))
                        K1shortrating.ForeColor = Color.White
                        K1shortrating.BackColor = Color.DarkGreen
                    Else
                        ToolTip1.SetToolTip(K1shortrating, "---")
                        K1shortrating.ForeColor = Color.White
                        K1shortrating.BackColor = Color.Black
                    End If
                Else
                    ' When the rate is below the current rating, the drop is softened before it is
                    ' applied. First the gap between the rate and 97 is halved, and then the
                    ' result is averaged with the old rating. Example: a rating of 95 with 8 of 10
                    ' made gives shg 80. Then 97 - 8.5 = 88.5, which the Integer stores as 88
                    ' because halves round to even. Finally (95 + 88) / 2 = 91.5 rounds to 92.
                    shg = 97 - (((97 - shg) / 2))
                    K1shortrating.Text = CInt((CInt(K1shortrating.Text) + shg) / 2)
                    ' The tooltip is the new value minus hraw(225), passed as a number so a
                    ' negative result keeps its minus sign. Example: a new 92 against hraw(225) =
                    ' 95 shows -3.
                    ToolTip1.SetToolTip(K1shortrating, CInt(K1shortrating.Text) - hraw(225))
                    K1shortrating.ForeColor = Color.White
                    K1shortrating.BackColor = Color.Crimson
                End If
            End If
            ' The mid-range rating has the same attempt floor as the short range: fewer than 2
            ' attempts means no change.
            If CInt(K1midatt.Text) < 2 Then
                ToolTip1.SetToolTip(K1midrating, "---")
                K1midrating.ForeColor = Color.White
                K1midrating.BackColor = Color.Black
            Else
                ' The mid-range bands are 86 to 92, 93 and above, and 85 or below.
                Dim img As Integer = CInt(CInt(K1midmade.Text) / CInt(K1midatt.Text) * 100)
                ' Between 86 and 92 percent the rating is pulled halfway toward 97. Example: a
                ' rating of 80 becomes (80 + 97) / 2 = 88.5, which CInt rounds to 88.
                If img > 85 And img < 93 Then
                    K1midrating.ForeColor = Color.White
                    K1midrating.Text = CInt((CInt(K1midrating.Text) + 97) / 2)
                    ' A kicker under 12 seasons turns green when the new value beats hraw(226);
                    ' otherwise he stays black. At 12 or more seasons the value is reset to
                    ' hraw(226), so a veteran neither gains nor loses in this band.
                    If CInt(K1midrating.Text) > CInt(hraw(226)) And CInt(K1exp.Text) < 12 Then
                        ' In this band the tooltip is "---" on all three paths, so only the box
                        ' colour shows whether the value went up.
                        K1midrating.BackColor = Color.DarkGreen
                        ToolTip1.SetToolTip(K1midrating, "---")
                    ElseIf CInt(K1exp.Text) > 11 Then
                        ' Example: 12 seasons, hraw(226) = 85 and a rating of 80 give 88.5, which
                        ' rounds to 88, and the box is then set back to 85.
                        ToolTip1.SetToolTip(K1midrating, "---")
                        K1midrating.BackColor = Color.Black
                        K1midrating.Text = hraw(226)
                    Else
                        K1midrating.BackColor = Color.Black
                        ToolTip1.SetToolTip(K1midrating, "---")
                    End If
                ElseIf img > 92 Then
                    ' From 93 to 98 percent the rating is averaged toward 98, and at 99 or above
                    ' toward 99. Example: a rating of 90 at 95 percent becomes 94.
                    If img < 99 Then
                        ' Example: a rating of 80 at 95 percent becomes (80 + 98) / 2 = 89. At 100
                        ' percent it becomes (80 + 99) / 2 = 89.5, which CInt rounds to 90.
                        K1midrating.Text = CInt((CInt(K1midrating.Text) + 98) / 2)
                    Else
                        K1midrating.Text = CInt((CInt(K1midrating.Text) + 99) / 2)
                    End If
                    ' At 12 or more seasons the averaged value is discarded and the rating returns
                    ' to hraw(226), so veterans show black with no change.
                    If CInt(K1exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K1midrating, "---")
                        K1midrating.ForeColor = Color.White
                        K1midrating.BackColor = Color.Black
                        K1midrating.Text = hraw(226)
                    Else
                        ' The tooltip is worked out from the value the next line stores: the
                        ' average with hraw(226), minus hraw(226). Example: 94 with a reference of
                        ' 90 shows +2.
                        ToolTip1.SetToolTip(K1midrating, "+" & (CInt((CInt(K1midrating.Text) + CInt(hraw(226))) / 2) - CInt(hraw(226))))
                        K1midrating.ForeColor = Color.White
                        K1midrating.BackColor = Color.DarkGreen
                        ' For kickers under 12 seasons the value is averaged a second time, this
                        ' time with hraw(226), which halves the gain again. Example: a rating of
                        ' 90 at 95 percent first becomes 94, and with a reference of 90 it ends at
                        ' 92.
                        K1midrating.Text = CInt((CInt(K1midrating.Text) + CInt(hraw(226))) / 2)
                    End If
                Else
                    ' Below 86 percent the rate is first moved halfway up to 87 and only then
                    ' averaged with the rating, so a poor season costs less than the raw rate.
                    ' Example: 70 percent gives 87 - 8.5 = 78.5, stored as 78, and a rating of 90
                    ' becomes (90 + 78) / 2 = 84.
                    img = 87 - (((87 - img) / 2))
                    K1midrating.Text = CInt((CInt(K1midrating.Text) + img) / 2)
                    ' Example: a new 84 against hraw(226) = 90 shows -6.
                    ToolTip1.SetToolTip(K1midrating, CInt(K1midrating.Text) - hraw(226))
                    K1midrating.ForeColor = Color.White
                    K1midrating.BackColor = Color.Crimson
                End If
            End If
            ' The long-range rating has the same attempt floor: fewer than 2 attempts means no
            ' change.
            If CInt(K1lgatt.Text) < 2 Then
                ToolTip1.SetToolTip(K1longrating, "---")
                K1longrating.ForeColor = Color.White
                K1longrating.BackColor = Color.Black
            Else
                ' The long-range bands are 56 to 62, 63 and above, and 55 or below. Example: 3 of
                ' 5 is 60 and falls in the neutral band.
                Dim lgg As Integer = CInt(CInt(K1lgmade.Text) / CInt(K1lgatt.Text) * 100)
                ' From 56 to 62 percent the long rating stays as it is and is marked unchanged.
                If lgg > 55 And lgg < 63 Then
                    ToolTip1.SetToolTip(K1longrating, "---")
                    K1longrating.ForeColor = Color.White
                    K1longrating.BackColor = Color.Black
                ElseIf lgg > 62 Then
                    ' Above 62 percent only a sixth of the excess over 57 counts. Example: 75
                    ' percent gives 57 + 18 / 6 = 60, so a rating of 58 becomes (58 + 60) / 2 =
                    ' 59.
                    lgg = 57 + ((lgg - 57) / 6)
                    K1longrating.Text = CInt((CInt(K1longrating.Text) + lgg) / 2)
                    ' A kicker with 12 or more seasons is reset to hraw(227) instead of keeping
                    ' the averaged gain.
                    If CInt(K1exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K1longrating, "---")
                        K1longrating.ForeColor = Color.White
                        K1longrating.BackColor = Color.Black
                        ' Example: 13 seasons and hraw(227) = 55 end at 55, whatever the averaging
                        ' above gave.
                        K1longrating.Text = hraw(227)
                    Else
                        ' Like the mid-range tooltip, this shows the gain that remains after the
                        ' next line's averaging. Example: 59 with hraw(227) = 56 gives 57.5, which
                        ' rounds to 58, so the tooltip reads +2.
                        ToolTip1.SetToolTip(K1longrating, "+" & (CInt((CInt(K1longrating.Text) + CInt(hraw(227))) / 2) - CInt(hraw(227))))
                        K1longrating.ForeColor = Color.White
                        K1longrating.BackColor = Color.DarkGreen
                        ' A kicker under 12 seasons has his gain halved again by averaging with
                        ' hraw(227). Example: 59 with a reference of 58 gives 58.5, which CInt
                        ' rounds to 58.
                        K1longrating.Text = CInt((CInt(K1longrating.Text) + CInt(hraw(227))) / 2)
                    End If
                Else
                    ' Below 56 percent the rate is pulled halfway up to 57 before averaging.
                    ' Example: 40 percent gives 57 - 8.5 = 48.5, stored as 48, and a rating of 60
                    ' becomes 54.
                    lgg = 57 - (((57 - lgg) / 2))
                    K1longrating.Text = CInt((CInt(K1longrating.Text) + lgg) / 2)
                    ' Example: 54 against hraw(227) = 58 shows -4.
                    ToolTip1.SetToolTip(K1longrating, CInt(K1longrating.Text) - hraw(227))
                    K1longrating.ForeColor = Color.White
                    K1longrating.BackColor = Color.Crimson
                End If
            End If
            ' The longest kick is adjusted only when there were more than 7 field-goal attempts in
            ' total and a non-zero longest was recorded. Otherwise it returns to hraw(228). And
            ' evaluates all three parts.
            If CInt(K1shatt.Text) + CInt(K1midatt.Text) + CInt(K1lgatt.Text) > 7 And K1lg.Text <> "" And K1lg.Text <> "0" Then
                ' The result is always one of three values: hraw(228) + 5, hraw(228) - 5, or
                ' hraw(228) itself. A recorded longest kick only decides which of the three
                ' applies. With hraw(228) = 50, a longest of 56 gives 55, 44 gives 45, and 53
                ' gives 50.
                If CInt(K1lg.Text) > CInt(hraw(228)) + 4 Then
                    K1lg.Text = CInt(hraw(228)) + 5
                ElseIf CInt(K1lg.Text) < CInt(hraw(228)) - 4 Then
                    K1lg.Text = CInt(hraw(228)) - 5
                Else
                    K1lg.Text = hraw(228)
                End If
            Else
                ' Example: 3 short, 2 mid and 2 long attempts total 7, which is not more than 7,
                ' so the longest becomes hraw(228) whatever was entered.
                K1lg.Text = hraw(228)
            End If

            ' K1exp was set to "0" at the top of this block when blank, so this increment always
            ' has a number to work with.
            K1exp.Text = CInt(K1exp.Text) + 1
        End If
        ' The second kicker follows the same rules as the first. His references are hraw(233) for
        ' punting, 234 short, 235 mid, 236 long, 237 longest and 238 kickoff.
        If K2name.Text.Length > 1 Then
            ' As for the first kicker, experience is filled in before the kickoff step tests it.
            If K2exp.Text = "" Then K2exp.Text = "0"
            If K2tb.Text <> "" Then
                ' Seasons are tested before this kicker's own increment at the end of his block,
                ' just as for the first kicker.
                If (CInt(K2exp.Text) > 11) And (hraw(238) < CInt(K2tb.Text)) Then
                    ' Example: 14 seasons, hraw(238) = 70 and a value of 76 give 70.
                    K2tb.Text = CInt(hraw(238))
                Else
                    ' Example: hraw(238) = 70 and a value of 60 give 65. With a value of 76 and
                    ' under 12 seasons they give 73.
                    K2tb.Text = CInt((CInt(hraw(238)) + CInt(K2tb.Text)) / 2)
                End If
            Else
                K2tb.Text = hraw(238)
            End If
            If K2p.Text = "" Then K2p.Text = "0"
            If K2p.Text <> "0" Then
                If K2pyds.Text = "" Then K2pyds.Text = "0"
                Dim aip As Decimal
                ' Example: 2205 yards on 49 punts is exactly 45.0. That moves a 70 to 80 and holds
                ' an 80, 85, 90 or 100.
                aip = CDec(CInt(K2pyds.Text) / CInt(K2p.Text))
                Select Case CInt(K2Prating.Text)
                    Case 70
                        If aip < 41 Then
                            K2Prating.Text = "70"
                        Else
                            If aip > 45.9 Then
                                K2Prating.Text = "85"
                            Else
                                K2Prating.Text = "80"
                            End If
                        End If
                    Case 80
                        If aip < 31 Then
                            K2Prating.Text = "70"
                        Else
                            If aip > 50.9 Then
                                K2Prating.Text = "90"
                            Else
                                If aip > 45.9 Then
                                    K2Prating.Text = "85"
                                Else
                                    K2Prating.Text = "80"
                                End If
                            End If
                        End If
                    Case 85
                        If aip < 31 Then
                            K2Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K2Prating.Text = "95"
                            Else
                                If aip > 45.9 Then
                                    K2Prating.Text = "90"
                                Else
                                    K2Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 90
                        If aip < 31 Then
                            K2Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K2Prating.Text = "100"
                            Else
                                If aip > 40.9 Then
                                    K2Prating.Text = "90"
                                Else
                                    K2Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 100
                        If aip < 31 Then
                            K2Prating.Text = "85"
                        Else
                            If aip > 40.9 Then
                                K2Prating.Text = "100"
                            Else
                                K2Prating.Text = "90"
                            End If
                        End If
                End Select
                ' The veteran cap at 12 or more seasons uses hraw(233), the same slot the colour
                ' test below compares with.
                If CInt(K2exp.Text) > 11 And CInt(K2Prating.Text) > CInt(hraw(233)) Then
                    ' Example: 12 seasons, hraw(233) = 80 and a table result of 85 end at 80 and
                    ' show black.
                    K2Prating.Text = hraw(233)
                End If
                If CInt(K2Prating.Text) > CInt(hraw(233)) Then
                    ToolTip1.SetToolTip(K2Prating, "+" & (CInt(K2Prating.Text) - CInt(hraw(233))))
                    K2Prating.ForeColor = Color.White
                    K2Prating.BackColor = Color.DarkGreen
                ElseIf CInt(K2Prating.Text) = CInt(hraw(233)) Then
                    ToolTip1.SetToolTip(K2Prating, "---")
                    K2Prating.ForeColor = Color.White
                    K2Prating.BackColor = Color.Black
                Else
                    ToolTip1.SetToolTip(K2Prating, CInt(K2Prating.Text) - CInt(hraw(233)))
                    K2Prating.ForeColor = Color.White
                    K2Prating.BackColor = Color.Crimson
                End If
            Else
                ToolTip1.SetToolTip(K2Prating, "---")
                K2Prating.ForeColor = Color.White
                K2Prating.BackColor = Color.Black
            End If
            If K2shatt.Text = "" Then K2shatt.Text = "0"
            If K2midatt.Text = "" Then K2midatt.Text = "0"
            If K2lgatt.Text = "" Then K2lgatt.Text = "0"
            If K2shmade.Text = "" Then K2shmade.Text = "0"
            If K2midmade.Text = "" Then K2midmade.Text = "0"
            If K2lgmade.Text = "" Then K2lgmade.Text = "0"
            If CInt(K2shatt.Text) < 2 Then
                ToolTip1.SetToolTip(K2shortrating, "---")
                K2shortrating.ForeColor = Color.White
                K2shortrating.BackColor = Color.Black
            Else
                ' Example: 19 of 20 short kicks is 95 percent. Against a rating of 90 that gives
                ' (90 + 95) / 2 = 92.5, which rounds to 92.
                Dim shg As Integer = CInt(CInt(K2shmade.Text) / CInt(K2shatt.Text) * 100)
                If shg > CInt(K2shortrating.Text) Or shg = CInt(K2shortrating.Text) Then
                    K2shortrating.Text = CInt((CInt(K2shortrating.Text) + shg) / 2)
                    If CInt(K2shortrating.Text) > 98 Then K2shortrating.Text = 98
                    If CInt(K2shortrating.Text) > hraw(234) Then
                        ToolTip1.SetToolTip(K2shortrating, "+" & (CInt(K2shortrating.Text) - CInt(hraw(234))))
                        K2shortrating.ForeColor = Color.White
                        K2shortrating.BackColor = Color.DarkGreen
                    Else
                        ToolTip1.SetToolTip(K2shortrating, "---")
                        K2shortrating.ForeColor = Color.White
                        K2shortrating.BackColor = Color.Black
                    End If
                Else
                    ' Example: a rating of 90 with 6 of 10 made gives 60. Then 97 - 18.5 = 78.5,
                    ' stored as 78, and (90 + 78) / 2 = 84.
                    shg = 97 - (((97 - shg) / 2))
                    K2shortrating.Text = CInt((CInt(K2shortrating.Text) + shg) / 2)
                    ToolTip1.SetToolTip(K2shortrating, CInt(K2shortrating.Text) - hraw(234))
                    K2shortrating.ForeColor = Color.White
                    K2shortrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K2midatt.Text) < 2 Then
                ToolTip1.SetToolTip(K2midrating, "---")
                K2midrating.ForeColor = Color.White
                K2midrating.BackColor = Color.Black
            Else
                Dim img As Integer = CInt(CInt(K2midmade.Text) / CInt(K2midatt.Text) * 100)
                ' Example: 9 of 10 mid-range kicks is 90 percent, inside 86 to 92, so a rating of
                ' 85 becomes (85 + 97) / 2 = 91.
                If img > 85 And img < 93 Then
                    K2midrating.ForeColor = Color.White
                    K2midrating.Text = CInt((CInt(K2midrating.Text) + 97) / 2)
                    If CInt(K2midrating.Text) > CInt(hraw(235)) And CInt(K2exp.Text) < 12 Then
                        K2midrating.BackColor = Color.DarkGreen
                        ToolTip1.SetToolTip(K2midrating, "---")
                    ElseIf CInt(K2exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K2midrating, "---")
                        K2midrating.BackColor = Color.Black
                        K2midrating.Text = hraw(235)
                    Else
                        K2midrating.BackColor = Color.Black
                        ToolTip1.SetToolTip(K2midrating, "---")
                    End If
                ElseIf img > 92 Then
                    ' Example: 14 of 15 is 93.33, which CInt makes 93, so it takes the 93-to-98
                    ' branch.
                    If img < 99 Then
                        K2midrating.Text = CInt((CInt(K2midrating.Text) + 98) / 2)
                    Else
                        K2midrating.Text = CInt((CInt(K2midrating.Text) + 99) / 2)
                    End If
                    If CInt(K2exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K2midrating, "---")
                        K2midrating.ForeColor = Color.White
                        K2midrating.BackColor = Color.Black
                        K2midrating.Text = hraw(235)
                    Else
                        ToolTip1.SetToolTip(K2midrating, "+" & (CInt((CInt(K2midrating.Text) + CInt(hraw(235))) / 2) - CInt(hraw(235))))
                        K2midrating.ForeColor = Color.White
                        K2midrating.BackColor = Color.DarkGreen
                        K2midrating.Text = CInt((CInt(K2midrating.Text) + CInt(hraw(235))) / 2)
                    End If
                Else
                    ' Example: 4 of 5 is 80 percent, so 87 - 3.5 = 83.5, stored as 84 because
                    ' halves round to even. A rating of 90 then becomes 87.
                    img = 87 - (((87 - img) / 2))
                    K2midrating.Text = CInt((CInt(K2midrating.Text) + img) / 2)
                    ToolTip1.SetToolTip(K2midrating, CInt(K2midrating.Text) - hraw(235))
                    K2midrating.ForeColor = Color.White
                    K2midrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K2lgatt.Text) < 2 Then
                ToolTip1.SetToolTip(K2longrating, "---")
                K2longrating.ForeColor = Color.White
                K2longrating.BackColor = Color.Black
            Else
                Dim lgg As Integer = CInt(CInt(K2lgmade.Text) / CInt(K2lgatt.Text) * 100)
                ' Example: 5 of 8 long kicks is 62.5 percent, which CInt makes 62, so it falls in
                ' the neutral band.
                If lgg > 55 And lgg < 63 Then
                    ToolTip1.SetToolTip(K2longrating, "---")
                    K2longrating.ForeColor = Color.White
                    K2longrating.BackColor = Color.Black
                ElseIf lgg > 62 Then
                    ' As for the first kicker, only a sixth of the excess over 57 counts.
                    lgg = 57 + ((lgg - 57) / 6)
                    ' Example: 10 of 10 is 100 percent, so 57 + 43 / 6 = 64.17, stored as 64. A
                    ' rating of 60 then becomes 62.
                    K2longrating.Text = CInt((CInt(K2longrating.Text) + lgg) / 2)
                    If CInt(K2exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K2longrating, "---")
                        K2longrating.ForeColor = Color.White
                        K2longrating.BackColor = Color.Black
                        K2longrating.Text = hraw(236)
                    Else
                        ToolTip1.SetToolTip(K2longrating, "+" & (CInt((CInt(K2longrating.Text) + CInt(hraw(236))) / 2) - CInt(hraw(236))))
                        K2longrating.ForeColor = Color.White
                        K2longrating.BackColor = Color.DarkGreen
                        K2longrating.Text = CInt((CInt(K2longrating.Text) + CInt(hraw(236))) / 2)
                    End If
                Else
                    ' Example: 1 of 4 is 25 percent, so 57 - 16 = 41, and a rating of 55 becomes
                    ' 48.
                    lgg = 57 - (((57 - lgg) / 2))
                    K2longrating.Text = CInt((CInt(K2longrating.Text) + lgg) / 2)
                    ToolTip1.SetToolTip(K2longrating, CInt(K2longrating.Text) - hraw(236))
                    K2longrating.ForeColor = Color.White
                    K2longrating.BackColor = Color.Crimson
                End If
            End If
            ' The new longest value is always hraw(237), or hraw(237) plus or minus 5.
            If CInt(K2shatt.Text) + CInt(K2midatt.Text) + CInt(K2lgatt.Text) > 7 And K2lg.Text <> "" And K2lg.Text <> "0" Then
                ' Example: hraw(237) = 48 and 10 attempts in total. A longest of 53 gives 53,
                ' while a longest of 52 gives 48.
                If CInt(K2lg.Text) > CInt(hraw(237)) + 4 Then
                    K2lg.Text = CInt(hraw(237)) + 5
                ElseIf CInt(K2lg.Text) < CInt(hraw(237)) - 4 Then
                    K2lg.Text = CInt(hraw(237)) - 5
                Else
                    K2lg.Text = hraw(237)
                End If
            Else
                K2lg.Text = hraw(237)
            End If
            ' Example: "11" becomes "12", so next season this kicker passes every more-than-11
            ' test above.
            K2exp.Text = CInt(K2exp.Text) + 1
        End If
        ' The third kicker follows the same rules as the first. His references are hraw(242) for
        ' punting, 243 short, 244 mid, 245 long, 246 longest and 247 kickoff.
        If K3name.Text.Length > 1 Then
            If K3exp.Text = "" Then K3exp.Text = "0"
            If K3tb.Text <> "" Then
                ' And evaluates both sides, so CInt(K3tb.Text) runs even when the season test is
                ' false.
                If (CInt(K3exp.Text) > 11) And (hraw(247) < CInt(K3tb.Text)) Then
                    K3tb.Text = CInt(hraw(247))
                Else
                    K3tb.Text = CInt((CInt(hraw(247)) + CInt(K3tb.Text)) / 2)
                End If
            Else
                K3tb.Text = hraw(247)
            End If
            If K3p.Text = "" Then K3p.Text = "0"
            If K3p.Text <> "0" Then
                If K3pyds.Text = "" Then K3pyds.Text = "0"
                Dim aip As Decimal
                ' Example: 1330 yards on 35 punts is 38.0. It holds a 70, 80 or 85, but drops a 90
                ' to 85 and a 100 to 90.
                aip = CDec(CInt(K3pyds.Text) / CInt(K3p.Text))
                Select Case CInt(K3Prating.Text)
                    Case 70
                        If aip < 41 Then
                            K3Prating.Text = "70"
                        Else
                            If aip > 45.9 Then
                                K3Prating.Text = "85"
                            Else
                                K3Prating.Text = "80"
                            End If
                        End If
                    Case 80
                        If aip < 31 Then
                            K3Prating.Text = "70"
                        Else
                            If aip > 50.9 Then
                                K3Prating.Text = "90"
                            Else
                                If aip > 45.9 Then
                                    K3Prating.Text = "85"
                                Else
                                    K3Prating.Text = "80"
                                End If
                            End If
                        End If
                    Case 85
                        If aip < 31 Then
                            K3Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K3Prating.Text = "95"
                            Else
                                If aip > 45.9 Then
                                    K3Prating.Text = "90"
                                Else
                                    K3Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 90
                        If aip < 31 Then
                            K3Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K3Prating.Text = "100"
                            Else
                                If aip > 40.9 Then
                                    K3Prating.Text = "90"
                                Else
                                    K3Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 100
                        If aip < 31 Then
                            K3Prating.Text = "85"
                        Else
                            If aip > 40.9 Then
                                K3Prating.Text = "100"
                            Else
                                K3Prating.Text = "90"
                            End If
                        End If
                End Select
                ' The veteran cap at 12 or more seasons uses hraw(242), the same slot the colour
                ' test below compares with.
                If CInt(K3exp.Text) > 11 And CInt(K3Prating.Text) > CInt(hraw(242)) Then
                    K3Prating.Text = hraw(242)
                End If
                If CInt(K3Prating.Text) > CInt(hraw(242)) Then
                    ToolTip1.SetToolTip(K3Prating, "+" & (CInt(K3Prating.Text) - CInt(hraw(242))))
                    K3Prating.ForeColor = Color.White
                    K3Prating.BackColor = Color.DarkGreen
                ElseIf CInt(K3Prating.Text) = CInt(hraw(242)) Then
                    ToolTip1.SetToolTip(K3Prating, "---")
                    K3Prating.ForeColor = Color.White
                    K3Prating.BackColor = Color.Black
                Else
                    ToolTip1.SetToolTip(K3Prating, CInt(K3Prating.Text) - CInt(hraw(242)))
                    K3Prating.ForeColor = Color.White
                    K3Prating.BackColor = Color.Crimson
                End If
            Else
                ToolTip1.SetToolTip(K3Prating, "---")
                K3Prating.ForeColor = Color.White
                K3Prating.BackColor = Color.Black
            End If
            If K3shatt.Text = "" Then K3shatt.Text = "0"
            If K3midatt.Text = "" Then K3midatt.Text = "0"
            If K3lgatt.Text = "" Then K3lgatt.Text = "0"
            If K3shmade.Text = "" Then K3shmade.Text = "0"
            If K3midmade.Text = "" Then K3midmade.Text = "0"
            If K3lgmade.Text = "" Then K3lgmade.Text = "0"
            If CInt(K3shatt.Text) < 2 Then
                ToolTip1.SetToolTip(K3shortrating, "---")
                K3shortrating.ForeColor = Color.White
                K3shortrating.BackColor = Color.Black
            Else
                ' Example: 2 of 2 short kicks is 100 percent. A rating of 97 then becomes 98.5,
                ' which CInt rounds to 98, the ceiling anyway.
                Dim shg As Integer = CInt(CInt(K3shmade.Text) / CInt(K3shatt.Text) * 100)
                If shg > CInt(K3shortrating.Text) Or shg = CInt(K3shortrating.Text) Then
                    K3shortrating.Text = CInt((CInt(K3shortrating.Text) + shg) / 2)
                    If CInt(K3shortrating.Text) > 98 Then K3shortrating.Text = 98
                    If CInt(K3shortrating.Text) > hraw(243) Then
                        ToolTip1.SetToolTip(K3shortrating, "+" & (CInt(K3shortrating.Text) - CInt(hraw(243))))
                        K3shortrating.ForeColor = Color.White
                        K3shortrating.BackColor = Color.DarkGreen
                    Else
                        ToolTip1.SetToolTip(K3shortrating, "---")
                        K3shortrating.ForeColor = Color.White
                        K3shortrating.BackColor = Color.Black
                    End If
                Else
                    shg = 97 - (((97 - shg) / 2))
                    K3shortrating.Text = CInt((CInt(K3shortrating.Text) + shg) / 2)
                    ToolTip1.SetToolTip(K3shortrating, CInt(K3shortrating.Text) - hraw(243))
                    K3shortrating.ForeColor = Color.White
                    K3shortrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K3midatt.Text) < 2 Then
                ToolTip1.SetToolTip(K3midrating, "---")
                K3midrating.ForeColor = Color.White
                K3midrating.BackColor = Color.Black
            Else
                ' Example: 11 of 12 mid-range kicks is 91.67, which CInt makes 92, still inside
                ' the 86-to-92 band.
                Dim img As Integer = CInt(CInt(K3midmade.Text) / CInt(K3midatt.Text) * 100)
                If img > 85 And img < 93 Then
                    K3midrating.ForeColor = Color.White
                    K3midrating.Text = CInt((CInt(K3midrating.Text) + 97) / 2)
                    ' Example: a rating of 90 becomes 93.5, which rounds to 94. It shows green for
                    ' a kicker under 12 seasons whenever hraw(244) is below 94.
                    If CInt(K3midrating.Text) > CInt(hraw(244)) And CInt(K3exp.Text) < 12 Then
                        K3midrating.BackColor = Color.DarkGreen
                        ToolTip1.SetToolTip(K3midrating, "---")
                    ElseIf CInt(K3exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K3midrating, "---")
                        K3midrating.BackColor = Color.Black
                        K3midrating.Text = hraw(244)
                    Else
                        K3midrating.BackColor = Color.Black
                        ToolTip1.SetToolTip(K3midrating, "---")
                    End If
                ElseIf img > 92 Then
                    If img < 99 Then
                        K3midrating.Text = CInt((CInt(K3midrating.Text) + 98) / 2)
                    Else
                        K3midrating.Text = CInt((CInt(K3midrating.Text) + 99) / 2)
                    End If
                    If CInt(K3exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K3midrating, "---")
                        K3midrating.ForeColor = Color.White
                        K3midrating.BackColor = Color.Black
                        K3midrating.Text = hraw(244)
                    Else
                        ToolTip1.SetToolTip(K3midrating, "+" & (CInt((CInt(K3midrating.Text) + CInt(hraw(244))) / 2) - CInt(hraw(244))))
                        K3midrating.ForeColor = Color.White
                        K3midrating.BackColor = Color.DarkGreen
                        K3midrating.Text = CInt((CInt(K3midrating.Text) + CInt(hraw(244))) / 2)
                    End If
                Else
                    img = 87 - (((87 - img) / 2))
                    K3midrating.Text = CInt((CInt(K3midrating.Text) + img) / 2)
                    ToolTip1.SetToolTip(K3midrating, CInt(K3midrating.Text) - hraw(244))
                    K3midrating.ForeColor = Color.White
                    K3midrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K3lgatt.Text) < 2 Then
                ToolTip1.SetToolTip(K3longrating, "---")
                K3longrating.ForeColor = Color.White
                K3longrating.BackColor = Color.Black
            Else
                Dim lgg As Integer = CInt(CInt(K3lgmade.Text) / CInt(K3lgatt.Text) * 100)
                If lgg > 55 And lgg < 63 Then
                    ToolTip1.SetToolTip(K3longrating, "---")
                    K3longrating.ForeColor = Color.White
                    K3longrating.BackColor = Color.Black
                ElseIf lgg > 62 Then
                    ' Example: 7 of 10 is 70 percent, so 57 + 13 / 6 = 59.17, stored as 59.
                    lgg = 57 + ((lgg - 57) / 6)
                    K3longrating.Text = CInt((CInt(K3longrating.Text) + lgg) / 2)
                    If CInt(K3exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K3longrating, "---")
                        K3longrating.ForeColor = Color.White
                        K3longrating.BackColor = Color.Black
                        K3longrating.Text = hraw(245)
                    Else
                        ToolTip1.SetToolTip(K3longrating, "+" & (CInt((CInt(K3longrating.Text) + CInt(hraw(245))) / 2) - CInt(hraw(245))))
                        K3longrating.ForeColor = Color.White
                        K3longrating.BackColor = Color.DarkGreen
                        K3longrating.Text = CInt((CInt(K3longrating.Text) + CInt(hraw(245))) / 2)
                    End If
                Else
                    lgg = 57 - (((57 - lgg) / 2))
                    K3longrating.Text = CInt((CInt(K3longrating.Text) + lgg) / 2)
                    ToolTip1.SetToolTip(K3longrating, CInt(K3longrating.Text) - hraw(245))
                    K3longrating.ForeColor = Color.White
                    K3longrating.BackColor = Color.Crimson
                End If
            End If
            ' Example: 4 short, 3 mid and 1 long attempts total 8. An entered longest then decides
            ' between hraw(246) and hraw(246) plus or minus 5.
            If CInt(K3shatt.Text) + CInt(K3midatt.Text) + CInt(K3lgatt.Text) > 7 And K3lg.Text <> "" And K3lg.Text <> "0" Then
                If CInt(K3lg.Text) > CInt(hraw(246)) + 4 Then
                    K3lg.Text = CInt(hraw(246)) + 5
                ElseIf CInt(K3lg.Text) < CInt(hraw(246)) - 4 Then
                    K3lg.Text = CInt(hraw(246)) - 5
                Else
                    K3lg.Text = hraw(246)
                End If
            Else
                K3lg.Text = hraw(246)
            End If
            K3exp.Text = CInt(K3exp.Text) + 1
        End If
        ' The fourth kicker follows the same rules as the first. His references are hraw(251) for
        ' punting, 252 short, 253 mid, 254 long, 255 longest and 256 kickoff.
        If K4name.Text.Length > 1 Then
            If K4exp.Text = "" Then K4exp.Text = "0"
            If K4tb.Text <> "" Then
                If (CInt(K4exp.Text) > 11) And (hraw(256) < CInt(K4tb.Text)) Then
                    K4tb.Text = CInt(hraw(256))
                Else
                    ' Example: hraw(256) = 64 and a value of 71 under 12 seasons give 67.5, which
                    ' CInt rounds to 68.
                    K4tb.Text = CInt((CInt(hraw(256)) + CInt(K4tb.Text)) / 2)
                End If
            Else
                K4tb.Text = hraw(256)
            End If
            If K4p.Text = "" Then K4p.Text = "0"
            If K4p.Text <> "0" Then
                If K4pyds.Text = "" Then K4pyds.Text = "0"
                Dim aip As Decimal
                ' Example: 2100 yards on 40 punts is 52.5, which is over 50.9. An 80 becomes 90,
                ' an 85 becomes 95 and a 90 becomes 100.
                aip = CDec(CInt(K4pyds.Text) / CInt(K4p.Text))
                Select Case CInt(K4Prating.Text)
                    Case 70
                        If aip < 41 Then
                            K4Prating.Text = "70"
                        Else
                            If aip > 45.9 Then
                                K4Prating.Text = "85"
                            Else
                                K4Prating.Text = "80"
                            End If
                        End If
                    Case 80
                        If aip < 31 Then
                            K4Prating.Text = "70"
                        Else
                            If aip > 50.9 Then
                                K4Prating.Text = "90"
                            Else
                                If aip > 45.9 Then
                                    K4Prating.Text = "85"
                                Else
                                    K4Prating.Text = "80"
                                End If
                            End If
                        End If
                    Case 85
                        If aip < 31 Then
                            K4Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K4Prating.Text = "95"
                            Else
                                If aip > 45.9 Then
                                    K4Prating.Text = "90"
                                Else
                                    K4Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 90
                        If aip < 31 Then
                            K4Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K4Prating.Text = "100"
                            Else
                                If aip > 40.9 Then
                                    K4Prating.Text = "90"
                                Else
                                    K4Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 100
                        If aip < 31 Then
                            K4Prating.Text = "85"
                        Else
                            If aip > 40.9 Then
                                K4Prating.Text = "100"
                            Else
                                K4Prating.Text = "90"
                            End If
                        End If
                End Select
                ' The veteran cap at 12 or more seasons uses hraw(251), the same slot the colour
                ' test below compares with.
                If CInt(K4exp.Text) > 11 And CInt(K4Prating.Text) > CInt(hraw(251)) Then
                    K4Prating.Text = hraw(251)
                End If
                If CInt(K4Prating.Text) > CInt(hraw(251)) Then
                    ToolTip1.SetToolTip(K4Prating, "+" & (CInt(K4Prating.Text) - CInt(hraw(251))))
                    K4Prating.ForeColor = Color.White
                    K4Prating.BackColor = Color.DarkGreen
                ElseIf CInt(K4Prating.Text) = CInt(hraw(251)) Then
                    ToolTip1.SetToolTip(K4Prating, "---")
                    K4Prating.ForeColor = Color.White
                    K4Prating.BackColor = Color.Black
                Else
                    ToolTip1.SetToolTip(K4Prating, CInt(K4Prating.Text) - CInt(hraw(251)))
                    K4Prating.ForeColor = Color.White
                    K4Prating.BackColor = Color.Crimson
                End If
            Else
                ToolTip1.SetToolTip(K4Prating, "---")
                K4Prating.ForeColor = Color.White
                K4Prating.BackColor = Color.Black
            End If
            If K4shatt.Text = "" Then K4shatt.Text = "0"
            If K4midatt.Text = "" Then K4midatt.Text = "0"
            If K4lgatt.Text = "" Then K4lgatt.Text = "0"
            If K4shmade.Text = "" Then K4shmade.Text = "0"
            If K4midmade.Text = "" Then K4midmade.Text = "0"
            If K4lgmade.Text = "" Then K4lgmade.Text = "0"
            If CInt(K4shatt.Text) < 2 Then
                ToolTip1.SetToolTip(K4shortrating, "---")
                K4shortrating.ForeColor = Color.White
                K4shortrating.BackColor = Color.Black
            Else
                Dim shg As Integer = CInt(CInt(K4shmade.Text) / CInt(K4shatt.Text) * 100)
                If shg > CInt(K4shortrating.Text) Or shg = CInt(K4shortrating.Text) Then
                    ' Example: 9 of 9 short kicks against a rating of 96 gives exactly 98.
                    K4shortrating.Text = CInt((CInt(K4shortrating.Text) + shg) / 2)
                    If CInt(K4shortrating.Text) > 98 Then K4shortrating.Text = 98
                    If CInt(K4shortrating.Text) > hraw(252) Then
                        ToolTip1.SetToolTip(K4shortrating, "+" & (CInt(K4shortrating.Text) - CInt(hraw(252))))
                        K4shortrating.ForeColor = Color.White
                        K4shortrating.BackColor = Color.DarkGreen
                    Else
                        ToolTip1.SetToolTip(K4shortrating, "---")
                        K4shortrating.ForeColor = Color.White
                        K4shortrating.BackColor = Color.Black
                    End If
                Else
                    ' Example: 3 of 4 short kicks is 75 percent, below a rating of 80. It is first
                    ' pulled to 97 - 11 = 86, and the rating becomes 83.
                    shg = 97 - (((97 - shg) / 2))
                    K4shortrating.Text = CInt((CInt(K4shortrating.Text) + shg) / 2)
                    ToolTip1.SetToolTip(K4shortrating, CInt(K4shortrating.Text) - hraw(252))
                    K4shortrating.ForeColor = Color.White
                    K4shortrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K4midatt.Text) < 2 Then
                ToolTip1.SetToolTip(K4midrating, "---")
                K4midrating.ForeColor = Color.White
                K4midrating.BackColor = Color.Black
            Else
                Dim img As Integer = CInt(CInt(K4midmade.Text) / CInt(K4midatt.Text) * 100)
                If img > 85 And img < 93 Then
                    K4midrating.ForeColor = Color.White
                    ' Example: a rating of 70 in this band becomes (70 + 97) / 2 = 83.5, which
                    ' CInt rounds to 84.
                    K4midrating.Text = CInt((CInt(K4midrating.Text) + 97) / 2)
                    If CInt(K4midrating.Text) > CInt(hraw(253)) And CInt(K4exp.Text) < 12 Then
                        K4midrating.BackColor = Color.DarkGreen
                        ToolTip1.SetToolTip(K4midrating, "---")
                    ElseIf CInt(K4exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K4midrating, "---")
                        K4midrating.BackColor = Color.Black
                        K4midrating.Text = hraw(253)
                    Else
                        K4midrating.BackColor = Color.Black
                        ToolTip1.SetToolTip(K4midrating, "---")
                    End If
                ElseIf img > 92 Then
                    If img < 99 Then
                        K4midrating.Text = CInt((CInt(K4midrating.Text) + 98) / 2)
                    Else
                        K4midrating.Text = CInt((CInt(K4midrating.Text) + 99) / 2)
                    End If
                    If CInt(K4exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K4midrating, "---")
                        K4midrating.ForeColor = Color.White
                        K4midrating.BackColor = Color.Black
                        K4midrating.Text = hraw(253)
                    Else
                        ' Example: a rating of 90 at 100 percent becomes 94.5, rounded to 94. With
                        ' hraw(253) = 88 the final value is 91, so the tooltip reads +3.
                        ToolTip1.SetToolTip(K4midrating, "+" & (CInt((CInt(K4midrating.Text) + CInt(hraw(253))) / 2) - CInt(hraw(253))))
                        K4midrating.ForeColor = Color.White
                        K4midrating.BackColor = Color.DarkGreen
                        K4midrating.Text = CInt((CInt(K4midrating.Text) + CInt(hraw(253))) / 2)
                    End If
                Else
                    img = 87 - (((87 - img) / 2))
                    K4midrating.Text = CInt((CInt(K4midrating.Text) + img) / 2)
                    ToolTip1.SetToolTip(K4midrating, CInt(K4midrating.Text) - hraw(253))
                    K4midrating.ForeColor = Color.White
                    K4midrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K4lgatt.Text) < 2 Then
                ToolTip1.SetToolTip(K4longrating, "---")
                K4longrating.ForeColor = Color.White
                K4longrating.BackColor = Color.Black
            Else
                Dim lgg As Integer = CInt(CInt(K4lgmade.Text) / CInt(K4lgatt.Text) * 100)
                If lgg > 55 And lgg < 63 Then
                    ToolTip1.SetToolTip(K4longrating, "---")
                    K4longrating.ForeColor = Color.White
                    K4longrating.BackColor = Color.Black
                ElseIf lgg > 62 Then
                    ' Example: 8 of 12 is 66.67, which CInt makes 67. Then 57 + 10 / 6 = 58.67,
                    ' stored as 59.
                    lgg = 57 + ((lgg - 57) / 6)
                    K4longrating.Text = CInt((CInt(K4longrating.Text) + lgg) / 2)
                    If CInt(K4exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K4longrating, "---")
                        K4longrating.ForeColor = Color.White
                        K4longrating.BackColor = Color.Black
                        K4longrating.Text = hraw(254)
                    Else
                        ToolTip1.SetToolTip(K4longrating, "+" & (CInt((CInt(K4longrating.Text) + CInt(hraw(254))) / 2) - CInt(hraw(254))))
                        K4longrating.ForeColor = Color.White
                        K4longrating.BackColor = Color.DarkGreen
                        K4longrating.Text = CInt((CInt(K4longrating.Text) + CInt(hraw(254))) / 2)
                    End If
                Else
                    ' Example: 5 of 10 is 50 percent, so 57 - 3.5 = 53.5, stored as 54 because
                    ' halves round to even.
                    lgg = 57 - (((57 - lgg) / 2))
                    K4longrating.Text = CInt((CInt(K4longrating.Text) + lgg) / 2)
                    ToolTip1.SetToolTip(K4longrating, CInt(K4longrating.Text) - hraw(254))
                    K4longrating.ForeColor = Color.White
                    K4longrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K4shatt.Text) + CInt(K4midatt.Text) + CInt(K4lgatt.Text) > 7 And K4lg.Text <> "" And K4lg.Text <> "0" Then
                If CInt(K4lg.Text) > CInt(hraw(255)) + 4 Then
                    K4lg.Text = CInt(hraw(255)) + 5
                ElseIf CInt(K4lg.Text) < CInt(hraw(255)) - 4 Then
                    K4lg.Text = CInt(hraw(255)) - 5
                Else
                    K4lg.Text = hraw(255)
                End If
            Else
                K4lg.Text = hraw(255)
            End If
            K4exp.Text = CInt(K4exp.Text) + 1
        End If
        ' The fifth kicker follows the same rules as the first. His references are hraw(260) for
        ' punting, 261 short, 262 mid, 263 long, 264 longest and 265 kickoff.
        If K5name.Text.Length > 1 Then
            If K5exp.Text = "" Then K5exp.Text = "0"
            If K5tb.Text <> "" Then
                ' Example: a kicker with 12 seasons whose value equals hraw(265) fails the second
                ' test and takes the averaging branch, which leaves the value unchanged.
                If (CInt(K5exp.Text) > 11) And (hraw(265) < CInt(K5tb.Text)) Then
                    K5tb.Text = CInt(hraw(265))
                Else
                    K5tb.Text = CInt((CInt(hraw(265)) + CInt(K5tb.Text)) / 2)
                End If
            Else
                K5tb.Text = hraw(265)
            End If
            If K5p.Text = "" Then K5p.Text = "0"
            If K5p.Text <> "0" Then
                If K5pyds.Text = "" Then K5pyds.Text = "0"
                Dim aip As Decimal
                ' Example: 0 yards on 5 punts is 0.0, below 31. A 70 stays 70, an 80 drops to 70,
                ' an 85 or 90 drops to 80, and a 100 drops to 85.
                aip = CDec(CInt(K5pyds.Text) / CInt(K5p.Text))
                Select Case CInt(K5Prating.Text)
                    Case 70
                        If aip < 41 Then
                            K5Prating.Text = "70"
                        Else
                            If aip > 45.9 Then
                                K5Prating.Text = "85"
                            Else
                                K5Prating.Text = "80"
                            End If
                        End If
                    Case 80
                        If aip < 31 Then
                            K5Prating.Text = "70"
                        Else
                            If aip > 50.9 Then
                                K5Prating.Text = "90"
                            Else
                                If aip > 45.9 Then
                                    K5Prating.Text = "85"
                                Else
                                    K5Prating.Text = "80"
                                End If
                            End If
                        End If
                    Case 85
                        If aip < 31 Then
                            K5Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K5Prating.Text = "95"
                            Else
                                If aip > 45.9 Then
                                    K5Prating.Text = "90"
                                Else
                                    K5Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 90
                        If aip < 31 Then
                            K5Prating.Text = "80"
                        Else
                            If aip > 50.9 Then
                                K5Prating.Text = "100"
                            Else
                                If aip > 40.9 Then
                                    K5Prating.Text = "90"
                                Else
                                    K5Prating.Text = "85"
                                End If
                            End If
                        End If
                    Case 100
                        If aip < 31 Then
                            K5Prating.Text = "85"
                        Else
                            If aip > 40.9 Then
                                K5Prating.Text = "100"
                            Else
                                K5Prating.Text = "90"
                            End If
                        End If
                End Select
                ' The veteran cap at 12 or more seasons uses hraw(260), the same slot the colour
                ' test below compares with.
                If CInt(K5exp.Text) > 11 And CInt(K5Prating.Text) > CInt(hraw(260)) Then
                    K5Prating.Text = hraw(260)
                End If
                If CInt(K5Prating.Text) > CInt(hraw(260)) Then
                    ToolTip1.SetToolTip(K5Prating, "+" & (CInt(K5Prating.Text) - CInt(hraw(260))))
                    K5Prating.ForeColor = Color.White
                    K5Prating.BackColor = Color.DarkGreen
                ElseIf CInt(K5Prating.Text) = CInt(hraw(260)) Then
                    ToolTip1.SetToolTip(K5Prating, "---")
                    K5Prating.ForeColor = Color.White
                    K5Prating.BackColor = Color.Black
                Else
                    ToolTip1.SetToolTip(K5Prating, CInt(K5Prating.Text) - CInt(hraw(260)))
                    K5Prating.ForeColor = Color.White
                    K5Prating.BackColor = Color.Crimson
                End If
            Else
                ToolTip1.SetToolTip(K5Prating, "---")
                K5Prating.ForeColor = Color.White
                K5Prating.BackColor = Color.Black
            End If
            If K5shatt.Text = "" Then K5shatt.Text = "0"
            If K5midatt.Text = "" Then K5midatt.Text = "0"
            If K5lgatt.Text = "" Then K5lgatt.Text = "0"
            If K5shmade.Text = "" Then K5shmade.Text = "0"
            If K5midmade.Text = "" Then K5midmade.Text = "0"
            If K5lgmade.Text = "" Then K5lgmade.Text = "0"
            If CInt(K5shatt.Text) < 2 Then
                ToolTip1.SetToolTip(K5shortrating, "---")
                K5shortrating.ForeColor = Color.White
                K5shortrating.BackColor = Color.Black
            Else
                Dim shg As Integer = CInt(CInt(K5shmade.Text) / CInt(K5shatt.Text) * 100)
                If shg > CInt(K5shortrating.Text) Or shg = CInt(K5shortrating.Text) Then
                    K5shortrating.Text = CInt((CInt(K5shortrating.Text) + shg) / 2)
                    If CInt(K5shortrating.Text) > 98 Then K5shortrating.Text = 98
                    If CInt(K5shortrating.Text) > hraw(261) Then
                        ToolTip1.SetToolTip(K5shortrating, "+" & (CInt(K5shortrating.Text) - CInt(hraw(261))))
                        K5shortrating.ForeColor = Color.White
                        K5shortrating.BackColor = Color.DarkGreen
                    Else
                        ToolTip1.SetToolTip(K5shortrating, "---")
                        K5shortrating.ForeColor = Color.White
                        K5shortrating.BackColor = Color.Black
                    End If
                Else
                    ' Example: 0 of 3 short kicks is 0 percent. Then 97 - 48.5 = 48.5 is stored as
                    ' 48, so a rating of 90 becomes 69.
                    shg = 97 - (((97 - shg) / 2))
                    K5shortrating.Text = CInt((CInt(K5shortrating.Text) + shg) / 2)
                    ToolTip1.SetToolTip(K5shortrating, CInt(K5shortrating.Text) - hraw(261))
                    K5shortrating.ForeColor = Color.White
                    K5shortrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K5midatt.Text) < 2 Then
                ToolTip1.SetToolTip(K5midrating, "---")
                K5midrating.ForeColor = Color.White
                K5midrating.BackColor = Color.Black
            Else
                Dim img As Integer = CInt(CInt(K5midmade.Text) / CInt(K5midatt.Text) * 100)
                ' Example: 6 of 7 mid-range kicks is 85.71, which CInt makes 86, just inside the
                ' band.
                If img > 85 And img < 93 Then
                    K5midrating.ForeColor = Color.White
                    K5midrating.Text = CInt((CInt(K5midrating.Text) + 97) / 2)
                    If CInt(K5midrating.Text) > CInt(hraw(262)) And CInt(K5exp.Text) < 12 Then
                        K5midrating.BackColor = Color.DarkGreen
                        ToolTip1.SetToolTip(K5midrating, "---")
                    ElseIf CInt(K5exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K5midrating, "---")
                        K5midrating.BackColor = Color.Black
                        K5midrating.Text = hraw(262)
                    Else
                        K5midrating.BackColor = Color.Black
                        ToolTip1.SetToolTip(K5midrating, "---")
                    End If
                ElseIf img > 92 Then
                    ' Example: 49 of 50 is 98 percent, still below 99, so the rating is averaged
                    ' with 98.
                    If img < 99 Then
                        K5midrating.Text = CInt((CInt(K5midrating.Text) + 98) / 2)
                    Else
                        K5midrating.Text = CInt((CInt(K5midrating.Text) + 99) / 2)
                    End If
                    If CInt(K5exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K5midrating, "---")
                        K5midrating.ForeColor = Color.White
                        K5midrating.BackColor = Color.Black
                        K5midrating.Text = hraw(262)
                    Else
                        ToolTip1.SetToolTip(K5midrating, "+" & (CInt((CInt(K5midrating.Text) + CInt(hraw(262))) / 2) - CInt(hraw(262))))
                        K5midrating.ForeColor = Color.White
                        K5midrating.BackColor = Color.DarkGreen
                        K5midrating.Text = CInt((CInt(K5midrating.Text) + CInt(hraw(262))) / 2)
                    End If
                Else
                    img = 87 - (((87 - img) / 2))
                    K5midrating.Text = CInt((CInt(K5midrating.Text) + img) / 2)
                    ToolTip1.SetToolTip(K5midrating, CInt(K5midrating.Text) - hraw(262))
                    K5midrating.ForeColor = Color.White
                    K5midrating.BackColor = Color.Crimson
                End If
            End If
            If CInt(K5lgatt.Text) < 2 Then
                ToolTip1.SetToolTip(K5longrating, "---")
                K5longrating.ForeColor = Color.White
                K5longrating.BackColor = Color.Black
            Else
                Dim lgg As Integer = CInt(CInt(K5lgmade.Text) / CInt(K5lgatt.Text) * 100)
                ' Example: 4 of 7 is 57.14, which CInt makes 57, so it falls in the neutral band.
                If lgg > 55 And lgg < 63 Then
                    ToolTip1.SetToolTip(K5longrating, "---")
                    K5longrating.ForeColor = Color.White
                    K5longrating.BackColor = Color.Black
                ElseIf lgg > 62 Then
                    lgg = 57 + ((lgg - 57) / 6)
                    K5longrating.Text = CInt((CInt(K5longrating.Text) + lgg) / 2)
                    If CInt(K5exp.Text) > 11 Then
                        ToolTip1.SetToolTip(K5longrating, "---")
                        K5longrating.ForeColor = Color.White
                        K5longrating.BackColor = Color.Black
                        K5longrating.Text = hraw(263)
                    Else
                        ToolTip1.SetToolTip(K5longrating, "+" & (CInt((CInt(K5longrating.Text) + CInt(hraw(263))) / 2) - CInt(hraw(263))))
                        K5longrating.ForeColor = Color.White
                        K5longrating.BackColor = Color.DarkGreen
                        K5longrating.Text = CInt((CInt(K5longrating.Text) + CInt(hraw(263))) / 2)
                    End If
                Else
                    ' Example: 3 of 6 is 50 percent, which gives 53.5, stored as 54. A rating of
                    ' 60 then becomes 57.
                    lgg = 57 - (((57 - lgg) / 2))
                    K5longrating.Text = CInt((CInt(K5longrating.Text) + lgg) / 2)
                    ToolTip1.SetToolTip(K5longrating, CInt(K5longrating.Text) - hraw(263))
                    K5longrating.ForeColor = Color.White
                    K5longrating.BackColor = Color.Crimson
                End If
            End If
            ' Example: with hraw(264) = 52, a longest of 48 is not below 48, so it becomes 52.
            If CInt(K5shatt.Text) + CInt(K5midatt.Text) + CInt(K5lgatt.Text) > 7 And K5lg.Text <> "" And K5lg.Text <> "0" Then
                If CInt(K5lg.Text) > CInt(hraw(264)) + 4 Then
                    K5lg.Text = CInt(hraw(264)) + 5
                ElseIf CInt(K5lg.Text) < CInt(hraw(264)) - 4 Then
                    K5lg.Text = CInt(hraw(264)) - 5
                Else
                    K5lg.Text = hraw(264)
                End If
            Else
                K5lg.Text = hraw(264)
            End If
            K5exp.Text = CInt(K5exp.Text) + 1
        End If
        ' Develop is switched off once it has run, so a second click cannot develop the same
        ' season twice. Save is switched on because the code above only changes the form controls.
        developbutton.Enabled = False
        savebutton.Enabled = True
        ' Only an OK button is offered, so the result always comes back as OK.
        MsgBox("All players have been developed.  Mouse over any number value to see the change.  Don't forget to save your changes!", MsgBoxStyle.OkOnly, "PELNORIX Football")
    End Sub

    ''' <summary>
    ''' Handles wires this to developbutton, and specialdeveloper disables that same button when it
    ''' finishes.
    ''' </summary>
    Private Sub developbutton_Click(sender As Object, e As EventArgs) Handles developbutton.Click
        specialdeveloper()
    End Sub
End Class
