Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler rebuilds every starter field for one team. When saveisV is True it uses vraw,
    ''' otherwise hraw. Both branches run the same positions in the same order with the same
    ''' formulas, so a change in one branch must be copied into the other. Each position clears
    ''' SortMachine, adds one row per named player with a score in column 1, sorts descending, and
    ''' reads names from column 0 of the top rows.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Cleardepth runs once per click, before the branch is chosen, so it applies the same way
        ' whichever roster is being ranked.
        Cleardepth()
        ' This clear is the only one ahead of the QB pass in either branch. Without it, rows left
        ' from an earlier click would join the QB ranking.
        SortMachine.Rows.Clear()
        ' deepval holds one candidate's score between its formula and Rows.Add. The formulas mix
        ' Integer, Decimal and Double terms, and assigning the result to this Decimal means column
        ' 1 gets a Decimal from every formula pass.
        Dim deepval As Decimal
        deepval = 0
        Dim curval As Decimal
        curval = 0
        Dim ot As Decimal
        ot = 0
        ' The flag picks one of the two string arrays for the whole click. Both branches write the
        ' same QB, RB, WR, DB, KOS, P, DL, LB, K, KR, PR and OL fields, so the form shows one
        ' roster's starters at a time, and the other roster's earlier picks are overwritten.
        If saveisV = True Then
            Dim sc As Integer
            sc = 0
            Dim b As Decimal
            ' b is Decimal, so adding it to the CInt term keeps the sum exact before the tenths
            ' term is added.
            b = 0
            'qbs first
            If vraw(28).Length > 1 Then
                ' The grade bonus is 3 for "A" and 1 for "B". Any other value adds nothing.
                If vraw(30) = "A" Then
                    b = 3
                ElseIf vraw(30) = "B" Then
                    b = 1
                End If
                ' In VB "/" is always floating division, so CInt(vraw(31)) / 10 keeps its
                ' fraction: 85 / 10 is 8.5, not 8. For example, 7 with grade "A" and 85 gives 7 +
                ' 3 + 8.5 = 18.5.
                deepval = (CInt(vraw(29)) + b) + (CInt(vraw(31)) / 10)
                ' Column 0 gets the name and column 1 the score. Every later pass uses the same
                ' two-column row shape, and every starter field is read from column 0 after a sort
                ' on column 1.
                SortMachine.Rows.Add(vraw(28), deepval)
            End If
            ' b must go back to 0 before each QB. Otherwise one QB's grade bonus would carry over
            ' to the next QB who has neither an "A" nor a "B".
            b = 0
            ' Second QB slot, eight elements after the first. Each QB slot keeps the name at
            ' offset 0, the whole-number term at +1, the grade at +2 and the tenths term at +3.
            ' For example, 6 with grade "B" and 70 gives 6 + 1 + 7 = 14.
            If vraw(36).Length > 1 Then
                If vraw(38) = "A" Then
                    b = 3
                ElseIf vraw(38) = "B" Then
                    b = 1
                End If
                deepval = (CInt(vraw(37)) + b) + (CInt(vraw(39)) / 10)
                SortMachine.Rows.Add(vraw(36), deepval)
            End If
            b = 0
            ' Third QB slot at 44. The grade test compares against the exact strings "A" and "B",
            ' so a grade such as "a" or "A " adds nothing.
            If vraw(44).Length > 1 Then
                If vraw(46) = "A" Then
                    b = 3
                ElseIf vraw(46) = "B" Then
                    b = 1
                End If
                deepval = (CInt(vraw(45)) + b) + (CInt(vraw(47)) / 10)
                SortMachine.Rows.Add(vraw(44), deepval)
            End If
            b = 0
            ' Fourth QB slot at 52. No slot past this one is read by the QB pass, so at most four
            ' rows compete for the single QB field.
            If vraw(52).Length > 1 Then
                If vraw(54) = "A" Then
                    b = 3
                ElseIf vraw(54) = "B" Then
                    b = 1
                End If
                deepval = (CInt(vraw(53)) + b) + (CInt(vraw(55)) / 10)
                SortMachine.Rows.Add(vraw(52), deepval)
            End If

            ' No later pass in this branch reads b, so this last reset only keeps it at its
            ' starting value.
            b = 0

            ' Sorting column 1 descending puts the best score on row 0, so the starter fields read
            ' rows in rank order.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            ' In VB, Nothing = "" is True, so an unset top cell also shows "(none)". Only the top
            ' row is tested.
            If SortMachine.Item(0, 0).Value = "" Then
                ' The replacement is written into the grid cell itself, and the next line copies
                ' it from there, so QBstarter1 shows "(none)" rather than an empty box. A real
                ' candidate's name has more than one character, so it never matches "".
                SortMachine.Item(0, 0).Value = "(none)"
            End If
            ' QB fills a single field, so no padding follows.
            QBstarter1.Text = SortMachine.Item(0, 0).Value
            'rbs
            deepval = 0
            curval = 0
            ot = 0
            ' Each position starts from an empty grid. Without this clear, the QB rows would join
            ' the RB ranking.
            SortMachine.Rows.Clear()
            ' sc counts the rows actually added, so the padding below knows how many "(none)" rows
            ' are missing.
            sc = 0
            ' RB candidates come from 13 slots, 60 through 192 in steps of 11. A name of zero or
            ' one character fails Length > 1, so that slot adds no row and does not count toward
            ' sc.
            If vraw(60).Length > 1 Then
                ' The first five backs (slots 60, 71, 82, 93, 104, 11 apart) get a bonus or
                ' penalty from the element five after the name, measured from 70. For example, 8
                ' with 85 gives 8 + (85 - 70) / 10 = 9.5, while 8 with 62 gives 8 - 0.8 = 7.2.
                deepval = (CInt(vraw(61)) + ((CInt(vraw(65)) - 70) / 10))
                SortMachine.Rows.Add(vraw(60), deepval)
                ' sc rises only for rows actually added. With three qualifying backs it ends at 3,
                ' and the padding loop after the sort adds nothing.
                sc = sc + 1
            End If
            ' Second back slot at 71, with its score element at 72 and its adjustment element at
            ' 76, the same +1 and +5 offsets as slot 60. For example, 9 with 70 gives 9 + 0 = 9.
            If vraw(71).Length > 1 Then
                deepval = CInt(vraw(72)) + ((CInt(vraw(76)) - 70) / 10)
                SortMachine.Rows.Add(vraw(71), deepval)
                sc = sc + 1
            End If
            ' Slot 82 reads 83 and 87. An adjustment element below 70 lowers the score. For
            ' example, 6 with 50 gives 6 - 2 = 4.
            If vraw(82).Length > 1 Then
                deepval = CInt(vraw(83)) + ((CInt(vraw(87)) - 70) / 10)
                SortMachine.Rows.Add(vraw(82), deepval)
                sc = sc + 1
            End If
            ' Slot 93 reads 94 and 98. CInt throws InvalidCastException on an empty or non-numeric
            ' string, so a named back here needs both elements filled for the click to finish.
            If vraw(93).Length > 1 Then
                deepval = CInt(vraw(94)) + ((CInt(vraw(98)) - 70) / 10)
                SortMachine.Rows.Add(vraw(93), deepval)
                sc = sc + 1
            End If
            ' Slot 104 is the last of the five backs that use the -70 adjustment. The next slot,
            ' 115, starts the group scored on one element.
            If vraw(104).Length > 1 Then
                deepval = CInt(vraw(105)) + ((CInt(vraw(109)) - 70) / 10)
                SortMachine.Rows.Add(vraw(104), deepval)
                sc = sc + 1
            End If
            If vraw(115).Length > 1 Then
                ' Slots 115 to 192 score on the element after the name alone, with no -70 term.
                ' They share one sort with the first five, so a change to either formula changes
                ' which group supplies the starters.
                deepval = CInt(vraw(116))
                SortMachine.Rows.Add(vraw(115), deepval)
                sc = sc + 1
            End If
            ' Slot 126 scores on 127 alone. For example, 9 here ties a slot-71 back who scores 9
            ' with 70, and the grid's sort decides their order.
            If vraw(126).Length > 1 Then
                deepval = CInt(vraw(127))
                SortMachine.Rows.Add(vraw(126), deepval)
                sc = sc + 1
            End If
            If vraw(137).Length > 1 Then
                deepval = CInt(vraw(138))
                SortMachine.Rows.Add(vraw(137), deepval)
                sc = sc + 1
            End If
            ' Slot 148 reads 149. CInt rounds a fractional string such as "7.5" to a whole number
            ' before it joins the ranking.
            If vraw(148).Length > 1 Then
                deepval = CInt(vraw(149))
                SortMachine.Rows.Add(vraw(148), deepval)
                sc = sc + 1
            End If
            If vraw(159).Length > 1 Then
                deepval = CInt(vraw(160))
                SortMachine.Rows.Add(vraw(159), deepval)
                sc = sc + 1
            End If
            If vraw(170).Length > 1 Then
                deepval = CInt(vraw(171))
                SortMachine.Rows.Add(vraw(170), deepval)
                sc = sc + 1
            End If
            If vraw(181).Length > 1 Then
                deepval = CInt(vraw(182))
                SortMachine.Rows.Add(vraw(181), deepval)
                sc = sc + 1
            End If
            ' Slot 192 is the last of the 13 RB candidates, and its score element is 193. Up to 13
            ' rows can compete for the two RB fields.
            If vraw(192).Length > 1 Then
                deepval = CInt(vraw(193))
                SortMachine.Rows.Add(vraw(192), deepval)
                sc = sc + 1
            End If

            ' After this sort, rows 0 and 1 hold the two highest scores among the backs added
            ' above.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            ' When the top row is empty it becomes "(none)" and one more "(none)" row supplies the
            ' second starter. Setting sc to 2 stops the loop below from adding more.
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                sc = 2
            End If
            ' Padding up to two rows gives Item(0, 1) a row to read. The padding is added after
            ' the sort, so "(none)" rows always sit below every real player. This holds even when
            ' a player's score is below 0.0, as the -70 term can make it.
            While sc < 2
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' RBstarter1 and RBstarter2 are read later by the kick-return and punt-return passes.
            ' Those passes take 4 off any candidate whose name matches either text.
            RBstarter1.Text = SortMachine.Item(0, 0).Value
            RBstarter2.Text = SortMachine.Item(0, 1).Value

            'wrs
            deepval = 0
            curval = 0
            ot = 0
            ' Clearing here drops the RB rows, including any "(none)" padding, before receivers
            ' are ranked.
            SortMachine.Rows.Clear()
            sc = 0
            ' The WR pass reuses the RB slots. The first five score on the element five after the
            ' name, the same one that adjusts their RB score. The same name can therefore be
            ' picked at both RB and WR.
            If vraw(60).Length > 1 Then
                ' The first five slots add CDec of the element five after the name directly as the
                ' score. For example, 85 there puts the back at 85, above a later-slot receiver
                ' scoring 7.45, so these five rank above the others unless that element is small.
                SortMachine.Rows.Add(vraw(60), CDec(vraw(65)))
                sc = sc + 1
            End If
            If vraw(71).Length > 1 Then
                ' Slot 71 ranks on 76. CDec keeps any fraction in that element, unlike the CInt
                ' used for the same element in the RB pass.
                SortMachine.Rows.Add(vraw(71), CDec(vraw(76)))
                sc = sc + 1
            End If
            If vraw(82).Length > 1 Then
                SortMachine.Rows.Add(vraw(82), CDec(vraw(87)))
                sc = sc + 1
            End If
            If vraw(93).Length > 1 Then
                SortMachine.Rows.Add(vraw(93), CDec(vraw(98)))
                sc = sc + 1
            End If
            ' Slot 104 is the last of the five backs ranked this way, reading 109.
            If vraw(104).Length > 1 Then
                SortMachine.Rows.Add(vraw(104), CDec(vraw(109)))
                sc = sc + 1
            End If

            If vraw(115).Length > 1 Then
                ' The element six after the name is checked for empty first because CInt("")
                ' throws InvalidCastException. For example, 7 and 45 give 7 + 45 / 100 = 7.45, and
                ' 7 with an empty element gives 7.
                If vraw(121) <> "" Then
                    deepval = CInt(vraw(120)) + (CInt(vraw(121)) / 100)
                Else
                    deepval = CInt(vraw(120))
                End If
                ' These rows share one sort with the first five backs. A score built on the
                ' element five after the name is compared directly with one built on the element
                ' five places later.
                SortMachine.Rows.Add(vraw(115), deepval)
                sc = sc + 1
            End If
            ' Slot 126 reads 131 for the whole part and 132 for hundredths. For example, 5 and 90
            ' give 5.9.
            If vraw(126).Length > 1 Then
                If vraw(132) <> "" Then
                    deepval = CInt(vraw(131)) + (CInt(vraw(132)) / 100)
                Else
                    deepval = CInt(vraw(131))
                End If
                SortMachine.Rows.Add(vraw(126), deepval)
                sc = sc + 1
            End If

            If vraw(137).Length > 1 Then
                ' Slot 137 reads 142 and 143. Only the hundredths element is checked for empty, so
                ' the whole-number element must hold a number whenever the name is set.
                If vraw(143) <> "" Then
                    deepval = CInt(vraw(142)) + (CInt(vraw(143)) / 100)
                Else
                    deepval = CInt(vraw(142))
                End If
                SortMachine.Rows.Add(vraw(137), deepval)
                sc = sc + 1
            End If

            ' Slot 148 reads 153 and 154. A value of 100 or more in the hundredths element adds a
            ' whole point or more. For example, 6 and 150 give 7.5.
            If vraw(148).Length > 1 Then
                If vraw(154) <> "" Then
                    deepval = CInt(vraw(153)) + (CInt(vraw(154)) / 100)
                Else
                    deepval = CInt(vraw(153))
                End If
                SortMachine.Rows.Add(vraw(148), deepval)
                sc = sc + 1
            End If
            If vraw(159).Length > 1 Then
                ' Slot 159 reads 164 and 165, keeping the +5 and +6 offsets of the group.
                If vraw(165) <> "" Then
                    deepval = CInt(vraw(164)) + (CInt(vraw(165)) / 100)
                Else
                    deepval = CInt(vraw(164))
                End If
                SortMachine.Rows.Add(vraw(159), deepval)
                sc = sc + 1
            End If
            If vraw(170).Length > 1 Then
                ' Slot 170 reads 175 and 176. An empty 176 gives just the whole part, so 175 = 8
                ' scores 8.
                If vraw(176) <> "" Then
                    deepval = CInt(vraw(175)) + (CInt(vraw(176)) / 100)
                Else
                    deepval = CInt(vraw(175))
                End If
                SortMachine.Rows.Add(vraw(170), deepval)
                sc = sc + 1
            End If
            If vraw(181).Length > 1 Then
                ' Slot 181 reads 186 and 187.
                If vraw(187) <> "" Then
                    deepval = CInt(vraw(186)) + (CInt(vraw(187)) / 100)
                Else
                    deepval = CInt(vraw(186))
                End If

                SortMachine.Rows.Add(vraw(181), deepval)
                sc = sc + 1
            End If
            If vraw(192).Length > 1 Then
                ' Slot 192 is the last receiver candidate and reads 197 and 198. Up to 13 rows
                ' compete for three WR fields.
                If vraw(198) <> "" Then
                    deepval = CInt(vraw(197)) + (CInt(vraw(198)) / 100)
                Else
                    deepval = CInt(vraw(197))
                End If
                SortMachine.Rows.Add(vraw(192), deepval)
                sc = sc + 1
            End If

            ' Rows 0 to 2 after this descending sort become the three WR fields.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            ' When nobody qualifies, two more "(none)" rows fill the second and third WR fields.
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                sc = 3
            End If

            ' Padding up to three rows gives Item(0, 2) a row to read. Because the rows are added
            ' after the sort, "(none)" stays below every real receiver.
            While sc < 3
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' Together with the two RB texts, these three are the five names the return passes
            ' check. A player picked at both RB and WR matches two texts, but the penalty is a
            ' fixed -4 assignment, so it is not applied twice.
            WRstarter1.Text = SortMachine.Item(0, 0).Value
            WRstarter2.Text = SortMachine.Item(0, 1).Value
            WRstarter3.Text = SortMachine.Item(0, 2).Value

            'dbs
            deepval = 0
            curval = 0
            ot = 0
            sc = 0
            ' The DB pass starts from an empty grid and sc at 0, so only DB rows are ranked and
            ' padded.
            SortMachine.Rows.Clear()
            If vraw(268).Length > 1 Then
                ' DB slots are 268 to 313, 9 apart. The score is CInt of the element after the
                ' name, plus the third element / 100, plus the second / 200. For example, 6, 50
                ' and 80 give 6 + 0.8 + 0.25 = 7.05. CInt rounds halves to even ("6.5" gives 6,
                ' "7.5" gives 8), while CDec keeps the fraction.
                deepval = CInt(vraw(269)) + (CDec(vraw(271)) / 100) + (CDec(vraw(270)) / 200)
                SortMachine.Rows.Add(vraw(268), deepval)
                sc = sc + 1
            End If
            ' Slot 277 reads 278 whole through CInt, 280 in hundredths and 279 in two-hundredths.
            ' For example, 7, 40 and 90 give 7 + 0.9 + 0.2 = 8.1.
            If vraw(277).Length > 1 Then
                deepval = CInt(vraw(278)) + (CDec(vraw(280)) / 100) + (CDec(vraw(279)) / 200)
                SortMachine.Rows.Add(vraw(277), deepval)
                sc = sc + 1
            End If
            ' Slot 286 reads 287, 289 and 288. CDec throws on an empty string just as CInt does,
            ' so a named DB needs all three elements filled.
            If vraw(286).Length > 1 Then
                deepval = CInt(vraw(287)) + (CDec(vraw(289)) / 100) + (CDec(vraw(288)) / 200)
                SortMachine.Rows.Add(vraw(286), deepval)
                sc = sc + 1
            End If
            If vraw(295).Length > 1 Then
                deepval = CInt(vraw(296)) + (CDec(vraw(298)) / 100) + (CDec(vraw(297)) / 200)
                SortMachine.Rows.Add(vraw(295), deepval)
                sc = sc + 1
            End If
            ' Slot 304 reads 305, 307 and 306. The hundredths and two-hundredths terms only move a
            ' DB within one whole step of the CInt term, unless they reach 100 or more.
            If vraw(304).Length > 1 Then
                deepval = CInt(vraw(305)) + (CDec(vraw(307)) / 100) + (CDec(vraw(306)) / 200)
                SortMachine.Rows.Add(vraw(304), deepval)
                sc = sc + 1
            End If
            ' Slot 313 is the sixth and last DB candidate, so six candidates compete for four
            ' fields.
            If vraw(313).Length > 1 Then
                deepval = CInt(vraw(314)) + (CDec(vraw(316)) / 100) + (CDec(vraw(315)) / 200)
                SortMachine.Rows.Add(vraw(313), deepval)
                sc = sc + 1
            End If

            ' Rows 0 to 3 after this sort become the four DB fields.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                sc = 4
            End If
            ' Four DB fields are read, so the list is padded to four rows after the sort.
            While sc < 4
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' These four texts are the set that both return passes check by name equality before
            ' applying the -4.
            DBstarter1.Text = SortMachine.Item(0, 0).Value
            DBstarter2.Text = SortMachine.Item(0, 1).Value
            DBstarter3.Text = SortMachine.Item(0, 2).Value
            DBstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            ' The kickoff pass starts from an empty grid. No counter is kept because only row 0 is
            ' read.
            SortMachine.Rows.Clear()
            'KOS
            If vraw(223).Length > 1 And vraw(229).Length > 0 Then
                SortMachine.Rows.Add(vraw(223), CDec(vraw(229)))
            End If
            ' Slot 232 ranks on 238. VB's And evaluates both sides, and the second test skips a
            ' kicker whose element is empty, so CDec never receives an empty string.
            If vraw(232).Length > 1 And vraw(238).Length > 0 Then
                SortMachine.Rows.Add(vraw(232), CDec(vraw(238)))
            End If
            If vraw(241).Length > 1 And vraw(247).Length > 0 Then
                SortMachine.Rows.Add(vraw(241), CDec(vraw(247)))
            End If
            If vraw(250).Length > 1 And vraw(256).Length > 0 Then
                SortMachine.Rows.Add(vraw(250), CDec(vraw(256)))
            End If
            If vraw(259).Length > 1 And vraw(265).Length > 0 Then
                SortMachine.Rows.Add(vraw(259), CDec(vraw(265)))
            End If
            ' With one field to fill, only row 0 of this sort matters, and the number of kickers
            ' added does not change which row is read.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            ' KOS, P and K each fill a single field, so no padding follows these passes.
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"

            End If
            ' KOS, P and K all draw names from the same five slots, 223 to 259, and no pass
            ' excludes earlier picks, so one player can fill all three fields.
            KOSstarter1.Text = SortMachine.Item(0, 0).Value


            deepval = 0
            curval = 0
            ot = 0
            ' The punter pass needs its own clear, because the KOS rows would otherwise be ranked
            ' with the punt values.
            SortMachine.Rows.Clear()
            ' Punters come from the same kicker slots and are ranked on the element after the
            ' name.
            If vraw(223).Length > 1 Then
                ' Unlike the KOS pass, there is no empty check on the element after the name, so a
                ' named slot needs that element filled for CDec to succeed.
                SortMachine.Rows.Add(vraw(223), CDec(vraw(224)))
            End If
            If vraw(232).Length > 1 Then
                SortMachine.Rows.Add(vraw(232), CDec(vraw(233)))
            End If
            If vraw(241).Length > 1 Then
                SortMachine.Rows.Add(vraw(241), CDec(vraw(242)))
            End If
            If vraw(250).Length > 1 Then
                SortMachine.Rows.Add(vraw(250), CDec(vraw(251)))
            End If
            If vraw(259).Length > 1 Then
                SortMachine.Rows.Add(vraw(259), CDec(vraw(260)))
            End If
            ' Row 0 after this sort is the single punter.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"

            End If
            ' Pstarter1 gets the top name, or "(none)" when the top cell was empty.
            Pstarter1.Text = SortMachine.Item(0, 0).Value

            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            sc = 0
            ' DL candidates are six slots, 364 to 399, and each runs through the formula explained
            ' below.
            If vraw(364).Length > 1 Then
                ' DL slots are 364 to 399, 7 apart. The score is CInt of the second element, plus
                ' the third / 2, plus the first / 100. For example, 60, 5 and 4 give 5 + 2 + 0.6 =
                ' 7.6.
                deepval = CInt(vraw(366)) + (CDec(vraw(367)) / 2) + (CDec(vraw(365)) / 100)
                SortMachine.Rows.Add(vraw(364), deepval)
                sc = sc + 1
            End If
            ' Slot 371 reads 373 whole, 374 halved and 372 in hundredths. For example, 55, 6 and 3
            ' give 6 + 1.5 + 0.55 = 8.05.
            If vraw(371).Length > 1 Then
                deepval = CInt(vraw(373)) + (CDec(vraw(374)) / 2) + (CDec(vraw(372)) / 100)
                SortMachine.Rows.Add(vraw(371), deepval)
                sc = sc + 1
            End If
            ' CInt applies only to the middle element. The halved and hundredths terms use CDec
            ' and keep their fractions, so "3.5" in the halved element adds 1.75.
            If vraw(378).Length > 1 Then
                deepval = CInt(vraw(380)) + (CDec(vraw(381)) / 2) + (CDec(vraw(379)) / 100)
                SortMachine.Rows.Add(vraw(378), deepval)
                sc = sc + 1
            End If
            If vraw(385).Length > 1 Then
                deepval = CInt(vraw(387)) + (CDec(vraw(388)) / 2) + (CDec(vraw(386)) / 100)
                SortMachine.Rows.Add(vraw(385), deepval)
                sc = sc + 1
            End If
            If vraw(392).Length > 1 Then
                deepval = CInt(vraw(394)) + (CDec(vraw(395)) / 2) + (CDec(vraw(393)) / 100)
                SortMachine.Rows.Add(vraw(392), deepval)
                sc = sc + 1
            End If
            ' Slot 399 is the sixth DL candidate and reads 401, 402 and 400. Six candidates
            ' compete for four fields.
            If vraw(399).Length > 1 Then
                deepval = CInt(vraw(401)) + (CDec(vraw(402)) / 2) + (CDec(vraw(400)) / 100)
                SortMachine.Rows.Add(vraw(399), deepval)
                sc = sc + 1
            End If
            ' Rows 0 to 3 after this sort become the four DL fields, with padding below when fewer
            ' than four linemen qualify.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                sc = 4
            End If
            While sc < 4
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' The DL texts are not checked by either return pass, so a DL name is never penalized
            ' there.
            DLstarter1.Text = SortMachine.Item(0, 0).Value
            DLstarter2.Text = SortMachine.Item(0, 1).Value
            DLstarter3.Text = SortMachine.Item(0, 2).Value
            DLstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            ' The LB pass clears the grid and resets sc before any linebacker row, as every
            ' multi-field pass does.
            SortMachine.Rows.Clear()
            sc = 0
            'l-backer
            If vraw(322).Length > 1 Then
                ' LB slots are 322 to 357, 7 apart. The shape matches the DL score, except the
                ' element after the name is added whole instead of / 100, so it outweighs the
                ' other two. For example, 60, 5 and 4 give 5 + 2 + 60 = 67.
                deepval = CInt(vraw(324)) + (CDec(vraw(325)) / 2) + (CDec(vraw(323)))
                SortMachine.Rows.Add(vraw(322), deepval)
                sc = sc + 1
            End If
            ' Slot 329 reads 330 whole, 331 whole through CInt and 332 halved. For example, 70, 4
            ' and 2 give 4 + 1 + 70 = 75.
            If vraw(329).Length > 1 Then
                deepval = CInt(vraw(331)) + (CDec(vraw(332)) / 2) + (CDec(vraw(330)))
                SortMachine.Rows.Add(vraw(329), deepval)
                sc = sc + 1
            End If
            ' Slot 336 reads 337, 338 and 339. A change of 1 in 337 moves the score as much as a
            ' change of 1 in the CInt term, and twice as much as a change of 1 in 339.
            If vraw(336).Length > 1 Then
                deepval = CInt(vraw(338)) + (CDec(vraw(339)) / 2) + (CDec(vraw(337)))
                SortMachine.Rows.Add(vraw(336), deepval)
                sc = sc + 1
            End If
            If vraw(343).Length > 1 Then
                deepval = CInt(vraw(345)) + (CDec(vraw(346)) / 2) + (CDec(vraw(344)))
                SortMachine.Rows.Add(vraw(343), deepval)
                sc = sc + 1
            End If
            If vraw(350).Length > 1 Then
                deepval = CInt(vraw(352)) + (CDec(vraw(353)) / 2) + (CDec(vraw(351)))
                SortMachine.Rows.Add(vraw(350), deepval)
                sc = sc + 1
            End If
            ' Slot 357 is the last LB candidate and reads 358, 359 and 360.
            If vraw(357).Length > 1 Then
                deepval = CInt(vraw(359)) + (CDec(vraw(360)) / 2) + (CDec(vraw(358)))
                SortMachine.Rows.Add(vraw(357), deepval)
                sc = sc + 1
            End If

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                sc = 4
            End If
            While sc < 4
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' Rows 0 to 3 fill the LB fields, and padded rows show "(none)".
            LBstarter1.Text = SortMachine.Item(0, 0).Value
            LBstarter2.Text = SortMachine.Item(0, 1).Value
            LBstarter3.Text = SortMachine.Item(0, 2).Value
            LBstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            ' The kicker pass clears the punter rows and ranks the same five slots on a weighted
            ' sum.
            SortMachine.Rows.Clear()
            'kicker
            'special weight for more valuable kicking performance

            If vraw(223).Length > 1 And vraw(228).Length > 0 Then
                ' A kicker is skipped when the element five after the name is empty. The score is
                ' 5 × the second element + 3 × the third + the fourth + the fifth. For example, 4,
                ' 6, 8 and 10 give 20 + 18 + 8 + 10 = 56.
                deepval = (CDec(vraw(225)) * 5) + (CDec(vraw(226)) * 3) + CDec(vraw(227)) + CDec(vraw(228))
                SortMachine.Rows.Add(vraw(223), deepval)
            End If
            ' Slot 232 is skipped when 237 is empty. 234 counts five times, 235 three times, and
            ' 236 and 237 once each.
            If vraw(232).Length > 1 And vraw(237).Length > 0 Then
                deepval = (CDec(vraw(234)) * 5) + (CDec(vraw(235)) * 3) + CDec(vraw(236)) + CDec(vraw(237))
                SortMachine.Rows.Add(vraw(232), deepval)
            End If
            ' Slot 241 reads 243 to 246. Only the last of the four terms is checked for empty, so
            ' the other three must hold numbers whenever this one does.
            If vraw(241).Length > 1 And vraw(246).Length > 0 Then
                deepval = (CDec(vraw(243)) * 5) + (CDec(vraw(244)) * 3) + CDec(vraw(245)) + CDec(vraw(246))
                SortMachine.Rows.Add(vraw(241), deepval)
            End If
            If vraw(250).Length > 1 And vraw(255).Length > 0 Then
                deepval = (CDec(vraw(252)) * 5) + (CDec(vraw(253)) * 3) + CDec(vraw(254)) + CDec(vraw(255))
                SortMachine.Rows.Add(vraw(250), deepval)
            End If
            ' Slot 259 reads 261 to 264. For example, 1, 2, 3 and 4 give 5 + 6 + 3 + 4 = 18.
            If vraw(259).Length > 1 And vraw(264).Length > 0 Then
                deepval = (CDec(vraw(261)) * 5) + (CDec(vraw(262)) * 3) + CDec(vraw(263)) + CDec(vraw(264))
                SortMachine.Rows.Add(vraw(259), deepval)
            End If
            ' The highest weighted sum lands on row 0 and becomes the kicker.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
            End If
            ' Kstarter1 gets row 0. A kicker who led the KOS or P ranking can also appear here.
            Kstarter1.Text = SortMachine.Item(0, 0).Value

            deepval = 0
            curval = 0
            ot = 0
            ' The kick-return pass starts from an empty grid, because it builds one list from
            ' three groups of slots.
            SortMachine.Rows.Clear()
            'k-returns

            deepval = 0
            ' Return slots are 203 to 218, 5 apart. They score on the element after the name with
            ' no penalty, since they are not compared with other starter fields.
            If vraw(203).Length > 1 Then
                SortMachine.Rows.Add(vraw(203), CDec(vraw(204)))
            End If
            If vraw(208).Length > 1 Then
                ' Slot 208 ranks on 209. These rows share one sort with the DB and back rows added
                ' below, so their raw values compete directly with penalized scores.
                SortMachine.Rows.Add(vraw(208), CDec(vraw(209)))
            End If
            If vraw(213).Length > 1 Then
                SortMachine.Rows.Add(vraw(213), CDec(vraw(214)))
            End If
            ' Slot 218 is the fourth return slot and ranks on 219.
            If vraw(218).Length > 1 Then
                SortMachine.Rows.Add(vraw(218), CDec(vraw(219)))
            End If

            'first dbs

            If vraw(268).Length > 1 Then
                ' This penalty compares against the DB starter fields filled above, so this pass
                ' must run after the DB pass. The match is exact string equality on the name. A DB
                ' who already starts loses 4. For example, vraw(273) = 6 scores 2 for a starter
                ' and 6 for anyone else.
                If vraw(268) = DBstarter1.Text Or vraw(268) = DBstarter2.Text Or vraw(268) = DBstarter3.Text Or vraw(268) = DBstarter4.Text Then
                    ' The assignment sets -4 rather than subtracting, so a name that matches
                    ' several DB fields still loses only 4.
                    deepval = -4
                End If
                ' deepval is either -4 or 0 at this point, and the return value is added onto it.
                deepval = deepval + CDec(vraw(273))
                ' Slot 268 is added whether or not it was penalized. For example, a starter with
                ' 273 = 3 is ranked at -1.
                SortMachine.Rows.Add(vraw(268), deepval)
            End If
            ' Resetting after each candidate keeps one player's -4 from carrying into the next
            ' player's score.
            deepval = 0
            ' Slot 277 uses 282, five after the name, for kick returns.
            If vraw(277).Length > 1 Then
                If vraw(277) = DBstarter1.Text Or vraw(277) = DBstarter2.Text Or vraw(277) = DBstarter3.Text Or vraw(277) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(282))
                SortMachine.Rows.Add(vraw(277), deepval)
            End If
            deepval = 0
            ' Slot 286 uses 291. The reset after the previous candidate means a non-starter here
            ' starts from 0.
            If vraw(286).Length > 1 Then
                If vraw(286) = DBstarter1.Text Or vraw(286) = DBstarter2.Text Or vraw(286) = DBstarter3.Text Or vraw(286) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(291))
                SortMachine.Rows.Add(vraw(286), deepval)
            End If
            deepval = 0
            If vraw(295).Length > 1 Then
                If vraw(295) = DBstarter1.Text Or vraw(295) = DBstarter2.Text Or vraw(295) = DBstarter3.Text Or vraw(295) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(300))
                SortMachine.Rows.Add(vraw(295), deepval)
            End If
            deepval = 0
            If vraw(304).Length > 1 Then
                If vraw(304) = DBstarter1.Text Or vraw(304) = DBstarter2.Text Or vraw(304) = DBstarter3.Text Or vraw(304) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(309))
                SortMachine.Rows.Add(vraw(304), deepval)
            End If
            deepval = 0
            ' Slot 313 uses 318. It is the last DB candidate for kick returns.
            If vraw(313).Length > 1 Then
                If vraw(313) = DBstarter1.Text Or vraw(313) = DBstarter2.Text Or vraw(313) = DBstarter3.Text Or vraw(313) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(318))
                SortMachine.Rows.Add(vraw(313), deepval)
            End If

            deepval = 0
            If vraw(115).Length > 1 Then
                ' Slots 115 to 192 are penalized when they already start at WR or RB. Those fields
                ' are filled in the RB and WR passes, so this pass depends on running after both.
                ' These slots use the element seven after the name for kick returns.
                If vraw(115) = WRstarter1.Text Or vraw(115) = WRstarter2.Text Or vraw(115) = WRstarter3.Text Or vraw(115) = RBstarter1.Text Or vraw(115) = RBstarter2.Text Then
                    ' A back picked at both RB and WR matches two texts, yet the score still drops
                    ' by exactly 4.
                    deepval = -4
                End If
                ' Slot 115 uses 122, seven after the name, which is the element the WR pass does
                ' not read.
                deepval = deepval + CDec(vraw(122))
                SortMachine.Rows.Add(vraw(115), deepval)
            End If

            deepval = 0
            If vraw(126).Length > 1 Then
                ' For example, slot 126 as WRstarter2 with 133 = 5 scores 1, while a bench back
                ' with 3 scores 3 and ranks above.
                If vraw(126) = WRstarter1.Text Or vraw(126) = WRstarter2.Text Or vraw(126) = WRstarter3.Text Or vraw(126) = RBstarter1.Text Or vraw(126) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(133))
                SortMachine.Rows.Add(vraw(126), deepval)
            End If
            deepval = 0
            If vraw(137).Length > 1 Then
                If vraw(137) = WRstarter1.Text Or vraw(137) = WRstarter2.Text Or vraw(137) = WRstarter3.Text Or vraw(137) = RBstarter1.Text Or vraw(137) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(144))
                SortMachine.Rows.Add(vraw(137), deepval)
            End If
            deepval = 0
            If vraw(148).Length > 1 Then
                If vraw(148) = WRstarter1.Text Or vraw(148) = WRstarter2.Text Or vraw(148) = WRstarter3.Text Or vraw(148) = RBstarter1.Text Or vraw(148) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(155))
                SortMachine.Rows.Add(vraw(148), deepval)
            End If
            deepval = 0
            ' Slot 159 uses 166. A name matches only when it is equal to a starter text, so
            ' "(none)" in an RB or WR field matches no real name here.
            If vraw(159).Length > 1 Then
                If vraw(159) = WRstarter1.Text Or vraw(159) = WRstarter2.Text Or vraw(159) = WRstarter3.Text Or vraw(159) = RBstarter1.Text Or vraw(159) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(166))
                SortMachine.Rows.Add(vraw(159), deepval)
            End If
            deepval = 0
            If vraw(170).Length > 1 Then
                If vraw(170) = WRstarter1.Text Or vraw(170) = WRstarter2.Text Or vraw(170) = WRstarter3.Text Or vraw(170) = RBstarter1.Text Or vraw(170) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(177))
                SortMachine.Rows.Add(vraw(170), deepval)
            End If
            deepval = 0
            If vraw(181).Length > 1 Then
                If vraw(181) = WRstarter1.Text Or vraw(181) = WRstarter2.Text Or vraw(181) = WRstarter3.Text Or vraw(181) = RBstarter1.Text Or vraw(181) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(188))
                SortMachine.Rows.Add(vraw(181), deepval)
            End If
            deepval = 0
            ' Slot 192 is the last of the later back slots and uses 199.
            If vraw(192).Length > 1 Then
                If vraw(192) = WRstarter1.Text Or vraw(192) = WRstarter2.Text Or vraw(192) = WRstarter3.Text Or vraw(192) = RBstarter1.Text Or vraw(192) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(199))
                SortMachine.Rows.Add(vraw(192), deepval)
            End If
            deepval = 0
            If vraw(60).Length > 1 Then
                ' The first five backs are checked against the same five starter fields and also
                ' use the element seven after the name.
                If vraw(60) = RBstarter1.Text Or vraw(60) = RBstarter2.Text Or vraw(60) = WRstarter1.Text Or vraw(60) = WRstarter2.Text Or vraw(60) = WRstarter3.Text Then
                    ' The same -4 assignment applies here, so a back among the first five who
                    ' starts at RB and WR loses 4, not 8.
                    deepval = -4
                End If
                ' Slot 60 uses 67, seven after the name, matching the offset used by slots 115 to
                ' 192.
                deepval = deepval + CDec(vraw(67))
                SortMachine.Rows.Add(vraw(60), deepval)
            End If
            deepval = 0
            If vraw(71).Length > 1 Then
                If vraw(71) = RBstarter1.Text Or vraw(71) = RBstarter2.Text Or vraw(71) = WRstarter1.Text Or vraw(71) = WRstarter2.Text Or vraw(71) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(78))
                SortMachine.Rows.Add(vraw(71), deepval)
            End If
            deepval = 0
            ' Slot 82 uses 89. The checks run in RB-then-WR order here, and WR-then-RB for the
            ' later slots, but Or gives the same result either way.
            If vraw(82).Length > 1 Then
                If vraw(82) = RBstarter1.Text Or vraw(82) = RBstarter2.Text Or vraw(82) = WRstarter1.Text Or vraw(82) = WRstarter2.Text Or vraw(82) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(89))
                SortMachine.Rows.Add(vraw(82), deepval)
            End If
            deepval = 0
            If vraw(93).Length > 1 Then
                If vraw(93) = RBstarter1.Text Or vraw(93) = RBstarter2.Text Or vraw(93) = WRstarter1.Text Or vraw(93) = WRstarter2.Text Or vraw(93) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(100))
                SortMachine.Rows.Add(vraw(93), deepval)
            End If
            deepval = 0
            ' Slot 104 is the last candidate of the kick-return list, which can hold up to 4 + 6 +
            ' 13 = 23 rows for two fields.
            If vraw(104).Length > 1 Then
                If vraw(104) = RBstarter1.Text Or vraw(104) = RBstarter2.Text Or vraw(104) = WRstarter1.Text Or vraw(104) = WRstarter2.Text Or vraw(104) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(111))
                SortMachine.Rows.Add(vraw(104), deepval)
            End If
            deepval = 0

            ' Return slots, DBs and backs/receivers are ranked together in one sort. The -4 only
            ' moves a starter down the list and never removes them. For example, a starting DB at
            ' 9 still scores 5 and can beat a bench player at 4.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

            ' When the top row is empty, one extra "(none)" row is added so that Item(0, 1) below
            ' has a row to read.
            If SortMachine.Item(0, 0).Value = "" Then
                ' The top cell becomes "(none)" and feeds KRstarter1, and the added row feeds
                ' KRstarter2.
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
            End If
            ' The punt-return pass checks only the DB, RB and WR texts, not these, so the same
            ' player can fill both kick-return and punt-return fields.
            KRstarter1.Text = SortMachine.Item(0, 0).Value
            KRstarter2.Text = SortMachine.Item(0, 1).Value

            deepval = 0
            curval = 0
            ot = 0
            ' Clearing drops every kick-return row, so punt returns are ranked on their own
            ' elements only.
            SortMachine.Rows.Clear()
            ' deepval is reset again for the same reason as in the kick-return pass, because the
            ' first DB candidate adds onto it.
            deepval = 0
            ' Punt returns use the same candidates and the same -4 penalty as kick returns, but
            ' read different elements. Return slots use the element two after the name, DB slots
            ' the sixth, and back/receiver slots the eighth.
            If vraw(203).Length > 1 Then
                ' Slot 203 ranks on 205 for punt returns, one element past its kick-return value
                ' at 204.
                SortMachine.Rows.Add(vraw(203), CDec(vraw(205)))
            End If
            If vraw(208).Length > 1 Then
                SortMachine.Rows.Add(vraw(208), CDec(vraw(210)))
            End If
            If vraw(213).Length > 1 Then
                SortMachine.Rows.Add(vraw(213), CDec(vraw(215)))
            End If
            If vraw(218).Length > 1 Then
                SortMachine.Rows.Add(vraw(218), CDec(vraw(220)))
            End If
            'first dbs

            If vraw(268).Length > 1 Then
                ' Same DB-field check as the kick-return pass, and the DB texts have not changed
                ' since then.
                If vraw(268) = DBstarter1.Text Or vraw(268) = DBstarter2.Text Or vraw(268) = DBstarter3.Text Or vraw(268) = DBstarter4.Text Then
                    deepval = -4
                End If
                ' 274 is six after the name, one past the 273 used for kick returns.
                deepval = deepval + CDec(vraw(274))
                SortMachine.Rows.Add(vraw(268), deepval)
            End If
            deepval = 0
            If vraw(277).Length > 1 Then
                If vraw(277) = DBstarter1.Text Or vraw(277) = DBstarter2.Text Or vraw(277) = DBstarter3.Text Or vraw(277) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(283))
                SortMachine.Rows.Add(vraw(277), deepval)
            End If
            deepval = 0
            If vraw(286).Length > 1 Then
                If vraw(286) = DBstarter1.Text Or vraw(286) = DBstarter2.Text Or vraw(286) = DBstarter3.Text Or vraw(286) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(292))
                SortMachine.Rows.Add(vraw(286), deepval)
            End If
            deepval = 0
            If vraw(295).Length > 1 Then
                If vraw(295) = DBstarter1.Text Or vraw(295) = DBstarter2.Text Or vraw(295) = DBstarter3.Text Or vraw(295) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(301))
                SortMachine.Rows.Add(vraw(295), deepval)
            End If
            deepval = 0
            ' Slot 304 uses 310 for punt returns.
            If vraw(304).Length > 1 Then
                If vraw(304) = DBstarter1.Text Or vraw(304) = DBstarter2.Text Or vraw(304) = DBstarter3.Text Or vraw(304) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(310))
                SortMachine.Rows.Add(vraw(304), deepval)
            End If
            deepval = 0
            If vraw(313).Length > 1 Then
                If vraw(313) = DBstarter1.Text Or vraw(313) = DBstarter2.Text Or vraw(313) = DBstarter3.Text Or vraw(313) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(319))
                SortMachine.Rows.Add(vraw(313), deepval)
            End If

            deepval = 0
            ' The later back slots get the same five-name check as in the kick-return pass.
            If vraw(115).Length > 1 Then
                If vraw(115) = WRstarter1.Text Or vraw(115) = WRstarter2.Text Or vraw(115) = WRstarter3.Text Or vraw(115) = RBstarter1.Text Or vraw(115) = RBstarter2.Text Then
                    deepval = -4
                End If
                ' Slot 115 uses 123, eight after the name.
                deepval = deepval + CDec(vraw(123))
                SortMachine.Rows.Add(vraw(115), deepval)
            End If

            deepval = 0
            If vraw(126).Length > 1 Then
                If vraw(126) = WRstarter1.Text Or vraw(126) = WRstarter2.Text Or vraw(126) = WRstarter3.Text Or vraw(126) = RBstarter1.Text Or vraw(126) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(134))
                SortMachine.Rows.Add(vraw(126), deepval)
            End If
            deepval = 0
            If vraw(137).Length > 1 Then
                If vraw(137) = WRstarter1.Text Or vraw(137) = WRstarter2.Text Or vraw(137) = WRstarter3.Text Or vraw(137) = RBstarter1.Text Or vraw(137) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(145))
                SortMachine.Rows.Add(vraw(137), deepval)
            End If
            deepval = 0
            If vraw(148).Length > 1 Then
                If vraw(148) = WRstarter1.Text Or vraw(148) = WRstarter2.Text Or vraw(148) = WRstarter3.Text Or vraw(148) = RBstarter1.Text Or vraw(148) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(156))
                SortMachine.Rows.Add(vraw(148), deepval)
            End If
            deepval = 0
            If vraw(159).Length > 1 Then
                If vraw(159) = WRstarter1.Text Or vraw(159) = WRstarter2.Text Or vraw(159) = WRstarter3.Text Or vraw(159) = RBstarter1.Text Or vraw(159) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(167))
                SortMachine.Rows.Add(vraw(159), deepval)
            End If
            deepval = 0
            If vraw(170).Length > 1 Then
                If vraw(170) = WRstarter1.Text Or vraw(170) = WRstarter2.Text Or vraw(170) = WRstarter3.Text Or vraw(170) = RBstarter1.Text Or vraw(170) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(178))
                SortMachine.Rows.Add(vraw(170), deepval)
            End If
            deepval = 0
            If vraw(181).Length > 1 Then
                If vraw(181) = WRstarter1.Text Or vraw(181) = WRstarter2.Text Or vraw(181) = WRstarter3.Text Or vraw(181) = RBstarter1.Text Or vraw(181) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(189))
                SortMachine.Rows.Add(vraw(181), deepval)
            End If
            deepval = 0
            If vraw(192).Length > 1 Then
                If vraw(192) = WRstarter1.Text Or vraw(192) = WRstarter2.Text Or vraw(192) = WRstarter3.Text Or vraw(192) = RBstarter1.Text Or vraw(192) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(200))
                SortMachine.Rows.Add(vraw(192), deepval)
            End If
            deepval = 0
            ' The first five backs keep the RB-then-WR check order used in the kick-return pass.
            If vraw(60).Length > 1 Then
                If vraw(60) = RBstarter1.Text Or vraw(60) = RBstarter2.Text Or vraw(60) = WRstarter1.Text Or vraw(60) = WRstarter2.Text Or vraw(60) = WRstarter3.Text Then
                    deepval = -4
                End If
                ' Slot 60 uses 68, one past the 67 read for kick returns.
                deepval = deepval + CDec(vraw(68))
                SortMachine.Rows.Add(vraw(60), deepval)
            End If
            deepval = 0
            If vraw(71).Length > 1 Then
                If vraw(71) = RBstarter1.Text Or vraw(71) = RBstarter2.Text Or vraw(71) = WRstarter1.Text Or vraw(71) = WRstarter2.Text Or vraw(71) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(79))
                SortMachine.Rows.Add(vraw(71), deepval)
            End If
            deepval = 0
            If vraw(82).Length > 1 Then
                If vraw(82) = RBstarter1.Text Or vraw(82) = RBstarter2.Text Or vraw(82) = WRstarter1.Text Or vraw(82) = WRstarter2.Text Or vraw(82) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(90))
                SortMachine.Rows.Add(vraw(82), deepval)
            End If
            deepval = 0
            If vraw(93).Length > 1 Then
                If vraw(93) = RBstarter1.Text Or vraw(93) = RBstarter2.Text Or vraw(93) = WRstarter1.Text Or vraw(93) = WRstarter2.Text Or vraw(93) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(101))
                SortMachine.Rows.Add(vraw(93), deepval)
            End If
            deepval = 0
            If vraw(104).Length > 1 Then
                If vraw(104) = RBstarter1.Text Or vraw(104) = RBstarter2.Text Or vraw(104) = WRstarter1.Text Or vraw(104) = WRstarter2.Text Or vraw(104) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(vraw(112))
                SortMachine.Rows.Add(vraw(104), deepval)
            End If
            deepval = 0
            ' Return slots, DBs and backs are ranked together, and rows 0 and 1 become the punt
            ' returners.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
            End If
            ' PRstarter1 and PRstarter2 are the last return fields written, and only the O-line
            ' pass follows.
            PRstarter1.Text = SortMachine.Item(0, 0).Value
            PRstarter2.Text = SortMachine.Item(0, 1).Value

            'o-line
            deepval = 0
            curval = 0
            ot = 0
            sc = 0
            ' The O-line pass starts from an empty grid and sc at 0. Eight slots compete for five
            ' fields.
            SortMachine.Rows.Clear()
            If vraw(469).Length > 1 Then
                ' O-line slots are 469 to 504, 5 apart. The score is 10 minus the two elements
                ' after the name, so lower values rank higher. For example, 2 and 3 give 5, and 6
                ' and 7 give -3.
                deepval = 10 - CInt(vraw(470)) - CInt(vraw(471))
                SortMachine.Rows.Add(vraw(469), deepval)
                sc = sc + 1
            End If
            ' Slot 474 reads 475 and 476. For example, 1 and 4 give 5, tying a lineman with 2 and
            ' 3.
            If vraw(474).Length > 1 Then
                deepval = 10 - CInt(vraw(475)) - CInt(vraw(476))
                SortMachine.Rows.Add(vraw(474), deepval)
                sc = sc + 1
            End If
            ' Slot 479 reads 480 and 481. CInt throws on an empty element, so a named lineman
            ' needs both filled.
            If vraw(479).Length > 1 Then
                deepval = 10 - CInt(vraw(480)) - CInt(vraw(481))
                SortMachine.Rows.Add(vraw(479), deepval)
                sc = sc + 1
            End If
            If vraw(484).Length > 1 Then
                deepval = 10 - CInt(vraw(485)) - CInt(vraw(486))
                SortMachine.Rows.Add(vraw(484), deepval)
                sc = sc + 1
            End If
            If vraw(489).Length > 1 Then
                deepval = 10 - CInt(vraw(490)) - CInt(vraw(491))
                SortMachine.Rows.Add(vraw(489), deepval)
                sc = sc + 1
            End If
            If vraw(494).Length > 1 Then
                deepval = 10 - CInt(vraw(495)) - CInt(vraw(496))
                SortMachine.Rows.Add(vraw(494), deepval)
                sc = sc + 1
            End If
            If vraw(499).Length > 1 Then
                deepval = 10 - CInt(vraw(500)) - CInt(vraw(501))
                SortMachine.Rows.Add(vraw(499), deepval)
                sc = sc + 1
            End If
            ' Slot 504 is the eighth O-line candidate and reads 505 and 506.
            If vraw(504).Length > 1 Then
                deepval = 10 - CInt(vraw(505)) - CInt(vraw(506))
                SortMachine.Rows.Add(vraw(504), deepval)
                sc = sc + 1
            End If

            ' Descending order puts the lowest pair sums first, because each sum is subtracted
            ' from 10.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                ' Setting sc to 5 means the padding loop adds nothing more, since the top row and
                ' four added rows already give five.
                sc = 5
            End If
            ' Padding up to five rows comes after the sort, so "(none)" rows stay below even a
            ' real lineman scoring -3.
            While sc < 5
                SortMachine.Rows.Add("(none)", 0.0)
                sc = sc + 1
            End While
            ' Rows 0 to 4 fill the five O-line fields. For example, with three linemen, OLstarter4
            ' and OLstarter5 show "(none)".
            OLstarter1.Text = SortMachine.Item(0, 0).Value
            OLstarter2.Text = SortMachine.Item(0, 1).Value
            OLstarter3.Text = SortMachine.Item(0, 2).Value
            OLstarter4.Text = SortMachine.Item(0, 3).Value
            OLstarter5.Text = SortMachine.Item(0, 4).Value

            deepval = 0
            curval = 0
            ot = 0
            ' CalcRatings runs only after every starter field for this roster has been set.
            CalcRatings()

        Else
            ' The hraw branch mirrors the vraw branch step for step, with gr playing the role of
            ' sc. Its QB pass relies on the clear at the top of the handler.
            Dim b As Decimal
            b = 0
            ' The hraw QB slots are the same 28, 36, 44 and 52 with the same offsets. The bonus
            ' values 3 and 1 must stay in step with the vraw pass.
            If hraw(28).Length > 1 Then
                If hraw(30) = "A" Then
                    b = 3
                ElseIf hraw(30) = "B" Then
                    b = 1
                End If
                ' For example, hraw(29) = 5, grade "A" and hraw(31) = 90 give 5 + 3 + 9 = 17.
                deepval = (CInt(hraw(29)) + b) + (CInt(hraw(31)) / 10)
                SortMachine.Rows.Add(hraw(28), deepval)
            End If
            b = 0
            If hraw(36).Length > 1 Then
                If hraw(38) = "A" Then
                    b = 3
                ElseIf hraw(38) = "B" Then
                    b = 1
                End If
                deepval = (CInt(hraw(37)) + b) + (CInt(hraw(39)) / 10)
                SortMachine.Rows.Add(hraw(36), deepval)
            End If
            b = 0
            If hraw(44).Length > 1 Then
                If hraw(46) = "A" Then
                    b = 3
                ElseIf hraw(46) = "B" Then
                    b = 1
                End If
                deepval = (CInt(hraw(45)) + b) + (CInt(hraw(47)) / 10)
                SortMachine.Rows.Add(hraw(44), deepval)
            End If
            b = 0
            If hraw(52).Length > 1 Then
                If hraw(54) = "A" Then
                    b = 3
                ElseIf hraw(54) = "B" Then
                    b = 1
                End If
                deepval = (CInt(hraw(53)) + b) + (CInt(hraw(55)) / 10)
                SortMachine.Rows.Add(hraw(52), deepval)
            End If

            b = 0

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
            End If
            ' QBstarter1 is the same control the vraw branch writes, so the last click decides
            ' which roster it shows.
            QBstarter1.Text = SortMachine.Item(0, 0).Value
            'rbs
            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            Dim gr As Integer
            gr = 0
            ' The thirteen hraw RB slots are 60 to 192 in steps of 11, and the first five use the
            ' -70 adjustment.
            If hraw(60).Length > 1 Then
                ' This uses the same formula as the vraw pass: 8 with 85 gives 9.5.
                deepval = (CInt(hraw(61)) + ((CInt(hraw(65)) - 70) / 10))
                SortMachine.Rows.Add(hraw(60), deepval)
                gr = gr + 1
            End If
            If hraw(71).Length > 1 Then
                ' For example, hraw slot 71 with 7 and 90 gives 7 + 2 = 9.
                deepval = CInt(hraw(72)) + ((CInt(hraw(76)) - 70) / 10)
                SortMachine.Rows.Add(hraw(71), deepval)
                gr = gr + 1
            End If
            If hraw(82).Length > 1 Then
                deepval = CInt(hraw(83)) + ((CInt(hraw(87)) - 70) / 10)
                SortMachine.Rows.Add(hraw(82), deepval)
                gr = gr + 1
            End If
            If hraw(93).Length > 1 Then
                deepval = CInt(hraw(94)) + ((CInt(hraw(98)) - 70) / 10)
                SortMachine.Rows.Add(hraw(93), deepval)
                gr = gr + 1
            End If
            If hraw(104).Length > 1 Then
                deepval = CInt(hraw(105)) + ((CInt(hraw(109)) - 70) / 10)
                SortMachine.Rows.Add(hraw(104), deepval)
                gr = gr + 1
            End If
            If hraw(115).Length > 1 Then
                ' Slots 115 to 192 score on the element after the name alone, matching the vraw
                ' pass.
                deepval = CInt(hraw(116))
                SortMachine.Rows.Add(hraw(115), deepval)
                gr = gr + 1
            End If
            If hraw(126).Length > 1 Then
                deepval = CInt(hraw(127))
                SortMachine.Rows.Add(hraw(126), deepval)
                gr = gr + 1
            End If
            If hraw(137).Length > 1 Then
                deepval = CInt(hraw(138))
                SortMachine.Rows.Add(hraw(137), deepval)
                gr = gr + 1
            End If
            If hraw(148).Length > 1 Then
                deepval = CInt(hraw(149))
                SortMachine.Rows.Add(hraw(148), deepval)
                gr = gr + 1
            End If
            If hraw(159).Length > 1 Then
                deepval = CInt(hraw(160))
                SortMachine.Rows.Add(hraw(159), deepval)
                gr = gr + 1
            End If
            If hraw(170).Length > 1 Then
                deepval = CInt(hraw(171))
                SortMachine.Rows.Add(hraw(170), deepval)
                gr = gr + 1
            End If
            If hraw(181).Length > 1 Then
                deepval = CInt(hraw(182))
                SortMachine.Rows.Add(hraw(181), deepval)
                gr = gr + 1
            End If
            If hraw(192).Length > 1 Then
                deepval = CInt(hraw(193))
                SortMachine.Rows.Add(hraw(192), deepval)
                gr = gr + 1
            End If

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 2
            End If
            While gr < 2
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' These two texts feed the hraw return passes' penalty check, as in the vraw branch.
            RBstarter1.Text = SortMachine.Item(0, 0).Value
            RBstarter2.Text = SortMachine.Item(0, 1).Value

            'wrs
            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            gr = 0
            ' The first five hraw slots rank on the element five after the name, as in the vraw WR
            ' pass.
            If hraw(60).Length > 1 Then
                SortMachine.Rows.Add(hraw(60), CDec(hraw(65)))
                gr = gr + 1
            End If
            If hraw(71).Length > 1 Then
                SortMachine.Rows.Add(hraw(71), CDec(hraw(76)))
                gr = gr + 1
            End If
            If hraw(82).Length > 1 Then
                SortMachine.Rows.Add(hraw(82), CDec(hraw(87)))
                gr = gr + 1
            End If
            If hraw(93).Length > 1 Then
                SortMachine.Rows.Add(hraw(93), CDec(hraw(98)))
                gr = gr + 1
            End If
            If hraw(104).Length > 1 Then
                SortMachine.Rows.Add(hraw(104), CDec(hraw(109)))
                gr = gr + 1
            End If

            If hraw(115).Length > 1 Then
                ' CInt("") throws InvalidCastException, so the element is checked for empty first,
                ' as in the vraw pass.
                If hraw(121) <> "" Then
                    ' For example, 8 and 5 give 8 + 0.05 = 8.05.
                    deepval = CInt(hraw(120)) + (CInt(hraw(121)) / 100)
                Else
                    deepval = CInt(hraw(120))
                End If
                SortMachine.Rows.Add(hraw(115), deepval)
                gr = gr + 1
            End If
            If hraw(126).Length > 1 Then
                If hraw(132) <> "" Then
                    deepval = CInt(hraw(131)) + (CInt(hraw(132)) / 100)
                Else
                    deepval = CInt(hraw(131))
                End If
                SortMachine.Rows.Add(hraw(126), deepval)
                gr = gr + 1
            End If

            If hraw(137).Length > 1 Then
                If hraw(143) <> "" Then
                    deepval = CInt(hraw(142)) + (CInt(hraw(143)) / 100)
                Else
                    deepval = CInt(hraw(142))
                End If
                SortMachine.Rows.Add(hraw(137), deepval)
                gr = gr + 1
            End If

            If hraw(148).Length > 1 Then
                If hraw(154) <> "" Then
                    deepval = CInt(hraw(153)) + (CInt(hraw(154)) / 100)
                Else
                    deepval = CInt(hraw(153))
                End If
                SortMachine.Rows.Add(hraw(148), deepval)
                gr = gr + 1
            End If
            If hraw(159).Length > 1 Then
                If hraw(165) <> "" Then
                    deepval = CInt(hraw(164)) + (CInt(hraw(165)) / 100)
                Else
                    deepval = CInt(hraw(164))
                End If
                SortMachine.Rows.Add(hraw(159), deepval)
                gr = gr + 1
            End If
            If hraw(170).Length > 1 Then
                If hraw(176) <> "" Then
                    deepval = CInt(hraw(175)) + (CInt(hraw(176)) / 100)
                Else
                    deepval = CInt(hraw(175))
                End If
                SortMachine.Rows.Add(hraw(170), deepval)
                gr = gr + 1
            End If
            If hraw(181).Length > 1 Then
                If hraw(187) <> "" Then
                    deepval = CInt(hraw(186)) + (CInt(hraw(187)) / 100)
                Else
                    deepval = CInt(hraw(186))
                End If

                SortMachine.Rows.Add(hraw(181), deepval)
                gr = gr + 1
            End If
            If hraw(192).Length > 1 Then
                If hraw(198) <> "" Then
                    deepval = CInt(hraw(197)) + (CInt(hraw(198)) / 100)
                Else
                    deepval = CInt(hraw(197))
                End If
                SortMachine.Rows.Add(hraw(192), deepval)
                gr = gr + 1
            End If

            ' Rows 0 to 2 become the WR fields, and the same padding rules as the vraw pass
            ' follow.
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 3
            End If

            While gr < 3
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' These three texts, with the RB texts, are the names the hraw return passes penalize.
            WRstarter1.Text = SortMachine.Item(0, 0).Value
            WRstarter2.Text = SortMachine.Item(0, 1).Value
            WRstarter3.Text = SortMachine.Item(0, 2).Value

            'dbs
            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            gr = 0
            If hraw(268).Length > 1 Then
                ' For example, hraw(269) = 5, hraw(270) = 20 and hraw(271) = 60 give 5 + 0.6 + 0.1
                ' = 5.7.
                deepval = CInt(hraw(269)) + (CDec(hraw(271)) / 100) + (CDec(hraw(270)) / 200)
                SortMachine.Rows.Add(hraw(268), deepval)
                gr = gr + 1
            End If
            If hraw(277).Length > 1 Then
                deepval = CInt(hraw(278)) + (CDec(hraw(280)) / 100) + (CDec(hraw(279)) / 200)
                SortMachine.Rows.Add(hraw(277), deepval)
                gr = gr + 1
            End If
            If hraw(286).Length > 1 Then
                deepval = CInt(hraw(287)) + (CDec(hraw(289)) / 100) + (CDec(hraw(288)) / 200)
                SortMachine.Rows.Add(hraw(286), deepval)
                gr = gr + 1
            End If
            If hraw(295).Length > 1 Then
                deepval = CInt(hraw(296)) + (CDec(hraw(298)) / 100) + (CDec(hraw(297)) / 200)
                SortMachine.Rows.Add(hraw(295), deepval)
                gr = gr + 1
            End If
            If hraw(304).Length > 1 Then
                deepval = CInt(hraw(305)) + (CDec(hraw(307)) / 100) + (CDec(hraw(306)) / 200)
                SortMachine.Rows.Add(hraw(304), deepval)
                gr = gr + 1
            End If
            If hraw(313).Length > 1 Then
                deepval = CInt(hraw(314)) + (CDec(hraw(316)) / 100) + (CDec(hraw(315)) / 200)
                SortMachine.Rows.Add(hraw(313), deepval)
                gr = gr + 1
            End If

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 4
            End If
            While gr < 4
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' The four hraw DB texts are what the hraw return passes compare against.
            DBstarter1.Text = SortMachine.Item(0, 0).Value
            DBstarter2.Text = SortMachine.Item(0, 1).Value
            DBstarter3.Text = SortMachine.Item(0, 2).Value
            DBstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            'KOS
            If hraw(223).Length > 1 And hraw(229).Length > 0 Then
                SortMachine.Rows.Add(hraw(223), CDec(hraw(229)))
            End If
            If hraw(232).Length > 1 And hraw(238).Length > 0 Then
                SortMachine.Rows.Add(hraw(232), CDec(hraw(238)))
            End If
            If hraw(241).Length > 1 And hraw(247).Length > 0 Then
                SortMachine.Rows.Add(hraw(241), CDec(hraw(247)))
            End If
            If hraw(250).Length > 1 And hraw(256).Length > 0 Then
                SortMachine.Rows.Add(hraw(250), CDec(hraw(256)))
            End If
            If hraw(259).Length > 1 And hraw(265).Length > 0 Then
                SortMachine.Rows.Add(hraw(259), CDec(hraw(265)))
            End If
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"

            End If
            KOSstarter1.Text = SortMachine.Item(0, 0).Value


            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            ' As in the vraw punter pass, the element after the name is not checked for empty
            ' before CDec.
            If hraw(223).Length > 1 Then
                SortMachine.Rows.Add(hraw(223), CDec(hraw(224)))
            End If
            If hraw(232).Length > 1 Then
                SortMachine.Rows.Add(hraw(232), CDec(hraw(233)))
            End If
            If hraw(241).Length > 1 Then
                SortMachine.Rows.Add(hraw(241), CDec(hraw(242)))
            End If
            If hraw(250).Length > 1 Then
                SortMachine.Rows.Add(hraw(250), CDec(hraw(251)))
            End If
            If hraw(259).Length > 1 Then
                SortMachine.Rows.Add(hraw(259), CDec(hraw(260)))
            End If
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"

            End If
            Pstarter1.Text = SortMachine.Item(0, 0).Value

            deepval = 0
            curval = 0
            ot = 0
            gr = 0
            SortMachine.Rows.Clear()
            If hraw(364).Length > 1 Then
                ' For example, hraw(365) = 40, hraw(366) = 5 and hraw(367) = 2 give 5 + 1 + 0.4 =
                ' 6.4.
                deepval = CInt(hraw(366)) + (CDec(hraw(367)) / 2) + (CDec(hraw(365)) / 100)
                SortMachine.Rows.Add(hraw(364), deepval)
                gr = gr + 1
            End If
            If hraw(371).Length > 1 Then
                deepval = CInt(hraw(373)) + (CDec(hraw(374)) / 2) + (CDec(hraw(372)) / 100)
                SortMachine.Rows.Add(hraw(371), deepval)
                gr = gr + 1
            End If
            If hraw(378).Length > 1 Then
                deepval = CInt(hraw(380)) + (CDec(hraw(381)) / 2) + (CDec(hraw(379)) / 100)
                SortMachine.Rows.Add(hraw(378), deepval)
                gr = gr + 1
            End If
            If hraw(385).Length > 1 Then
                deepval = CInt(hraw(387)) + (CDec(hraw(388)) / 2) + (CDec(hraw(386)) / 100)
                SortMachine.Rows.Add(hraw(385), deepval)
                gr = gr + 1
            End If
            If hraw(392).Length > 1 Then
                deepval = CInt(hraw(394)) + (CDec(hraw(395)) / 2) + (CDec(hraw(393)) / 100)
                SortMachine.Rows.Add(hraw(392), deepval)
                gr = gr + 1
            End If
            If hraw(399).Length > 1 Then
                deepval = CInt(hraw(401)) + (CDec(hraw(402)) / 2) + (CDec(hraw(400)) / 100)
                SortMachine.Rows.Add(hraw(399), deepval)
                gr = gr + 1
            End If
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 4
            End If
            While gr < 4
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' Rows 0 to 3 become the DL fields. With two qualifying linemen, the loop adds two
            ' "(none)" rows.
            DLstarter1.Text = SortMachine.Item(0, 0).Value
            DLstarter2.Text = SortMachine.Item(0, 1).Value
            DLstarter3.Text = SortMachine.Item(0, 2).Value
            DLstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            gr = 0
            SortMachine.Rows.Clear()
            'l-backer
            If hraw(322).Length > 1 Then
                ' For example, hraw(323) = 50, hraw(324) = 3 and hraw(325) = 4 give 3 + 2 + 50 =
                ' 55.
                deepval = CInt(hraw(324)) + (CDec(hraw(325)) / 2) + (CDec(hraw(323)))
                ' The element after the name is added whole here, not / 100 as in the DL score.
                SortMachine.Rows.Add(hraw(322), deepval)
                gr = gr + 1
            End If
            If hraw(329).Length > 1 Then
                deepval = CInt(hraw(331)) + (CDec(hraw(332)) / 2) + (CDec(hraw(330)))
                SortMachine.Rows.Add(hraw(329), deepval)
                gr = gr + 1
            End If
            If hraw(336).Length > 1 Then
                deepval = CInt(hraw(338)) + (CDec(hraw(339)) / 2) + (CDec(hraw(337)))
                SortMachine.Rows.Add(hraw(336), deepval)
                gr = gr + 1
            End If
            If hraw(343).Length > 1 Then
                deepval = CInt(hraw(345)) + (CDec(hraw(346)) / 2) + (CDec(hraw(344)))
                SortMachine.Rows.Add(hraw(343), deepval)
                gr = gr + 1
            End If
            If hraw(350).Length > 1 Then
                deepval = CInt(hraw(352)) + (CDec(hraw(353)) / 2) + (CDec(hraw(351)))
                SortMachine.Rows.Add(hraw(350), deepval)
                gr = gr + 1
            End If
            If hraw(357).Length > 1 Then
                deepval = CInt(hraw(359)) + (CDec(hraw(360)) / 2) + (CDec(hraw(358)))
                SortMachine.Rows.Add(hraw(357), deepval)
                gr = gr + 1
            End If

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 4
            End If
            While gr < 4
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' Rows 0 to 3 fill the LB fields, with padding below as in the vraw pass.
            LBstarter1.Text = SortMachine.Item(0, 0).Value
            LBstarter2.Text = SortMachine.Item(0, 1).Value
            LBstarter3.Text = SortMachine.Item(0, 2).Value
            LBstarter4.Text = SortMachine.Item(0, 3).Value

            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            'kicker
            'special weight for more valuable kicking performance

            If hraw(223).Length > 1 And hraw(228).Length > 0 Then
                ' For example, 2, 4, 6 and 8 in hraw(225) to hraw(228) give 10 + 12 + 6 + 8 = 36.
                deepval = (CDec(hraw(225)) * 5) + (CDec(hraw(226)) * 3) + CDec(hraw(227)) + CDec(hraw(228))
                SortMachine.Rows.Add(hraw(223), deepval)
            End If
            If hraw(232).Length > 1 And hraw(237).Length > 0 Then
                deepval = (CDec(hraw(234)) * 5) + (CDec(hraw(235)) * 3) + CDec(hraw(236)) + CDec(hraw(237))
                SortMachine.Rows.Add(hraw(232), deepval)
            End If
            If hraw(241).Length > 1 And hraw(246).Length > 0 Then
                deepval = (CDec(hraw(243)) * 5) + (CDec(hraw(244)) * 3) + CDec(hraw(245)) + CDec(hraw(246))
                SortMachine.Rows.Add(hraw(241), deepval)
            End If
            If hraw(250).Length > 1 And hraw(255).Length > 0 Then
                deepval = (CDec(hraw(252)) * 5) + (CDec(hraw(253)) * 3) + CDec(hraw(254)) + CDec(hraw(255))
                SortMachine.Rows.Add(hraw(250), deepval)
            End If
            If hraw(259).Length > 1 And hraw(264).Length > 0 Then
                deepval = (CDec(hraw(261)) * 5) + (CDec(hraw(262)) * 3) + CDec(hraw(263)) + CDec(hraw(264))
                SortMachine.Rows.Add(hraw(259), deepval)
            End If
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
            End If
            Kstarter1.Text = SortMachine.Item(0, 0).Value

            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            'k-returns

            deepval = 0
            ' deepval is 0 here, so the first DB candidate below starts from 0 unless it is
            ' penalized.
            If hraw(203).Length > 1 Then
                SortMachine.Rows.Add(hraw(203), CDec(hraw(204)))
            End If
            If hraw(208).Length > 1 Then
                SortMachine.Rows.Add(hraw(208), CDec(hraw(209)))
            End If
            If hraw(213).Length > 1 Then
                SortMachine.Rows.Add(hraw(213), CDec(hraw(214)))
            End If
            If hraw(218).Length > 1 Then
                SortMachine.Rows.Add(hraw(218), CDec(hraw(219)))
            End If

            'first dbs

            If hraw(268).Length > 1 Then
                ' This pass must follow the hraw DB, WR and RB passes, because the -4 penalty
                ' compares against the starter fields they just filled.
                If hraw(268) = DBstarter1.Text Or hraw(268) = DBstarter2.Text Or hraw(268) = DBstarter3.Text Or hraw(268) = DBstarter4.Text Then
                    ' The -4 is assigned, not subtracted, so matching more than one DB field still
                    ' costs only 4.
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(273))
                SortMachine.Rows.Add(hraw(268), deepval)
            End If
            deepval = 0
            If hraw(277).Length > 1 Then
                If hraw(277) = DBstarter1.Text Or hraw(277) = DBstarter2.Text Or hraw(277) = DBstarter3.Text Or hraw(277) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(282))
                SortMachine.Rows.Add(hraw(277), deepval)
            End If
            deepval = 0
            If hraw(286).Length > 1 Then
                If hraw(286) = DBstarter1.Text Or hraw(286) = DBstarter2.Text Or hraw(286) = DBstarter3.Text Or hraw(286) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(291))
                SortMachine.Rows.Add(hraw(286), deepval)
            End If
            deepval = 0
            If hraw(295).Length > 1 Then
                If hraw(295) = DBstarter1.Text Or hraw(295) = DBstarter2.Text Or hraw(295) = DBstarter3.Text Or hraw(295) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(300))
                SortMachine.Rows.Add(hraw(295), deepval)
            End If
            deepval = 0
            If hraw(304).Length > 1 Then
                If hraw(304) = DBstarter1.Text Or hraw(304) = DBstarter2.Text Or hraw(304) = DBstarter3.Text Or hraw(304) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(309))
                SortMachine.Rows.Add(hraw(304), deepval)
            End If
            deepval = 0
            If hraw(313).Length > 1 Then
                If hraw(313) = DBstarter1.Text Or hraw(313) = DBstarter2.Text Or hraw(313) = DBstarter3.Text Or hraw(313) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(318))
                SortMachine.Rows.Add(hraw(313), deepval)
            End If

            deepval = 0
            If hraw(115).Length > 1 Then
                ' Slots 115 to 192 check the three WR and two RB texts. A match makes the score
                ' hraw(122) - 4 for this slot.
                If hraw(115) = WRstarter1.Text Or hraw(115) = WRstarter2.Text Or hraw(115) = WRstarter3.Text Or hraw(115) = RBstarter1.Text Or hraw(115) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(122))
                SortMachine.Rows.Add(hraw(115), deepval)
            End If

            deepval = 0
            If hraw(126).Length > 1 Then
                If hraw(126) = WRstarter1.Text Or hraw(126) = WRstarter2.Text Or hraw(126) = WRstarter3.Text Or hraw(126) = RBstarter1.Text Or hraw(126) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(133))
                SortMachine.Rows.Add(hraw(126), deepval)
            End If
            deepval = 0
            If hraw(137).Length > 1 Then
                If hraw(137) = WRstarter1.Text Or hraw(137) = WRstarter2.Text Or hraw(137) = WRstarter3.Text Or hraw(137) = RBstarter1.Text Or hraw(137) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(144))
                SortMachine.Rows.Add(hraw(137), deepval)
            End If
            deepval = 0
            If hraw(148).Length > 1 Then
                If hraw(148) = WRstarter1.Text Or hraw(148) = WRstarter2.Text Or hraw(148) = WRstarter3.Text Or hraw(148) = RBstarter1.Text Or hraw(148) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(155))
                SortMachine.Rows.Add(hraw(148), deepval)
            End If
            deepval = 0
            If hraw(159).Length > 1 Then
                If hraw(159) = WRstarter1.Text Or hraw(159) = WRstarter2.Text Or hraw(159) = WRstarter3.Text Or hraw(159) = RBstarter1.Text Or hraw(159) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(166))
                SortMachine.Rows.Add(hraw(159), deepval)
            End If
            deepval = 0
            If hraw(170).Length > 1 Then
                If hraw(170) = WRstarter1.Text Or hraw(170) = WRstarter2.Text Or hraw(170) = WRstarter3.Text Or hraw(170) = RBstarter1.Text Or hraw(170) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(177))
                SortMachine.Rows.Add(hraw(170), deepval)
            End If
            deepval = 0
            If hraw(181).Length > 1 Then
                If hraw(181) = WRstarter1.Text Or hraw(181) = WRstarter2.Text Or hraw(181) = WRstarter3.Text Or hraw(181) = RBstarter1.Text Or hraw(181) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(188))
                SortMachine.Rows.Add(hraw(181), deepval)
            End If
            deepval = 0
            If hraw(192).Length > 1 Then
                If hraw(192) = WRstarter1.Text Or hraw(192) = WRstarter2.Text Or hraw(192) = WRstarter3.Text Or hraw(192) = RBstarter1.Text Or hraw(192) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(199))
                SortMachine.Rows.Add(hraw(192), deepval)
            End If
            deepval = 0
            If hraw(60).Length > 1 Then
                ' For example, hraw(60) as RBstarter1 with hraw(67) = 7 scores 3.
                If hraw(60) = RBstarter1.Text Or hraw(60) = RBstarter2.Text Or hraw(60) = WRstarter1.Text Or hraw(60) = WRstarter2.Text Or hraw(60) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(67))
                SortMachine.Rows.Add(hraw(60), deepval)
            End If
            deepval = 0
            If hraw(71).Length > 1 Then
                If hraw(71) = RBstarter1.Text Or hraw(71) = RBstarter2.Text Or hraw(71) = WRstarter1.Text Or hraw(71) = WRstarter2.Text Or hraw(71) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(78))
                SortMachine.Rows.Add(hraw(71), deepval)
            End If
            deepval = 0
            If hraw(82).Length > 1 Then
                If hraw(82) = RBstarter1.Text Or hraw(82) = RBstarter2.Text Or hraw(82) = WRstarter1.Text Or hraw(82) = WRstarter2.Text Or hraw(82) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(89))
                SortMachine.Rows.Add(hraw(82), deepval)
            End If
            deepval = 0
            If hraw(93).Length > 1 Then
                If hraw(93) = RBstarter1.Text Or hraw(93) = RBstarter2.Text Or hraw(93) = WRstarter1.Text Or hraw(93) = WRstarter2.Text Or hraw(93) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(100))
                SortMachine.Rows.Add(hraw(93), deepval)
            End If
            deepval = 0
            If hraw(104).Length > 1 Then
                If hraw(104) = RBstarter1.Text Or hraw(104) = RBstarter2.Text Or hraw(104) = WRstarter1.Text Or hraw(104) = WRstarter2.Text Or hraw(104) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(111))
                SortMachine.Rows.Add(hraw(104), deepval)
            End If
            ' Resetting after the last candidate leaves deepval at 0 for the punt-return pass.
            deepval = 0
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
            End If
            ' Rows 0 and 1 after the sort become the two kick returners.
            KRstarter1.Text = SortMachine.Item(0, 0).Value
            KRstarter2.Text = SortMachine.Item(0, 1).Value

            deepval = 0
            curval = 0
            ot = 0
            SortMachine.Rows.Clear()
            deepval = 0
            ' Punt returns read hraw(205), hraw(210), hraw(215) and hraw(220), two after each
            ' return slot's name.
            If hraw(203).Length > 1 Then
                SortMachine.Rows.Add(hraw(203), CDec(hraw(205)))
            End If
            If hraw(208).Length > 1 Then
                SortMachine.Rows.Add(hraw(208), CDec(hraw(210)))
            End If
            If hraw(213).Length > 1 Then
                SortMachine.Rows.Add(hraw(213), CDec(hraw(215)))
            End If
            If hraw(218).Length > 1 Then
                SortMachine.Rows.Add(hraw(218), CDec(hraw(220)))
            End If
            'first dbs

            If hraw(268).Length > 1 Then
                If hraw(268) = DBstarter1.Text Or hraw(268) = DBstarter2.Text Or hraw(268) = DBstarter3.Text Or hraw(268) = DBstarter4.Text Then
                    deepval = -4
                End If
                ' hraw(274) is six after the name, the punt-return element for DB slots.
                deepval = deepval + CDec(hraw(274))
                SortMachine.Rows.Add(hraw(268), deepval)
            End If
            deepval = 0
            If hraw(277).Length > 1 Then
                If hraw(277) = DBstarter1.Text Or hraw(277) = DBstarter2.Text Or hraw(277) = DBstarter3.Text Or hraw(277) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(283))
                SortMachine.Rows.Add(hraw(277), deepval)
            End If
            deepval = 0
            If hraw(286).Length > 1 Then
                If hraw(286) = DBstarter1.Text Or hraw(286) = DBstarter2.Text Or hraw(286) = DBstarter3.Text Or hraw(286) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(292))
                SortMachine.Rows.Add(hraw(286), deepval)
            End If
            deepval = 0
            If hraw(295).Length > 1 Then
                If hraw(295) = DBstarter1.Text Or hraw(295) = DBstarter2.Text Or hraw(295) = DBstarter3.Text Or hraw(295) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(301))
                SortMachine.Rows.Add(hraw(295), deepval)
            End If
            deepval = 0
            If hraw(304).Length > 1 Then
                If hraw(304) = DBstarter1.Text Or hraw(304) = DBstarter2.Text Or hraw(304) = DBstarter3.Text Or hraw(304) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(310))
                SortMachine.Rows.Add(hraw(304), deepval)
            End If
            deepval = 0
            If hraw(313).Length > 1 Then
                If hraw(313) = DBstarter1.Text Or hraw(313) = DBstarter2.Text Or hraw(313) = DBstarter3.Text Or hraw(313) = DBstarter4.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(319))
                SortMachine.Rows.Add(hraw(313), deepval)
            End If

            deepval = 0
            If hraw(115).Length > 1 Then
                If hraw(115) = WRstarter1.Text Or hraw(115) = WRstarter2.Text Or hraw(115) = WRstarter3.Text Or hraw(115) = RBstarter1.Text Or hraw(115) = RBstarter2.Text Then
                    deepval = -4
                End If
                ' hraw(123) is eight after the name, the punt-return element for back slots.
                deepval = deepval + CDec(hraw(123))
                SortMachine.Rows.Add(hraw(115), deepval)
            End If

            deepval = 0
            If hraw(126).Length > 1 Then
                If hraw(126) = WRstarter1.Text Or hraw(126) = WRstarter2.Text Or hraw(126) = WRstarter3.Text Or hraw(126) = RBstarter1.Text Or hraw(126) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(134))
                SortMachine.Rows.Add(hraw(126), deepval)
            End If
            deepval = 0
            If hraw(137).Length > 1 Then
                If hraw(137) = WRstarter1.Text Or hraw(137) = WRstarter2.Text Or hraw(137) = WRstarter3.Text Or hraw(137) = RBstarter1.Text Or hraw(137) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(145))
                SortMachine.Rows.Add(hraw(137), deepval)
            End If
            deepval = 0
            If hraw(148).Length > 1 Then
                If hraw(148) = WRstarter1.Text Or hraw(148) = WRstarter2.Text Or hraw(148) = WRstarter3.Text Or hraw(148) = RBstarter1.Text Or hraw(148) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(156))
                SortMachine.Rows.Add(hraw(148), deepval)
            End If
            deepval = 0
            If hraw(159).Length > 1 Then
                If hraw(159) = WRstarter1.Text Or hraw(159) = WRstarter2.Text Or hraw(159) = WRstarter3.Text Or hraw(159) = RBstarter1.Text Or hraw(159) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(167))
                SortMachine.Rows.Add(hraw(159), deepval)
            End If
            deepval = 0
            If hraw(170).Length > 1 Then
                If hraw(170) = WRstarter1.Text Or hraw(170) = WRstarter2.Text Or hraw(170) = WRstarter3.Text Or hraw(170) = RBstarter1.Text Or hraw(170) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(178))
                SortMachine.Rows.Add(hraw(170), deepval)
            End If
            deepval = 0
            If hraw(181).Length > 1 Then
                If hraw(181) = WRstarter1.Text Or hraw(181) = WRstarter2.Text Or hraw(181) = WRstarter3.Text Or hraw(181) = RBstarter1.Text Or hraw(181) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(189))
                SortMachine.Rows.Add(hraw(181), deepval)
            End If
            deepval = 0
            If hraw(192).Length > 1 Then
                If hraw(192) = WRstarter1.Text Or hraw(192) = WRstarter2.Text Or hraw(192) = WRstarter3.Text Or hraw(192) = RBstarter1.Text Or hraw(192) = RBstarter2.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(200))
                SortMachine.Rows.Add(hraw(192), deepval)
            End If
            deepval = 0
            If hraw(60).Length > 1 Then
                If hraw(60) = RBstarter1.Text Or hraw(60) = RBstarter2.Text Or hraw(60) = WRstarter1.Text Or hraw(60) = WRstarter2.Text Or hraw(60) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(68))
                SortMachine.Rows.Add(hraw(60), deepval)
            End If
            deepval = 0
            If hraw(71).Length > 1 Then
                If hraw(71) = RBstarter1.Text Or hraw(71) = RBstarter2.Text Or hraw(71) = WRstarter1.Text Or hraw(71) = WRstarter2.Text Or hraw(71) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(79))
                SortMachine.Rows.Add(hraw(71), deepval)
            End If
            deepval = 0
            If hraw(82).Length > 1 Then
                If hraw(82) = RBstarter1.Text Or hraw(82) = RBstarter2.Text Or hraw(82) = WRstarter1.Text Or hraw(82) = WRstarter2.Text Or hraw(82) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(90))
                SortMachine.Rows.Add(hraw(82), deepval)
            End If
            deepval = 0
            If hraw(93).Length > 1 Then
                If hraw(93) = RBstarter1.Text Or hraw(93) = RBstarter2.Text Or hraw(93) = WRstarter1.Text Or hraw(93) = WRstarter2.Text Or hraw(93) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(101))
                SortMachine.Rows.Add(hraw(93), deepval)
            End If
            deepval = 0
            If hraw(104).Length > 1 Then
                If hraw(104) = RBstarter1.Text Or hraw(104) = RBstarter2.Text Or hraw(104) = WRstarter1.Text Or hraw(104) = WRstarter2.Text Or hraw(104) = WRstarter3.Text Then
                    deepval = -4
                End If
                deepval = deepval + CDec(hraw(112))
                SortMachine.Rows.Add(hraw(104), deepval)
            End If
            deepval = 0
            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
            End If
            ' The two hraw punt returners come from rows 0 and 1 after the sort.
            PRstarter1.Text = SortMachine.Item(0, 0).Value
            PRstarter2.Text = SortMachine.Item(0, 1).Value

            'o-line
            deepval = 0
            curval = 0
            ot = 0
            gr = 0
            SortMachine.Rows.Clear()
            ' Eight hraw O-line slots, 469 to 504, compete for five fields.
            If hraw(469).Length > 1 Then
                ' Lower elements rank higher: 2 and 3 give 5.
                deepval = 10 - CInt(hraw(470)) - CInt(hraw(471))
                SortMachine.Rows.Add(hraw(469), deepval)
                gr = gr + 1
            End If
            If hraw(474).Length > 1 Then
                deepval = 10 - CInt(hraw(475)) - CInt(hraw(476))
                SortMachine.Rows.Add(hraw(474), deepval)
                gr = gr + 1
            End If
            If hraw(479).Length > 1 Then
                deepval = 10 - CInt(hraw(480)) - CInt(hraw(481))
                SortMachine.Rows.Add(hraw(479), deepval)
                gr = gr + 1
            End If
            If hraw(484).Length > 1 Then
                deepval = 10 - CInt(hraw(485)) - CInt(hraw(486))
                SortMachine.Rows.Add(hraw(484), deepval)
                gr = gr + 1
            End If
            If hraw(489).Length > 1 Then
                deepval = 10 - CInt(hraw(490)) - CInt(hraw(491))
                SortMachine.Rows.Add(hraw(489), deepval)
                gr = gr + 1
            End If
            If hraw(494).Length > 1 Then
                deepval = 10 - CInt(hraw(495)) - CInt(hraw(496))
                SortMachine.Rows.Add(hraw(494), deepval)
                gr = gr + 1
            End If
            If hraw(499).Length > 1 Then
                deepval = 10 - CInt(hraw(500)) - CInt(hraw(501))
                SortMachine.Rows.Add(hraw(499), deepval)
                gr = gr + 1
            End If
            If hraw(504).Length > 1 Then
                deepval = 10 - CInt(hraw(505)) - CInt(hraw(506))
                SortMachine.Rows.Add(hraw(504), deepval)
                gr = gr + 1
            End If

            SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            If SortMachine.Item(0, 0).Value = "" Then
                SortMachine.Item(0, 0).Value = "(none)"
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                SortMachine.Rows.Add("(none)", 0.0)
                gr = 5
            End If
            While gr < 5
                SortMachine.Rows.Add("(none)", 0.0)
                gr = gr + 1
            End While
            ' Rows 0 to 4 fill the O-line fields. For example, with no linemen, all five show
            ' "(none)".
            OLstarter1.Text = SortMachine.Item(0, 0).Value
            OLstarter2.Text = SortMachine.Item(0, 1).Value
            OLstarter3.Text = SortMachine.Item(0, 2).Value
            OLstarter4.Text = SortMachine.Item(0, 3).Value
            OLstarter5.Text = SortMachine.Item(0, 4).Value

            deepval = 0
            curval = 0
            ot = 0
            ' CalcRatings runs only after every hraw starter field is set.
            CalcRatings()
        End If
    End Sub

End Class
