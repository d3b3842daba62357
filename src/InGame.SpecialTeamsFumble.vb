Imports System.Media

Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets fumbleretainer to the name of a random uninjured linebacker. It uses the home side
    ''' (h-prefixed fields) while vposssb is hidden and the visiting side otherwise. A pick that
    ''' matches one of the excluded entries is rerolled up to four times. If the fourth reroll lands
    ''' on an excluded entry again, that name stands.
    ''' </summary>
    Public Sub specialfumblename()
        ' The pick loops run until fumbleretainer is non-empty, so a name left over from an
        ' earlier call would skip them and be returned unchanged.
        fumbleretainer = ""
        Dim fumbledice As Integer = Dice.Next(1, 7)
        ' The side is decided once, from vposssb's visibility, and nothing later looks at that
        ' control again, so the first pick and every reroll stay on one roster. The two branches
        ' repeat the same blocks and share no code, so any change to slots, injury flags or
        ' excluded entries has to be made in each copy.
        If vposssb.Visible = False Then
            ' At least one of the six home linebackers must be uninjured, or this loop keeps
            ' rolling. Each roll lands on an eligible player with chance uninjured/6, so with two
            ' left a pick takes three rolls on average.
            Do Until fumbleretainer <> ""
                ' Random.Next excludes its upper bound, so this gives 1 through 6, one value per
                ' linebacker slot.
                fumbledice = Dice.Next(1, 7)
                ' Linebacker slots are 7 entries apart: linebacker n sits at 322 + 7 × (n − 1), so
                ' LB1 is 322 and LB6 is 322 + 35 = 357. An injured slot leaves fumbleretainer
                ' empty and the loop rolls again.
                Select Case fumbledice
                    ' Case 1 pairs hLB1injured with hraw(322), and each case below pairs flag n
                    ' with the slot for linebacker n. If a flag were paired with the wrong offset,
                    ' the loop could store an injured player or pass over an uninjured one.
                    Case 1
                        ' Only the injury flag is tested. If an uninjured slot holds an empty
                        ' entry, fumbleretainer stays empty and the loop rolls again as if that
                        ' player were injured. If every uninjured slot is empty, the loop has no
                        ' way out.
                        If hLB1injured = False Then
                            ' The pick keeps the entry's text, not the slot number, so later steps
                            ' can only compare by value, and two slots holding equal text can't be
                            ' told apart. This method reads hraw at indexes from 322 up to 433, so
                            ' hraw has to accept that whole range.
                            fumbleretainer = hraw(322)
                        End If
                    Case 2
                        ' Under Visual Basic's = and <> on strings, Nothing compares equal to an
                        ' empty string. An entry that is Nothing therefore counts as empty here
                        ' and keeps the loop rolling, just like an injured slot.
                        If hLB2injured = False Then
                            fumbleretainer = hraw(329)
                        End If
                    Case 3
                        ' Each case is reached with the same 1 in 6 chance, so the pick is uniform
                        ' among uninjured linebackers. With four uninjured, each is chosen with
                        ' chance 1/4 wherever the injured ones sit.
                        If hLB3injured = False Then
                            fumbleretainer = hraw(336)
                        End If
                    Case 4
                        If hLB4injured = False Then
                            fumbleretainer = hraw(343)
                        End If
                    Case 5
                        ' The slots are kept as separate cases rather than computed from the roll.
                        ' A seventh linebacker would need a new case here, a wider Dice.Next range
                        ' and the same edit in every loop of both methods.
                        If hLB5injured = False Then
                            fumbleretainer = hraw(350)
                        End If
                    ' Only 6 can reach this case, so it is the sixth linebacker's slot.
                    Case Else
                        If hLB6injured = False Then
                            fumbleretainer = hraw(357)
                        End If
                End Select
            Loop
            ' The match is on the text, not on the slot, so any linebacker whose entry equals one
            ' of these four entries is rerolled. The pick is only compared with entries from the
            ' same roster it was drawn from.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                ' Clearing is what makes the next loop run; without it the excluded name would
                ' satisfy the loop test at once and no reroll would happen.
                fumbleretainer = ""
                ' This reroll draws from all six slots again, the excluded linebacker included, so
                ' it can land on the same name. With six uninjured linebackers and one of them
                ' excluded, each stored pick is that one with chance 1/6.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    ' A fresh roll on each pass; the fumbledice value left from the first loop has
                    ' no effect on which slot this reroll tries.
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                ' The offsets in this reroll must match those in the first loop,
                                ' or the reroll would draw from a different set of entries than
                                ' the original pick.
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Each of these blocks tests the newest pick again, giving four rerolls in all. Each
            ' loop carries the same precondition of at least one uninjured linebacker.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                ' The test just above has already shown the current name is excluded. Clearing it
                ' throws that name away, since it is stored nowhere else, and lets the next loop
                ' start.
                fumbleretainer = ""
                ' Second reroll. Reaching it takes two excluded picks in a row, which is 1/6 × 1/6
                ' = 1/36 when one of six uninjured linebackers is excluded.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Visual Basic's Or does not short-circuit, so all four excluded entries are read on
            ' every test. An index outside hraw's range would fail here even when an earlier
            ' comparison already matched.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                fumbleretainer = ""
                ' Third reroll, reached only after three excluded picks in a row. That is 1/216
                ' with one excluded name among six uninjured linebackers.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Last test in the home chain. With one excluded name among six uninjured linebackers,
            ' the final pick is still excluded with chance (1/6)^5 = 1/7776. With only two
            ' uninjured, one of them excluded, the chance is (1/2)^5 = 1/32.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                ' If every uninjured linebacker matches an excluded entry, each reroll in this
                ' chain stores an excluded name. The name drawn by the loop below is then what the
                ' method leaves in fumbleretainer.
                fumbleretainer = ""
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
        Else
            ' Visiting side: same slots, offsets and exclusions as the home branch, read from vraw
            ' and the vLB injury flags. At least one visiting linebacker must be uninjured for
            ' this loop to end.
            Do Until fumbleretainer <> ""
                ' Same fresh-roll-per-pass pattern as the home branch. A change to how slots are
                ' drawn has to be mirrored here by hand.
                fumbledice = Dice.Next(1, 7)
                Select Case fumbledice
                    Case 1
                        ' vLB1injured pairs with vraw(322) just as hLB1injured pairs with
                        ' hraw(322). Both rosters are read with one layout, so an index means the
                        ' same linebacker position on either side.
                        If vLB1injured = False Then
                            ' An empty or Nothing entry in vraw keeps this loop rolling, exactly
                            ' as in the home branch.
                            fumbleretainer = vraw(322)
                        End If
                    Case 2
                        ' As on the home side, the pick is uniform among uninjured visiting
                        ' linebackers. With three of them uninjured, each is chosen with chance
                        ' 1/3.
                        If vLB2injured = False Then
                            fumbleretainer = vraw(329)
                        End If
                    Case 3
                        If vLB3injured = False Then
                            fumbleretainer = vraw(336)
                        End If
                    Case 4
                        If vLB4injured = False Then
                            fumbleretainer = vraw(343)
                        End If
                    Case 5
                        If vLB5injured = False Then
                            fumbleretainer = vraw(350)
                        End If
                    Case Else
                        If vLB6injured = False Then
                            fumbleretainer = vraw(357)
                        End If
                End Select
            Loop
            ' Compared against the visiting roster's own entries at 427, 428, 429 and 433, so the
            ' two rosters' excluded entries never mix.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                ' Cleared so the reroll loop below starts. The excluded visiting name is
                ' discarded, not kept anywhere.
                fumbleretainer = ""
                ' The reroll covers all six visiting slots again, the excluded one among them.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Second visiting test. With four uninjured linebackers, two of them excluded, each
            ' pick is excluded with chance 1/2, so reaching this test takes chance 1/2 × 1/2 =
            ' 1/4.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                ' Second visiting reroll; the draw and the injury gate are the same as in the
                ' loops above it.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Third visiting test. In the four-uninjured, two-excluded case it is reached with
            ' chance 1/8.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                ' Third visiting reroll, identical in its draw to the others.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Final visiting test, reached with chance 1/16 in that case. Like the home tests, its
            ' Or reads all four entries every time.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                ' No test follows this loop, so its pick is the visiting result even if it is
                ' excluded. In the four-uninjured, two-excluded case that happens with chance
                ' (1/2)^5 = 1/32.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the player credited with keeping the ball after a fumble. It first draws a random
    ''' uninjured linebacker, with the same slot offsets, injury checks and four excluded-entry
    ''' rerolls as specialfumblename. A coin flip may then hand the credit to kickreturner. The home
    ''' roster is used while hposssb is shown, the visiting roster otherwise.
    ''' </summary>
    Public Sub specialfumblekept()
        ' Must be cleared before the pick loops, which only run while fumbleretainer is empty.
        fumbleretainer = ""
        ' As in specialfumblename, each pick loop rolls before it tests a slot, so this draw only
        ' moves Dice forward. Both methods write their result into the same fumbleretainer field,
        ' so whichever runs later replaces the other's name.
        Dim fumbledice As Integer = Dice.Next(1, 7)
        ' The side here comes from hposssb being shown, while specialfumblename uses vposssb being
        ' hidden. The two agree only while exactly one of those controls is visible. With both
        ' hidden, specialfumblename reads the home roster and this method the visiting one.
        If hposssb.Visible = True Then
            ' Needs at least one uninjured home linebacker to end; with all six injured it keeps
            ' rolling.
            Do Until fumbleretainer <> ""
                ' The linebacker is drawn before the coin flip at the end, so the
                ' uninjured-linebacker requirement holds even on calls where kickreturner ends up
                ' credited. Each injured or empty slot hit and each reroll costs extra Dice draws,
                ' so the flip lands at a varying point in the Dice sequence.
                fumbledice = Dice.Next(1, 7)
                Select Case fumbledice
                    Case 1
                        ' The flag-to-slot pairs match specialfumblename's. Both methods have to
                        ' change together for their picks to stay consistent.
                        If hLB1injured = False Then
                            fumbleretainer = hraw(322)
                        End If
                    Case 2
                        If hLB2injured = False Then
                            fumbleretainer = hraw(329)
                        End If
                    Case 3
                        If hLB3injured = False Then
                            fumbleretainer = hraw(336)
                        End If
                    Case 4
                        If hLB4injured = False Then
                            fumbleretainer = hraw(343)
                        End If
                    Case 5
                        If hLB5injured = False Then
                            fumbleretainer = hraw(350)
                        End If
                    Case Else
                        If hLB6injured = False Then
                            fumbleretainer = hraw(357)
                        End If
                End Select
            Loop
            ' Excluded entries are matched by text and rerolled. After the fourth reroll, whatever
            ' was drawn is kept.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                ' Clearing lets the reroll run. The excluded name is dropped before the coin flip
                ' is even made, so it cannot survive as the result.
                fumbleretainer = ""
                ' First home reroll; it draws from all six slots again and can repeat the excluded
                ' name.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' All four entries are read on every test, since Or does not short-circuit. A match
            ' with any of them, on text alone, sends the pick into another reroll.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                fumbleretainer = ""
                ' Second home reroll, reached after two excluded picks in a row: 1/36 with one
                ' excluded name among six uninjured linebackers.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Third home test. Like the others, it compares against hraw entries only, never
            ' against kickreturner, which is assigned afterwards.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                fumbleretainer = ""
                ' Third home reroll, reached with chance 1/216 in the one-excluded-of-six case.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Last home test. An excluded name that survives the fourth reroll still faces the
            ' coin flip and is replaced half the time. So in the one-excluded-of-six case it ends
            ' up credited with chance 1/7776 × 1/2 = 1/15552.
            If fumbleretainer = hraw(427) Or fumbleretainer = hraw(428) Or fumbleretainer = hraw(429) Or fumbleretainer = hraw(433) Then
                fumbleretainer = ""
                ' The final home reroll. Its name stands unless the coin flip below replaces it.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If hLB1injured = False Then
                                fumbleretainer = hraw(322)
                            End If
                        Case 2
                            If hLB2injured = False Then
                                fumbleretainer = hraw(329)
                            End If
                        Case 3
                            If hLB3injured = False Then
                                fumbleretainer = hraw(336)
                            End If
                        Case 4
                            If hLB4injured = False Then
                                fumbleretainer = hraw(343)
                            End If
                        Case 5
                            If hLB5injured = False Then
                                fumbleretainer = hraw(350)
                            End If
                        Case Else
                            If hLB6injured = False Then
                                fumbleretainer = hraw(357)
                            End If
                    End Select
                Loop
            End If
        Else
            ' Needs at least one uninjured visiting linebacker to end.
            Do Until fumbleretainer <> ""
                ' Visiting-side pick with the same fresh roll per pass and the same requirement of
                ' an uninjured linebacker.
                fumbledice = Dice.Next(1, 7)
                Select Case fumbledice
                    Case 1
                        ' vLB1injured gates vraw(322), mirroring the home pairing. An empty or
                        ' Nothing entry keeps the loop rolling here too.
                        If vLB1injured = False Then
                            fumbleretainer = vraw(322)
                        End If
                    Case 2
                        If vLB2injured = False Then
                            fumbleretainer = vraw(329)
                        End If
                    Case 3
                        If vLB3injured = False Then
                            fumbleretainer = vraw(336)
                        End If
                    Case 4
                        If vLB4injured = False Then
                            fumbleretainer = vraw(343)
                        End If
                    Case 5
                        If vLB5injured = False Then
                            fumbleretainer = vraw(350)
                        End If
                    Case Else
                        If vLB6injured = False Then
                            fumbleretainer = vraw(357)
                        End If
                End Select
            Loop
            ' Same exclusions as the home branch, checked against the visiting roster's entries.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                ' Cleared so the reroll below starts; as on the home side, the excluded name is
                ' not kept.
                fumbleretainer = ""
                ' First visiting reroll, drawing from all six visiting slots again.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Second visiting test; it reads all four vraw entries whatever the first comparison
            ' gives.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Third visiting test, reached only after three excluded visiting picks in a row.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
            ' Final visiting test. A name that is still excluded after the fourth reroll stands
            ' unless the coin flip below replaces it.
            If fumbleretainer = vraw(427) Or fumbleretainer = vraw(428) Or fumbleretainer = vraw(429) Or fumbleretainer = vraw(433) Then
                fumbleretainer = ""
                ' Last visiting reroll; no further exclusion test follows it.
                Do Until fumbleretainer <> ""
                    fumbledice = Dice.Next(1, 7)
                    Select Case fumbledice
                        Case 1
                            If vLB1injured = False Then
                                fumbleretainer = vraw(322)
                            End If
                        Case 2
                            If vLB2injured = False Then
                                fumbleretainer = vraw(329)
                            End If
                        Case 3
                            If vLB3injured = False Then
                                fumbleretainer = vraw(336)
                            End If
                        Case 4
                            If vLB4injured = False Then
                                fumbleretainer = vraw(343)
                            End If
                        Case 5
                            If vLB5injured = False Then
                                fumbleretainer = vraw(350)
                            End If
                        Case Else
                            If vLB6injured = False Then
                                fumbleretainer = vraw(357)
                            End If
                    End Select
                Loop
            End If
        End If


        ' Random.Next(1, 3) yields 1 or 2, so the kick returner gets the credit half the time,
        ' whichever roster the linebacker came from.
        Dim lat2 As Integer = Dice.Next(1, 3)
        ' When lat2 is 2 the linebacker pick stands. With six uninjured linebackers and no
        ' excluded names, each is credited with chance 1/2 × 1/6 = 1/12. If kickreturner is empty,
        ' fumbleretainer ends empty, because nothing after the assignment tests it.
        If lat2 = 1 Then
            ' This overwrite happens after the excluded-entry checks, so kickreturner is never
            ' compared against those entries. No injury flag is consulted for it, and the
            ' linebacker drawn above is discarded.
            fumbleretainer = kickreturner
        End If


    End Sub

End Class
