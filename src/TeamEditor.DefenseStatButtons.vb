' Fills the team editor's defense, special-teams and offensive-line rows with randomly generated
' names and ratings, and lets the user pick an accent color. Each stats handler walks its rows in
' order. For every row whose check box is ticked, it calls a position-specific generator that
' writes into shared create* fields, then copies those fields into that row's text boxes and combo
' boxes and clears its notes. Because the create* fields are shared and overwritten on every
' generator call, each row must be copied straight after its own call. The combined
' names-and-stats buttons run the names handler and then the stats handler, and two label clicks
' tick or untick a whole group of row check boxes at once.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rerolls ratings for every ticked defensive back, linebacker and defensive lineman row, while
    ''' unticked rows keep what they had. Rows are processed DB 1 to 6, then LB 1 to 6, then DL 1 to
    ''' 6, each on its own fresh draw.
    ''' </summary>
    Private Sub Dstats_Click(sender As Object, e As EventArgs) Handles Dstats.Click

        If DBcheck1.Checked = True Then
            ' Refreshes the shared create* fields for this row; without it the row would get the
            ' previous row's values, or values left over from an earlier click.
            DBstatcreate()
            DB1tkl.Text = createTACKLE
            DB1exp.Text = createEXP
            ' The pass, run, blitz, kick-return and punt-return boxes are set by SelectedItem
            ' using the value's string form, so the combo box items must be strings equal to those
            ' numbers for the selection to land on one.
            DB1pass.SelectedItem = createINTER.ToString
            DB1run.SelectedItem = createTFL.ToString
            DB1blitz.SelectedItem = createSACK.ToString
            DB1kr.SelectedItem = createKRYDS.ToString
            DB1pr.SelectedItem = createPRYDS.ToString
            ' Notes are cleared along with the reroll, so any text typed for the old ratings is
            ' lost.
            DB1notes.Text = ""
        End If
        '2nd DB
        If DBcheck2.Checked = True Then
            ' Called again for DB 2 so this row gets its own draw instead of repeating DB 1's
            ' values.
            DBstatcreate()
            DB2tkl.Text = createTACKLE
            DB2exp.Text = createEXP
            DB2pass.SelectedItem = createINTER.ToString
            DB2run.SelectedItem = createTFL.ToString
            DB2blitz.SelectedItem = createSACK.ToString
            DB2kr.SelectedItem = createKRYDS.ToString
            DB2pr.SelectedItem = createPRYDS.ToString
            DB2notes.Text = ""
        End If
        'DB 3
        If DBcheck3.Checked = True Then
            DBstatcreate()
            DB3tkl.Text = createTACKLE
            DB3exp.Text = createEXP
            DB3pass.SelectedItem = createINTER.ToString
            DB3run.SelectedItem = createTFL.ToString
            DB3blitz.SelectedItem = createSACK.ToString
            DB3kr.SelectedItem = createKRYDS.ToString
            DB3pr.SelectedItem = createPRYDS.ToString
            DB3notes.Text = ""
        End If
        'DB 4
        If DBcheck4.Checked = True Then
            DBstatcreate()
            DB4tkl.Text = createTACKLE
            DB4exp.Text = createEXP
            DB4pass.SelectedItem = createINTER.ToString
            DB4run.SelectedItem = createTFL.ToString
            DB4blitz.SelectedItem = createSACK.ToString
            DB4kr.SelectedItem = createKRYDS.ToString
            DB4pr.SelectedItem = createPRYDS.ToString
            DB4notes.Text = ""
        End If
        'DB 5
        If DBcheck5.Checked = True Then
            DBstatcreate()
            DB5tkl.Text = createTACKLE
            DB5exp.Text = createEXP
            DB5pass.SelectedItem = createINTER.ToString
            DB5run.SelectedItem = createTFL.ToString
            DB5blitz.SelectedItem = createSACK.ToString
            DB5kr.SelectedItem = createKRYDS.ToString
            DB5pr.SelectedItem = createPRYDS.ToString
            DB5notes.Text = ""
        End If
        'DB 6
        If DBcheck6.Checked = True Then
            DBstatcreate()
            DB6tkl.Text = createTACKLE
            DB6exp.Text = createEXP
            DB6pass.SelectedItem = createINTER.ToString
            DB6run.SelectedItem = createTFL.ToString
            DB6blitz.SelectedItem = createSACK.ToString
            DB6kr.SelectedItem = createKRYDS.ToString
            DB6pr.SelectedItem = createPRYDS.ToString
            DB6notes.Text = ""
        End If
        'Backers
        'LB 1
        If LBcheck1.Checked = True Then
            ' Linebackers use their own generator but fill only tackle, experience, pass, run and
            ' blitz; unlike the DB rows, no kick or punt return boxes are set.
            LBstatcreate()
            LB1tkl.Text = createTACKLE
            LB1exp.Text = createEXP
            LB1pass.SelectedItem = createINTER.ToString
            LB1run.SelectedItem = createTFL.ToString
            LB1blitz.SelectedItem = createSACK.ToString
            LB1notes.Text = ""
        End If
        '2nd LB
        If LBcheck2.Checked = True Then
            LBstatcreate()
            LB2tkl.Text = createTACKLE
            LB2exp.Text = createEXP
            LB2pass.SelectedItem = createINTER.ToString
            LB2run.SelectedItem = createTFL.ToString
            LB2blitz.SelectedItem = createSACK.ToString
            LB2notes.Text = ""
        End If
        'LB 3
        If LBcheck3.Checked = True Then
            LBstatcreate()
            LB3tkl.Text = createTACKLE
            LB3exp.Text = createEXP
            LB3pass.SelectedItem = createINTER.ToString
            LB3run.SelectedItem = createTFL.ToString
            LB3blitz.SelectedItem = createSACK.ToString
            LB3notes.Text = ""
        End If
        'LB 4
        If LBcheck4.Checked = True Then
            LBstatcreate()
            LB4tkl.Text = createTACKLE
            LB4exp.Text = createEXP
            LB4pass.SelectedItem = createINTER.ToString
            LB4run.SelectedItem = createTFL.ToString
            LB4blitz.SelectedItem = createSACK.ToString
            LB4notes.Text = ""
        End If
        'LB 5
        If LBcheck5.Checked = True Then
            LBstatcreate()
            LB5tkl.Text = createTACKLE
            LB5exp.Text = createEXP
            LB5pass.SelectedItem = createINTER.ToString
            LB5run.SelectedItem = createTFL.ToString
            LB5blitz.SelectedItem = createSACK.ToString
            LB5notes.Text = ""
        End If
        'LB 6
        If LBcheck6.Checked = True Then
            LBstatcreate()
            LB6tkl.Text = createTACKLE
            LB6exp.Text = createEXP
            LB6pass.SelectedItem = createINTER.ToString
            LB6run.SelectedItem = createTFL.ToString
            LB6blitz.SelectedItem = createSACK.ToString
            LB6notes.Text = ""
        End If
        'DL
        'DL 1
        If DLcheck1.Checked = True Then
            ' Defensive linemen follow the same five-field pattern as linebackers, with
            ' DLstatcreate as the generator.
            DLstatcreate()
            DL1tkl.Text = createTACKLE
            DL1exp.Text = createEXP
            DL1pass.SelectedItem = createINTER.ToString
            DL1run.SelectedItem = createTFL.ToString
            DL1blitz.SelectedItem = createSACK.ToString
            DL1notes.Text = ""
        End If
        '2nd DL
        If DLcheck2.Checked = True Then
            DLstatcreate()
            DL2TKL.Text = createTACKLE
            DL2exp.Text = createEXP
            DL2pass.SelectedItem = createINTER.ToString
            DL2run.SelectedItem = createTFL.ToString
            DL2blitz.SelectedItem = createSACK.ToString
            DL2notes.Text = ""
        End If
        'DL 3
        If DLcheck3.Checked = True Then
            DLstatcreate()
            DL3tkl.Text = createTACKLE
            DL3exp.Text = createEXP
            DL3pass.SelectedItem = createINTER.ToString
            DL3run.SelectedItem = createTFL.ToString
            DL3blitz.SelectedItem = createSACK.ToString
            DL3notes.Text = ""
        End If
        'DL 4
        If DLcheck4.Checked = True Then
            DLstatcreate()
            DL4tkl.Text = createTACKLE
            DL4exp.Text = createEXP
            DL4pass.SelectedItem = createINTER.ToString
            DL4run.SelectedItem = createTFL.ToString
            DL4blitz.SelectedItem = createSACK.ToString
            DL4notes.Text = ""
        End If
        'DL 5
        If DLcheck5.Checked = True Then
            DLstatcreate()
            DL5tkl.Text = createTACKLE
            DL5exp.Text = createEXP
            DL5pass.SelectedItem = createINTER.ToString
            DL5run.SelectedItem = createTFL.ToString
            DL5blitz.SelectedItem = createSACK.ToString
            DL5notes.Text = ""
        End If
        'Dl 6
        If DLcheck6.Checked = True Then
            DLstatcreate()
            DL6tkl.Text = createTACKLE
            DL6exp.Text = createEXP
            DL6pass.SelectedItem = createINTER.ToString
            DL6run.SelectedItem = createTFL.ToString
            DL6blitz.SelectedItem = createSACK.ToString
            DL6notes.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Passes Nothing for sender and e, which works because neither called handler reads its
    ''' arguments. Names are generated before stats, though the two touch different controls.
    ''' </summary>
    Private Sub Snamesandstats_Click(sender As Object, e As EventArgs) Handles Snamesandstats.Click
        Snames_Click(Nothing, Nothing)
        Sstats_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Gives each ticked kicker row (K 1 to 5) and kick-returner row (KR 1 to 4) a random full
    ''' name; ratings for those rows are set separately by Sstats_Click.
    ''' </summary>
    Private Sub Snames_Click(sender As Object, e As EventArgs) Handles Snames.Click
        If Kcheck1.Checked = True Then
            ' Picks a first-name index below firstnameCount and a last-name index below LN, the
            ' upper bound of Random-style Next being exclusive, so those counts must not exceed
            ' the name arrays' lengths or the lookup throws.
            K1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            ' Draws 1 to 50, and only 25 appends " Jr", so about one name in fifty gets the
            ' suffix. Example: a draw of 25 turns the generated name N into "N Jr"; any other draw
            ' leaves N unchanged.
            num = Dice.Next(1, 51)
            If num = 25 Then
                K1name.Text = K1name.Text + " Jr"
            End If
        End If
        If Kcheck2.Checked = True Then
            K2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                K2name.Text = K2name.Text + " Jr"
            End If
        End If
        If Kcheck3.Checked = True Then
            K3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                K3name.Text = K3name.Text + " Jr"
            End If
        End If
        If Kcheck4.Checked = True Then
            K4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                K4name.Text = K4name.Text + " Jr"
            End If
        End If
        If Kcheck5.Checked = True Then
            K5name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                K5name.Text = K5name.Text + " Jr"
            End If
        End If
        'KR LINE
        If KRcheck1.Checked = True Then
            KR1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                KR1name.Text = KR1name.Text + " Jr"
            End If
        End If
        If KRcheck2.Checked = True Then
            KR2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                KR2name.Text = KR2name.Text + " Jr"
            End If
        End If
        If KRcheck3.Checked = True Then
            KR3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                KR3name.Text = KR3name.Text + " Jr"
            End If
        End If
        If KRcheck4.Checked = True Then
            KR4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                KR4name.Text = KR4name.Text + " Jr"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rerolls ratings for ticked kick-returner rows (KR 1 to 4) and then kicker rows (K 1 to 5),
    ''' each group with its own generator, and clears each row's notes.
    ''' </summary>
    Private Sub Sstats_Click(sender As Object, e As EventArgs) Handles Sstats.Click

        'KR
        If KRcheck1.Checked = True Then
            ' KR rows take only experience plus the kick and punt return values from the shared
            ' fields.
            KRstatcreate()
            KR1exp.Text = createEXP
            KR1kr.SelectedItem = createKRYDS.ToString
            KR1pr.SelectedItem = createPRYDS.ToString
            KR1notes.Text = ""

        End If
        If KRcheck2.Checked = True Then
            KRstatcreate()
            KR2exp.Text = createEXP
            KR2kr.SelectedItem = createKRYDS.ToString
            KR2pr.SelectedItem = createPRYDS.ToString
            KR2notes.Text = ""
        End If
        If KRcheck3.Checked = True Then
            KRstatcreate()
            KR3exp.Text = createEXP
            KR3kr.SelectedItem = createKRYDS.ToString
            KR3pr.SelectedItem = createPRYDS.ToString
            KR3notes.Text = ""
        End If
        If KRcheck4.Checked = True Then
            KRstatcreate()
            KR4exp.Text = createEXP
            KR4kr.SelectedItem = createKRYDS.ToString
            KR4pr.SelectedItem = createPRYDS.ToString
            KR4notes.Text = ""
        End If
        'K
        If Kcheck1.Checked = True Then
            ' The kicker generator's results are read from fields named for other stats: createTKL
            ' fills the tb box, createCAR the punt selection, and createATT, createREC, createCOM
            ' and createTD the short, mid, long and lg boxes.
            Kstatcreate()
            K1tb.Text = createTKL
            K1exp.Text = createEXP
            ' The punt value is matched against the combo box items as a string, like the
            ' defensive return boxes.
            K1punt.SelectedItem = createCAR.ToString
            K1short.Text = createATT
            K1mid.Text = createREC
            K1long.Text = createCOM
            K1lg.Text = createTD
            K1tb.Text = createTKL
            K1notes.Text = ""

        End If
        If Kcheck2.Checked = True Then
            Kstatcreate()
            K2tb.Text = createTKL
            K2exp.Text = createEXP
            K2punt.SelectedItem = createCAR.ToString
            K2short.Text = createATT
            K2mid.Text = createREC
            K2long.Text = createCOM
            K2lg.Text = createTD
            K2tb.Text = createTKL
            K2notes.Text = ""

        End If
        If Kcheck3.Checked = True Then
            Kstatcreate()
            K3tb.Text = createTKL
            K3exp.Text = createEXP
            K3punt.SelectedItem = createCAR.ToString
            K3short.Text = createATT
            K3mid.Text = createREC
            K3long.Text = createCOM
            K3lg.Text = createTD
            K3tb.Text = createTKL
            K3notes.Text = ""

        End If
        If Kcheck4.Checked = True Then
            Kstatcreate()
            K4tb.Text = createTKL
            K4exp.Text = createEXP
            K4punt.SelectedItem = createCAR.ToString
            K4short.Text = createATT
            K4mid.Text = createREC
            K4long.Text = createCOM
            K4lg.Text = createTD
            K4tb.Text = createTKL
            K4notes.Text = ""

        End If
        If Kcheck5.Checked = True Then
            Kstatcreate()
            K5tb.Text = createTKL
            K5exp.Text = createEXP
            K5punt.SelectedItem = createCAR.ToString
            K5short.Text = createATT
            K5mid.Text = createREC
            K5long.Text = createCOM
            K5lg.Text = createTD
            K5tb.Text = createTKL
            K5notes.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Toggles all nine special-teams check boxes (K 1 to 5 and KR 1 to 4) together. The
    ''' Screatechecked flag, not the boxes' current state, decides the direction: when the flag is
    ''' False every box is ticked and the flag set, otherwise every box is cleared. So after the
    ''' user ticks a few boxes by hand, a click can still tick all rather than clear.
    ''' </summary>
    Private Sub Label112_Click(sender As Object, e As EventArgs) Handles Label112.Click
        If Screatechecked = False Then
            Screatechecked = True
            Kcheck1.Checked = True
            Kcheck2.Checked = True
            Kcheck3.Checked = True
            Kcheck4.Checked = True
            KRcheck1.Checked = True
            KRcheck2.Checked = True
            KRcheck3.Checked = True
            KRcheck4.Checked = True
            Kcheck5.Checked = True
        Else
            Screatechecked = False
            Kcheck1.Checked = False
            Kcheck2.Checked = False
            Kcheck3.Checked = False
            Kcheck4.Checked = False
            KRcheck1.Checked = False
            KRcheck2.Checked = False
            KRcheck3.Checked = False
            KRcheck4.Checked = False
            Kcheck5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the offensive-line name and stats handlers in that order, again with Nothing arguments
    ''' that neither handler reads.
    ''' </summary>
    Private Sub OLnamesandstats_Click(sender As Object, e As EventArgs) Handles OLnamesandstats.Click
        OLnames_Click(Nothing, Nothing)
        OLstats_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same naming rule as the special-teams rows, applied to ticked offensive-line rows 1 to 8: a
    ''' random first and last name, with a 1-in-50 " Jr" suffix.
    ''' </summary>
    Private Sub OLnames_Click(sender As Object, e As EventArgs) Handles OLnames.Click
        If OLcheck1.Checked = True Then
            OL1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL1name.Text = OL1name.Text + " Jr"
            End If
        End If
        If OLcheck2.Checked = True Then
            OL2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL2name.Text = OL2name.Text + " Jr"
            End If
        End If
        If OLcheck3.Checked = True Then
            OL3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL3name.Text = OL3name.Text + " Jr"
            End If
        End If
        If OLcheck4.Checked = True Then
            OL4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL4name.Text = OL4name.Text + " Jr"
            End If
        End If
        If OLcheck5.Checked = True Then
            OL5name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL5name.Text = OL5name.Text + " Jr"
            End If
        End If
        If OLcheck6.Checked = True Then
            OL6name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL6name.Text = OL6name.Text + " Jr"
            End If
        End If
        If OLcheck7.Checked = True Then
            OL7name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL7name.Text = OL7name.Text + " Jr"
            End If
        End If
        If OLcheck8.Checked = True Then
            OL8name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            Dim num As Integer
            num = Dice.Next(1, 51)
            If num = 25 Then
                OL8name.Text = OL8name.Text + " Jr"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Generates one offensive lineman's values into the shared createTACKLE, createTFL and
    ''' createEXP fields, which OLstats_Click uses as the run index, pass index and experience. It
    ''' returns nothing, so callers must read the fields before the next generator call overwrites
    ''' them.
    ''' </summary>
    Sub OLstatcreate()
        Dim num As Integer
        num = Dice.Next(1, 11)
        ' With a draw of 1 to 10, a 1 or 2 gives 0 (20%), a 3 or 4 gives 2 (20%) and 5 through 10
        ' give 1 (60%), so the middle value is the most likely. Example: a draw of 7 sets
        ' createTACKLE to 1.
        Select Case num
            Case 1 To 2
                createTACKLE = 0
            Case 3 To 4
                createTACKLE = 2
            Case Else
                createTACKLE = 1
        End Select
        ' An independent second draw with the same 20/20/60 split, used for the pass index.
        num = Dice.Next(1, 11)
        Select Case num
            Case 1 To 2
                createTFL = 0
            Case 3 To 4
                createTFL = 2
            Case Else
                createTFL = 1
        End Select

        'EXP
        num = Dice.Next(1, 11)
        ' A draw of 9 or 10 (one in five) allows experience from 0 to 10; otherwise it is limited
        ' to 0 to 4. Example: a draw of 3 then picks experience from 0, 1, 2, 3 or 4.
        If num > 8 Then
            createEXP = Dice.Next(0, 11)
        Else
            createEXP = Dice.Next(0, 5)
        End If
    End Sub

    ''' <summary>
    ''' Rerolls each ticked offensive-line row 1 to 8 and clears its notes.
    ''' </summary>
    Private Sub OLstats_Click(sender As Object, e As EventArgs) Handles OLstats.Click

        If OLcheck1.Checked = True Then
            OLstatcreate()
            ' Uses SelectedIndex rather than SelectedItem as the other positions do, so the value
            ' 0, 1 or 2 picks the item at that position. The run and pass lists need at least
            ' three items, or the assignment throws ArgumentOutOfRangeException.
            OL1run.SelectedIndex = createTACKLE
            OL1pass.SelectedIndex = createTFL
            ' Experience is shown as text through implicit conversion of createEXP.
            OL1exp.Text = createEXP
            OL1notes.Text = ""
        End If

        If OLcheck2.Checked = True Then
            OLstatcreate()
            OL2run.SelectedIndex = createTACKLE
            OL2pass.SelectedIndex = createTFL
            OL2exp.Text = createEXP
            OL2notes.Text = ""
        End If
        If OLcheck3.Checked = True Then
            OLstatcreate()
            OL3run.SelectedIndex = createTACKLE
            OL3pass.SelectedIndex = createTFL
            OL3exp.Text = createEXP
            OL3notes.Text = ""
        End If
        If OLcheck4.Checked = True Then
            OLstatcreate()
            OL4run.SelectedIndex = createTACKLE
            OL4pass.SelectedIndex = createTFL
            OL4exp.Text = createEXP
            OL4notes.Text = ""
        End If
        If OLcheck5.Checked = True Then
            OLstatcreate()
            OL5run.SelectedIndex = createTACKLE
            OL5pass.SelectedIndex = createTFL
            OL5exp.Text = createEXP
            OL5notes.Text = ""
        End If
        If OLcheck6.Checked = True Then
            OLstatcreate()
            OL6run.SelectedIndex = createTACKLE
            OL6pass.SelectedIndex = createTFL
            OL6exp.Text = createEXP
            OL6notes.Text = ""
        End If
        If OLcheck7.Checked = True Then
            OLstatcreate()
            OL7run.SelectedIndex = createTACKLE
            OL7pass.SelectedIndex = createTFL
            OL7exp.Text = createEXP
            OL7notes.Text = ""
        End If
        If OLcheck8.Checked = True Then
            OLstatcreate()
            OL8run.SelectedIndex = createTACKLE
            OL8pass.SelectedIndex = createTFL
            OL8exp.Text = createEXP
            OL8notes.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Toggles all eight offensive-line check boxes together, with the OLcreatechecked flag
    ''' deciding tick or untick in the same way as the special-teams toggle.
    ''' </summary>
    Private Sub Label136_Click(sender As Object, e As EventArgs) Handles Label136.Click
        If OLcreatechecked = False Then
            OLcreatechecked = True
            OLcheck1.Checked = True
            OLcheck2.Checked = True
            OLcheck3.Checked = True
            OLcheck4.Checked = True
            OLcheck5.Checked = True
            OLcheck6.Checked = True
            OLcheck7.Checked = True
            OLcheck8.Checked = True
        Else
            OLcreatechecked = False
            OLcheck1.Checked = False
            OLcheck2.Checked = False
            OLcheck3.Checked = False
            OLcheck4.Checked = False
            OLcheck5.Checked = False
            OLcheck6.Checked = False
            OLcheck7.Checked = False
            OLcheck8.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose an accent color and spreads it to the stored RGB fields, the three RGB
    ''' text boxes and the Accent swatch, then calls TransferToDepth.
    ''' </summary>
    Private Sub AccentButton_Click(sender As Object, e As EventArgs) Handles AccentButton.Click
        ' Cancelling or closing the dialog exits before anything changes, so the previous accent
        ' stays.
        If ColorDialog7.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Each color component is a byte from 0 to 255.
        namebackaccentR = ColorDialog7.Color.R
        namebackaccentG = ColorDialog7.Color.G
        namebackaccentB = ColorDialog7.Color.B
        accentR.Text = namebackaccentR
        accentG.Text = namebackaccentG
        accentB.Text = namebackaccentB
        ' The swatch color is rebuilt from the text boxes just filled, with their text converted
        ' back to integers, so the boxes must be written first. FromArgb with three arguments
        ' gives a fully opaque color.
        Accent.BackColor = Color.FromArgb(accentR.Text, accentG.Text, accentB.Text)
        ' Runs last, after the fields, text boxes and swatch all hold the new color.
        TransferToDepth()
    End Sub

End Class
