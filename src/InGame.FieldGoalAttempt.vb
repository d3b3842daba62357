' Resolves a field goal attempt once the kick is in the air. A roll from 1 to 100 is compared with
' FGPercent to decide make or miss, and that result drives the play-by-play text, the sound, the
' per-kicker statistics and both summary logs. The kicker chosen in FGchooser is matched against
' fixed entries of vraw or hraw, picked by which side vposssb marks as having the ball. Each match
' owns its own short, mid and long attempt and made counters plus a longest value, and these are
' copied into vKdata or hKdata. On a make the scoring side gains 3 points, down and distance
' reset, and one of several flags (game over, halftime, two-minute warning, quarter over or the
' scoring side's prekick) is raised after Clock runs. On a miss only attempt counters rise, the
' other side is named as taking over, and FinalmissedFGEND is set instead.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. It reads FGlength, AttLength, FGPercent, PRstyle,
    ''' speeed and the possession labels that earlier code has set, and writes every outcome into
    ''' shared form fields and controls.
    ''' </summary>
    Sub FGkickUPaction()

        ' Random.Next excludes its upper bound, so the roll is 1 to 100, and a roll at or below
        ' FGPercent is a make. With FGPercent 78, a roll of 78 is good and 79 misses.
        FGRandomizer2 = Dice.Next(1, 101)
        ' The (FG Safe) style lowers the roll by 5, giving a range of -4 to 95, which works like
        ' adding 5 points to FGPercent. With FGPercent 78, a raw roll of 83 becomes 78 and the
        ' kick is good.
        If PRstyle = "(FG Safe)" Then
            FGRandomizer2 = FGRandomizer2 - 5
        End If
        ' Timer3 gets three speeed units when speeed is exactly 1990 and four otherwise. Speeed
        ' 1000 gives an Interval of 4000, while 1990 gives 5970 rather than 7960.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 3
        Else
            Timer3.Interval = speeed * 4
        End If

        ' The kicker name is captured once here for the text lines. The statistics branches below
        ' still read FGchooser.SelectedItem directly.
        Dim KickerName As String = FGchooser.SelectedItem

        ' Make branch. The bands here use FGlength and change only the wording and sound: up to
        ' 35, 36 to 45, 46 to 55, and anything longer.
        If FGRandomizer2 <= FGPercent Then
            If FGlength <= 35 Then
                pbp.Text = "...and the kick is perfect. " + KickerName + " from " + FGlength.ToString + "."
                ' Refresh repaints the label at once, so the call text shows before the sound and
                ' the longer bookkeeping that follow.
                pbp.Refresh()
                soundwhistle()
            ElseIf FGlength <= 45 Then
                pbp.Text = "...and the kick is good! " + KickerName + " hits from " + FGlength.ToString + "!"
                pbp.Refresh()
                soundwhistle()
            ElseIf FGlength <= 55 Then
                pbp.Text = "...and the kick is GOOD! " + KickerName + " strikes from " + FGlength.ToString + "!"
                pbp.Refresh()
                ' For makes of 46 yards and longer, the sound depends on which side has the ball,
                ' not on the distance band.
                If vposssb.Visible Then
                    soundvfumrec()
                Else
                    soundcheerwhistle()
                End If
            Else
                pbp.Text = "...and HE GOT IT!!! " + KickerName + " hits the " + FGlength.ToString + "-yarder! WOW!"
                pbp.Refresh()
                If vposssb.Visible Then
                    soundvfumrec()
                Else
                    soundcheerwhistle()
                End If
            End If
            ' A visible vposssb is the test used throughout for the visiting side having the ball.
            ' Every statistics, score and summary step below is repeated for the home side in the
            ' Else branch, using the h-prefixed fields, hKdata and hraw.
            If vposssb.Visible Then
                ' The statistics buckets use AttLength, not FGlength. Under 30 is short, over 49
                ' is long, and 30 to 49 is mid, so an AttLength of 49 counts as mid and 50 as
                ' long.
                If AttLength < 30 Then
                    ' The selected kicker is compared with the vraw entries at 223, 232, 241, 250
                    ' and 259, and each match owns its own counter set. A name that matches none
                    ' of them changes no counter. If two entries held the same text, only the
                    ' first matching Case would run.
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1shortatt += 1
                            vK1shortmade += 1
                        Case vraw(232)
                            vK2shortatt += 1
                            vK2shortmade += 1
                        Case vraw(241)
                            vK3shortatt += 1
                            vK3shortmade += 1
                        Case vraw(250)
                            vK4shortatt += 1
                            vK4shortmade += 1
                        Case vraw(259)
                            vK5shortatt += 1
                            vK5shortmade += 1
                    End Select
                ElseIf AttLength > 49 Then
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1longatt += 1
                            vK1longmade += 1
                        Case vraw(232)
                            vK2longatt += 1
                            vK2longmade += 1
                        Case vraw(241)
                            vK3longatt += 1
                            vK3longmade += 1
                        Case vraw(250)
                            vK4longatt += 1
                            vK4longmade += 1
                        Case vraw(259)
                            vK5longatt += 1
                            vK5longmade += 1
                    End Select
                Else
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1midatt += 1
                            vK1midmade += 1
                        Case vraw(232)
                            vK2midatt += 1
                            vK2midmade += 1
                        Case vraw(241)
                            vK3midatt += 1
                            vK3midmade += 1
                        Case vraw(250)
                            vK4midatt += 1
                            vK4midmade += 1
                        Case vraw(259)
                            vK5midatt += 1
                            vK5midmade += 1
                    End Select
                End If

                ' Keeps the running longest make for each kicker. A tie with the stored value
                ' leaves it unchanged, and only the make branch updates these, so a miss never
                ' raises the longest value.
                Select Case FGchooser.SelectedItem
                    Case vraw(223)
                        If AttLength > vK1long Then
                            vK1long = AttLength
                        End If
                    Case vraw(232)
                        If AttLength > vK2long Then
                            vK2long = AttLength
                        End If
                    Case vraw(241)
                        If AttLength > vK3long Then
                            vK3long = AttLength
                        End If
                    Case vraw(250)
                        If AttLength > vK4long Then
                            vK4long = AttLength
                        End If
                    Case vraw(259)
                        If AttLength > vK5long Then
                            vK5long = AttLength
                        End If
                End Select

                ' Finds the kicker's row in vKdata, scanning from the top. The target is the first
                ' row whose first cell already holds this name or is empty, and an empty row is
                ' claimed by writing the name into it.
                Dim I As Integer = 0
                Do Until I = vKdata.RowCount
                    ' Or evaluates both comparisons, and either one makes this row the target.
                    If vKdata.Item(0, I).Value = FGchooser.SelectedItem Or vKdata.Item(0, I).Value = "" Then
                        vKdata.Item(0, I).Value = FGchooser.SelectedItem
                        Select Case FGchooser.SelectedItem
                            Case vraw(223)
                                ' Cells are written as made/attempts text, so 3 made of 4 short
                                ' tries shows as 3/4. Column 4 holds the longest make.
                                vKdata.Item(1, I).Value = vK1shortmade & "/" & vK1shortatt
                                vKdata.Item(2, I).Value = vK1midmade & "/" & vK1midatt
                                vKdata.Item(3, I).Value = vK1longmade & "/" & vK1longatt
                                vKdata.Item(4, I).Value = vK1long
                            Case vraw(232)
                                vKdata.Item(1, I).Value = vK2shortmade & "/" & vK2shortatt
                                vKdata.Item(2, I).Value = vK2midmade & "/" & vK2midatt
                                vKdata.Item(3, I).Value = vK2longmade & "/" & vK2longatt
                                vKdata.Item(4, I).Value = vK2long
                            Case vraw(241)
                                vKdata.Item(1, I).Value = vK3shortmade & "/" & vK3shortatt
                                vKdata.Item(2, I).Value = vK3midmade & "/" & vK3midatt
                                vKdata.Item(3, I).Value = vK3longmade & "/" & vK3longatt
                                vKdata.Item(4, I).Value = vK3long
                            Case vraw(250)
                                vKdata.Item(1, I).Value = vK4shortmade & "/" & vK4shortatt
                                vKdata.Item(2, I).Value = vK4midmade & "/" & vK4midatt
                                vKdata.Item(3, I).Value = vK4longmade & "/" & vK4longatt
                                vKdata.Item(4, I).Value = vK4long
                            Case vraw(259)
                                vKdata.Item(1, I).Value = vK5shortmade & "/" & vK5shortatt
                                vKdata.Item(2, I).Value = vK5midmade & "/" & vK5midatt
                                vKdata.Item(3, I).Value = vK5longmade & "/" & vK5longatt
                                vKdata.Item(4, I).Value = vK5long
                        End Select
                        I = vKdata.RowCount - 1
                    End If
                    I += 1
                Loop
                ' In the visiting branch the 3 points are added after the statistics but before
                ' the summary line is built, so that line shows the new score.
                vscore += 3
                ' The field position reads "@ 50" when ballOnsb shows 50. Otherwise a visible
                ' ballonvsb puts the vraw(27) text before BallOn, and a hidden one puts the
                ' hraw(27) text there.
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & KickerName & " " & FGlength & " yard field goal is good")
                ElseIf ballonvsb.Visible Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is good")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is good")
                End If
                ' The score line lists the scoring side first: for a visiting make, the vraw(27)
                ' text and vscore come before hraw(27) and hscore.
                Gamesummary.AppendText(Environment.NewLine + "--- " + vraw(27) + " " + vscore.ToString + ", " + hraw(27) + " " + hscore.ToString + " ---")
                Gamesummary.Refresh()
                Vfgsb()
                ' The Integer score is assigned straight to Text, and VB converts it to a string.
                vscoresb.Text = vscore
                vscoresb.Refresh()
            Else
                ' For a home make the score is added first. Nothing between here and the summary
                ' line reads hscore, so the effect matches the visiting order.
                hscore += 3
                ' Same AttLength bands as the visiting branch, matched against the hraw entries at
                ' the same five positions.
                If AttLength < 30 Then
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1shortatt += 1
                            hK1shortmade += 1
                        Case hraw(232)
                            hK2shortatt += 1
                            hK2shortmade += 1
                        Case hraw(241)
                            hK3shortatt += 1
                            hK3shortmade += 1
                        Case hraw(250)
                            hK4shortatt += 1
                            hK4shortmade += 1
                        Case hraw(259)
                            hK5shortatt += 1
                            hK5shortmade += 1
                    End Select
                ElseIf AttLength > 49 Then
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1longatt += 1
                            hK1longmade += 1
                        Case hraw(232)
                            hK2longatt += 1
                            hK2longmade += 1
                        Case hraw(241)
                            hK3longatt += 1
                            hK3longmade += 1
                        Case hraw(250)
                            hK4longatt += 1
                            hK4longmade += 1
                        Case hraw(259)
                            hK5longatt += 1
                            hK5longmade += 1
                    End Select
                Else
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1midatt += 1
                            hK1midmade += 1
                        Case hraw(232)
                            hK2midatt += 1
                            hK2midmade += 1
                        Case hraw(241)
                            hK3midatt += 1
                            hK3midmade += 1
                        Case hraw(250)
                            hK4midatt += 1
                            hK4midmade += 1
                        Case hraw(259)
                            hK5midatt += 1
                            hK5midmade += 1
                    End Select
                End If

                Select Case FGchooser.SelectedItem
                    Case hraw(223)
                        If AttLength > hK1long Then
                            hK1long = AttLength
                        End If
                    Case hraw(232)
                        If AttLength > hK2long Then
                            hK2long = AttLength
                        End If
                    Case hraw(241)
                        If AttLength > hK3long Then
                            hK3long = AttLength
                        End If
                    Case hraw(250)
                        If AttLength > hK4long Then
                            hK4long = AttLength
                        End If
                    Case hraw(259)
                        If AttLength > hK5long Then
                            hK5long = AttLength
                        End If
                End Select

                ' Same top-down row lookup, writing into hKdata.
                Dim I As Integer = 0
                Do Until I = hKdata.RowCount
                    If hKdata.Item(0, I).Value = FGchooser.SelectedItem Or hKdata.Item(0, I).Value = "" Then
                        hKdata.Item(0, I).Value = FGchooser.SelectedItem
                        Select Case FGchooser.SelectedItem
                            Case hraw(223)
                                hKdata.Item(1, I).Value = hK1shortmade & "/" & hK1shortatt
                                hKdata.Item(2, I).Value = hK1midmade & "/" & hK1midatt
                                hKdata.Item(3, I).Value = hK1longmade & "/" & hK1longatt
                                hKdata.Item(4, I).Value = hK1long
                            Case hraw(232)
                                hKdata.Item(1, I).Value = hK2shortmade & "/" & hK2shortatt
                                hKdata.Item(2, I).Value = hK2midmade & "/" & hK2midatt
                                hKdata.Item(3, I).Value = hK2longmade & "/" & hK2longatt
                                hKdata.Item(4, I).Value = hK2long
                            Case hraw(241)
                                hKdata.Item(1, I).Value = hK3shortmade & "/" & hK3shortatt
                                hKdata.Item(2, I).Value = hK3midmade & "/" & hK3midatt
                                hKdata.Item(3, I).Value = hK3longmade & "/" & hK3longatt
                                hKdata.Item(4, I).Value = hK3long
                            Case hraw(250)
                                hKdata.Item(1, I).Value = hK4shortmade & "/" & hK4shortatt
                                hKdata.Item(2, I).Value = hK4midmade & "/" & hK4midatt
                                hKdata.Item(3, I).Value = hK4longmade & "/" & hK4longatt
                                hKdata.Item(4, I).Value = hK4long
                            Case hraw(259)
                                hKdata.Item(1, I).Value = hK5shortmade & "/" & hK5shortatt
                                hKdata.Item(2, I).Value = hK5midmade & "/" & hK5midatt
                                hKdata.Item(3, I).Value = hK5longmade & "/" & hK5longatt
                                hKdata.Item(4, I).Value = hK5long
                        End Select
                        I = hKdata.RowCount - 1
                    End If
                    I += 1
                Loop

                ' Same field position wording as the visiting make line.
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & KickerName & " " & FGlength & " yard field goal is good")
                ElseIf ballonvsb.Visible Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is good")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is good")
                End If
                ' Mirror of the visiting score line, with the home text and hscore first.
                Gamesummary.AppendText(Environment.NewLine + "--- " + hraw(27) + " " + hscore.ToString + ", " + vraw(27) + " " + vscore.ToString + " ---")
                Gamesummary.Refresh()
                Hfgsb()
                hscoresb.Text = hscore
                hscoresb.Refresh()
            End If
            ' Shared by both sides after a make. The next series starts at 1st and 10, and the
            ' down and distance labels are repainted at once.
            Gamesummary.Refresh()
            Down = 1
            Distance = 10
            downsb.Text = Down
            Distancesb.Text = Distance
            downsb.Refresh()
            Distancesb.Refresh()
            Resetfatigue()
            ' Only the scoring side's score label is repainted again here before its Summary entry
            ' is written.
            If vposssb.Visible Then
                vscoresb.Refresh()
                ' A separator is added before each scoring entry unless Summary's whole text is
                ' still exactly the dashed line. In that case the first entry sits directly
                ' beneath the dashes.
                If Summary.Text = "---------------------------------------------------------------------------" Then
                    'Skip--see above condition
                Else : Summary.AppendText(Environment.NewLine + "----------")
                End If
                ' Timeforsum is called just before timetosumm is read. The clock text is then
                ' left-padded with zeros to five characters, so 2:05 becomes 02:05.
                Timeforsum()
                ' Columns line up through padding: the team text to 4 characters and the score
                ' pair to 7. A 10-7 score is written as 10-7 followed by three spaces, with the
                ' scoring side's score first.
                Summary.AppendText(Environment.NewLine + qtr.ToString + "Q " + timetosumm.PadLeft(5, "0") + "  " + vraw(27).PadRight(4, " ") + " " + (vscore.ToString + "-" + hscore.ToString).ToString.PadRight(7, " ") + KickerName + " " + FGlength.ToString + " yd Field Goal")
            Else
                hscoresb.Refresh()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                    'Skip--see above condition
                Else : Summary.AppendText(Environment.NewLine + "----------")
                End If
                Timeforsum()
                ' Home mirror of the entry above: hraw(27) and the score pair put hscore first.
                Summary.AppendText(Environment.NewLine + qtr.ToString + "Q " + timetosumm.PadLeft(5, "0") + "  " + hraw(27).PadRight(4, " ") + " " + (hscore.ToString + "-" + vscore.ToString).ToString.PadRight(7, " ") + KickerName + " " + FGlength.ToString + " yd Field Goal")
            End If
            ' Clock runs only after both logs are written, so the Time checks below see whatever
            ' state Clock leaves behind.
            timeoutallow = 0
            Clock()

            ' From the fifth quarter on, the side that scored is marked as having had an overtime
            ' possession. This is a one-line If…Else If, so the home flag is set only when the
            ' visiting condition fails.
            If qtr > 4 And vposssb.Visible Then votposs = 1 Else If qtr > 4 And hposssb.Visible Then hotposs = 1
            ' Beyond quarter 4, an unequal score ends the game when both sides have had a
            ' possession or when overtimeselection is anything but 2. For example, if the visitors
            ' kick on the first possession of quarter 5 while hotposs is still 0, play goes on
            ' when overtimeselection is 2, and the 3-point lead ends the game for any other value.
            If qtr > 4 And vscore <> hscore And ((votposs = 1 And hotposs = 1) Or overtimeselection <> 2) Then
                game_is_overPOSTSCORE = True
            ElseIf halfover = 1 Then
                halftimeSTART = True
                ' Halftime also enables and starts Timer3, which uses the interval set at the top
                ' of this method.
                Timer3.Enabled = True
                Timer3.Start()
            ElseIf gameover = -1 Then
                game_is_overPOSTSCORE = True
            ElseIf Time = "2:00" And (qtr = 2 Or qtr = 4 Or qtr = 6 Or qtr = 8 Or qtr = 10 Or qtr = 12) Then
                twominutewarning = True
                If vposssb.Visible Then
                    vpregameprekick = True
                Else : hpregameprekick = True
                End If
            ElseIf Time = "0:00" Then
                ' At 0:00 the quarter-end flag is raised together with the scoring side's prekick
                ' flag.
                quarter_is_over = True
                If vposssb.Visible Then
                    vpregameprekick = True
                Else : hpregameprekick = True
                End If
            Else
                ' When no other case applies, only the scoring side's prekick flag is raised.
                If vposssb.Visible Then
                    vpregameprekick = True
                Else : hpregameprekick = True
                End If
            End If
        Else
            'The kick is NO GOOD!

            If speeed = 1990 Then
                ' The miss path sets the same Timer3 interval again: three times speeed when it is
                ' 1990, four times otherwise.
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            ' Dice.Next(1, 71) gives 1 to 70, so the Case ranges ending at 71 reach only 70. For
            ' kicks up to 52 yards, 1 and 2 hit an upright (1 in 70 each), 3 to 36 go wide left
            ' and 37 to 70 go wide right.
            FGmiss = Dice.Next(1, 71)
            Dim yellowlabeltext As String
            ' The take-over text names the other side: the entry at 465 of hraw when the visitors
            ' have the ball, and of vraw when the home side does.
            If vposssb.Visible Then
                yellowlabeltext = hraw(465)
            Else : yellowlabeltext = vraw(465)
            End If
            ' FGlength picks the wording set: up to 35, 36 to 52, and longer. Only the longest set
            ' adds crossbar and short misses.
            If FGlength <= 35 Then
                Select Case FGmiss
                    Case 1
                        pbp.Text = "OH! IT'S OFF THE LEFT UPRIGHT--NO GOOD! Wow. " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 2
                        pbp.Text = "IT BOUNCED OFF THE RIGHT UPRIGHT--NO GOOD! Wow. " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 3 To 36
                        pbp.Text = "It's NO GOOD! Wide left! I can't believe he missed it... " + yellowlabeltext + " will take over!"
                        soundvhold()
                    Case 37 To 71
                        pbp.Text = "It's NO GOOD! Wide right! He missed an easy one... " + yellowlabeltext + " will take over!"
                        soundvhold()
                End Select
            ElseIf FGlength <= 52 Then
                Select Case FGmiss
                    Case 1
                        pbp.Text = "It's OFF THE LEFT UPRIGHT! No good! " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 2
                        pbp.Text = "It's OFF THE RIGHT UPRIGHT! No good! " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 3 To 36
                        soundwhistle()
                        ' Weather beyond ±5, meaning 6 and up or -6 and below, gives a
                        ' one-in-three chance of the footing line, since Dice.Next(1, 4) returns 1
                        ' to 3. Otherwise the plain wording is used.
                        If weathernumber > 5 Or weathernumber < -5 Then
                            Dim RND As Integer = Dice.Next(1, 4)
                            If RND = 1 Then
                                pbp.Text = "It's NO GOOD! Wide left! His footing may have been an issue... " + yellowlabeltext + " will take over!"
                            Else
                                pbp.Text = "It's NO GOOD! Wide left... " + yellowlabeltext + " will take over!"
                            End If
                        Else
                            pbp.Text = "It's NO GOOD! Wide left... " + yellowlabeltext + " will take over!"
                        End If
                    Case 37 To 71
                        soundwhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            Dim RND As Integer = Dice.Next(1, 4)
                            If RND = 1 Then
                                pbp.Text = "It's NO GOOD! Wide right! His footing was a big problem there... " + yellowlabeltext + " will take over!"
                            Else
                                pbp.Text = "It's NO GOOD! Wide right... " + yellowlabeltext + " will take over!"
                            End If
                        Else
                            pbp.Text = "It's NO GOOD! Wide right... " + yellowlabeltext + " will take over!"
                        End If
                End Select
            Else
                ' Past 59 yards, every miss roll other than 3 or 4 is forced to 50, which lands in
                ' the short case. A 60-yarder therefore misses off the crossbar on 2 rolls in 70
                ' and falls short on the rest, never going wide or off an upright.
                If FGlength > 59 And FGmiss <> 3 And FGmiss <> 4 Then
                    FGmiss = 50
                End If
                ' For 53 to 59 yards, the roll splits into 1 left upright, 2 right upright, 3 to 4
                ' crossbar, 5 to 21 wide left, 22 to 39 wide right and 40 to 70 short.
                Select Case FGmiss
                    Case 1
                        pbp.Text = "It's OFF THE LEFT UPRIGHT! No good! It had a chance! " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 2
                        pbp.Text = "It's OFF THE RIGHT UPRIGHT! No good! It had a chance! " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 3 To 4
                        pbp.Text = "It's OFF THE CROSSBAR! No good! It had a chance! " + yellowlabeltext + " will take over!"
                        soundupright()
                    Case 5 To 21
                        soundwhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            Dim RND As Integer = Dice.Next(1, 4)
                            If RND = 1 Then
                                pbp.Text = "It's NO GOOD! Wide left! His plant foot slipped on the kick... " + yellowlabeltext + " will take over!"
                            Else
                                pbp.Text = "It's NO GOOD! Wide left... " + yellowlabeltext + " will take over!"
                            End If
                        Else
                            pbp.Text = "It's NO GOOD! Wide left... " + yellowlabeltext + " will take over!"
                        End If
                    Case 22 To 39
                        soundwhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            Dim RND As Integer = Dice.Next(1, 4)
                            If RND = 1 Then
                                pbp.Text = "It's NO GOOD! Wide right! His plant foot slipped on the kick... " + yellowlabeltext + " will take over!"
                            Else
                                pbp.Text = "It's NO GOOD! Wide right... " + yellowlabeltext + " will take over!"
                            End If
                        Else
                            pbp.Text = "It's NO GOOD! Wide right... " + yellowlabeltext + " will take over!"
                        End If
                    Case 40 To 71
                        soundwhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            Dim RND As Integer = Dice.Next(1, 4)
                            If RND = 1 Then
                                pbp.Text = "It's no good! Short... That was a tough kick in these conditions. " + yellowlabeltext + " will take over!"
                            Else
                                pbp.Text = "It's no good! The kick came up short... " + yellowlabeltext + " will take over!"
                            End If
                        Else
                            pbp.Text = "It's no good! The kick came up short... " + yellowlabeltext + " will take over!"
                        End If
                End Select
            End If

            ' Miss statistics use the same AttLength bands and kicker matches as the make path,
            ' but only attempts rise. A kicker who was 3/3 on short kicks shows 3/4 after a short
            ' miss, and the longest value is untouched.
            If vposssb.Visible Then
                If AttLength < 30 Then
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1shortatt += 1
                        Case vraw(232)
                            vK2shortatt += 1
                        Case vraw(241)
                            vK3shortatt += 1
                        Case vraw(250)
                            vK4shortatt += 1
                        Case vraw(259)
                            vK5shortatt += 1
                    End Select
                ElseIf AttLength > 49 Then
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1longatt += 1
                        Case vraw(232)
                            vK2longatt += 1
                        Case vraw(241)
                            vK3longatt += 1
                        Case vraw(250)
                            vK4longatt += 1
                        Case vraw(259)
                            vK5longatt += 1
                    End Select
                Else
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vK1midatt += 1
                        Case vraw(232)
                            vK2midatt += 1
                        Case vraw(241)
                            vK3midatt += 1
                        Case vraw(250)
                            vK4midatt += 1
                        Case vraw(259)
                            vK5midatt += 1
                    End Select
                End If


                ' Same row lookup as the make path, writing the refreshed made/attempt text into
                ' vKdata.
                Dim I As Integer = 0
                Do Until I = vKdata.RowCount
                    If vKdata.Item(0, I).Value = FGchooser.SelectedItem Or vKdata.Item(0, I).Value = "" Then
                        vKdata.Item(0, I).Value = FGchooser.SelectedItem
                        Select Case FGchooser.SelectedItem
                            Case vraw(223)
                                vKdata.Item(1, I).Value = vK1shortmade & "/" & vK1shortatt
                                vKdata.Item(2, I).Value = vK1midmade & "/" & vK1midatt
                                vKdata.Item(3, I).Value = vK1longmade & "/" & vK1longatt
                                vKdata.Item(4, I).Value = vK1long
                            Case vraw(232)
                                vKdata.Item(1, I).Value = vK2shortmade & "/" & vK2shortatt
                                vKdata.Item(2, I).Value = vK2midmade & "/" & vK2midatt
                                vKdata.Item(3, I).Value = vK2longmade & "/" & vK2longatt
                                vKdata.Item(4, I).Value = vK2long
                            Case vraw(241)
                                vKdata.Item(1, I).Value = vK3shortmade & "/" & vK3shortatt
                                vKdata.Item(2, I).Value = vK3midmade & "/" & vK3midatt
                                vKdata.Item(3, I).Value = vK3longmade & "/" & vK3longatt
                                vKdata.Item(4, I).Value = vK3long
                            Case vraw(250)
                                vKdata.Item(1, I).Value = vK4shortmade & "/" & vK4shortatt
                                vKdata.Item(2, I).Value = vK4midmade & "/" & vK4midatt
                                vKdata.Item(3, I).Value = vK4longmade & "/" & vK4longatt
                                vKdata.Item(4, I).Value = vK4long
                            Case vraw(259)
                                vKdata.Item(1, I).Value = vK5shortmade & "/" & vK5shortatt
                                vKdata.Item(2, I).Value = vK5midmade & "/" & vK5midatt
                                vKdata.Item(3, I).Value = vK5longmade & "/" & vK5longatt
                                vKdata.Item(4, I).Value = vK5long
                        End Select
                        I = vKdata.RowCount - 1
                    End If
                    I += 1
                Loop

                ' Same field position wording as the make lines, ending in "no good".
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & KickerName & " " & FGlength & " yard field goal is no good")
                ElseIf ballonvsb.Visible Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is no good")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is no good")
                End If
                ' timetosumm is read right after this call, in the header line below.
                Timeforsum()

                ' The score text puts the leader first, followed by the leader's vraw(27) or
                ' hraw(27) text, and a tie gets no text. Visitors 10 and home 7 gives 10-7 plus
                ' the vraw(27) text, while 7-7 gives only 7-7.
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                ' After a miss the header uses hraw(0), from the array opposite the one that
                ' matched the kicker, along with the time, quarter and unchanged score.
                Gamesummary.AppendText(Environment.NewLine + "--- " + hraw(0) + " @ " + timetosumm + " (" + qtr.ToString + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                ' The play-by-play label is repainted only at the end of the miss path, after the
                ' statistics and logs. The make path repaints it as soon as the text is set.
                pbp.Refresh()
            Else
                ' Home miss: the same steps using the h-prefixed counters, the hraw entries and
                ' hKdata.
                If AttLength < 30 Then
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1shortatt += 1
                        Case hraw(232)
                            hK2shortatt += 1
                        Case hraw(241)
                            hK3shortatt += 1
                        Case hraw(250)
                            hK4shortatt += 1
                        Case hraw(259)
                            hK5shortatt += 1
                    End Select
                ElseIf AttLength > 49 Then
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1longatt += 1
                        Case hraw(232)
                            hK2longatt += 1
                        Case hraw(241)
                            hK3longatt += 1
                        Case hraw(250)
                            hK4longatt += 1
                        Case hraw(259)
                            hK5longatt += 1
                    End Select
                Else
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hK1midatt += 1
                        Case hraw(232)
                            hK2midatt += 1
                        Case hraw(241)
                            hK3midatt += 1
                        Case hraw(250)
                            hK4midatt += 1
                        Case hraw(259)
                            hK5midatt += 1
                    End Select
                End If

                ' Same top-down row lookup, writing into hKdata.
                Dim I As Integer = 0
                Do Until I = hKdata.RowCount
                    If hKdata.Item(0, I).Value = FGchooser.SelectedItem Or hKdata.Item(0, I).Value = "" Then
                        hKdata.Item(0, I).Value = FGchooser.SelectedItem
                        Select Case FGchooser.SelectedItem
                            Case hraw(223)
                                hKdata.Item(1, I).Value = hK1shortmade & "/" & hK1shortatt
                                hKdata.Item(2, I).Value = hK1midmade & "/" & hK1midatt
                                hKdata.Item(3, I).Value = hK1longmade & "/" & hK1longatt
                                hKdata.Item(4, I).Value = hK1long
                            Case hraw(232)
                                hKdata.Item(1, I).Value = hK2shortmade & "/" & hK2shortatt
                                hKdata.Item(2, I).Value = hK2midmade & "/" & hK2midatt
                                hKdata.Item(3, I).Value = hK2longmade & "/" & hK2longatt
                                hKdata.Item(4, I).Value = hK2long
                            Case hraw(241)
                                hKdata.Item(1, I).Value = hK3shortmade & "/" & hK3shortatt
                                hKdata.Item(2, I).Value = hK3midmade & "/" & hK3midatt
                                hKdata.Item(3, I).Value = hK3longmade & "/" & hK3longatt
                                hKdata.Item(4, I).Value = hK3long
                            Case hraw(250)
                                hKdata.Item(1, I).Value = hK4shortmade & "/" & hK4shortatt
                                hKdata.Item(2, I).Value = hK4midmade & "/" & hK4midatt
                                hKdata.Item(3, I).Value = hK4longmade & "/" & hK4longatt
                                hKdata.Item(4, I).Value = hK4long
                            Case hraw(259)
                                hKdata.Item(1, I).Value = hK5shortmade & "/" & hK5shortatt
                                hKdata.Item(2, I).Value = hK5midmade & "/" & hK5midatt
                                hKdata.Item(3, I).Value = hK5longmade & "/" & hK5longatt
                                hKdata.Item(4, I).Value = hK5long
                        End Select
                        I = hKdata.RowCount - 1
                    End If
                    I += 1
                Loop

                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & KickerName & " " & FGlength & " yard field goal is no good")
                ElseIf ballonvsb.Visible Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is no good")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & KickerName & " " & FGlength & " yard field goal is no good")
                End If
                Timeforsum()
                ' Same leader-first score text as the visiting miss.
                If vscore > hscore Then
                    currentScore = vscore.ToString + "-" + hscore.ToString + " " + vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore.ToString + "-" + vscore.ToString + " " + hraw(27)
                Else
                    currentScore = vscore.ToString + "-" + hscore.ToString
                End If
                ' This header uses vraw(0), mirroring the hraw(0) line in the visiting branch.
                Gamesummary.AppendText(Environment.NewLine + "--- " + vraw(0) + " @ " + timetosumm + " (" + qtr.ToString + "Q) " + currentScore + " ---")
                Gamesummary.Refresh()
                pbp.Refresh()
            End If
            ' Only a miss sets FinalmissedFGEND, and down and distance are left as they were. The
            ' make path instead raises one of the flags chosen after Clock.
            FinalmissedFGEND = True

        End If
    End Sub
End Class
