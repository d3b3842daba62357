Imports System.Math
Imports Microsoft.Win32
Imports System.Drawing.Text
Imports System.Xml.Serialization

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        ' Runs before anything else, ahead of any starter field being written below.
        Cleardepth()

        ' Each position starts from an empty pool. Otherwise players from the previous
        ' position would be ranked alongside the new ones.
        SortMachine.Rows.Clear() ' Set Rows count to 0

        Dim rat As Decimal = 0
        Dim audibleBonus As Decimal = 0
        Dim RBvaltwo As Decimal = 0

        ' QB

        audibleBonus = 0

        ' A name of one character or fewer counts as an empty roster slot, and that player is
        ' never ranked.
        If (QB1name.Text.Length > 1) Then
            If QB1Aud.Text = "A" Then
                audibleBonus = 3
            ElseIf QB1Aud.Text = "B" Then
                audibleBonus = 1
            End If

            ' Pass rating plus the audible bonus, plus a tenth of the run rating. VB's "/"
            ' always divides in floating point, so the fraction is kept. Example: pass 80,
            ' audible A and run 55 give 80 + 3 + 5.5 = 88.5.
            rat = decimal.Add(CInt(QB1pass.SelectedItem), audibleBonus) + (CInt(QB1run.SelectedItem) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {QB1name.Text, rat})
        End If

        ' Reset before each QB. A QB whose audible is neither "A" nor "B" would otherwise take
        ' the previous QB's bonus.
        audibleBonus = 0
        If (QB2name.Text.Length > 1) Then
            If QB2Aud.Text = "A" Then
                audibleBonus = 3
            ElseIf QB2Aud.Text = "B" Then
                audibleBonus = 1
            End If

            rat = decimal.Add(CInt(QB2pass.SelectedItem), audibleBonus) + (CInt(QB2run.SelectedItem) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {QB2name.Text, rat})
        End If

        audibleBonus = 0
        If (QB3name.Text.Length > 1) Then
            If QB3Aud.Text = "A" Then
                audibleBonus = 3
            ElseIf QB3Aud.Text = "B" Then
                audibleBonus = 1
            End If

            rat = decimal.Add(CInt(QB3pass.SelectedItem), audibleBonus) + (CInt(QB3run.SelectedItem) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {QB3name.Text, rat})
        End If

        audibleBonus = 0
        If (QB4name.Text.Length > 1) Then
            If QB4Aud.Text = "A" Then
                audibleBonus = 3
            ElseIf QB4Aud.Text = "B" Then
                audibleBonus = 1
            End If

            rat = decimal.Add(CInt(QB4pass.SelectedItem), audibleBonus) + (CInt(QB4run.SelectedItem) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {QB4name.Text, rat})
        End If

        ' Sort results and show them.
        audibleBonus = 0
        ' Highest score first, so row 0 is the best player and later rows follow in order.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        ' An empty name in row 0 is taken to mean that no QB was added. A Nothing value also
        ' compares equal to "" in VB, so an unset cell counts as empty.
        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
        End If
        ' Only one QB starts, so no padding rows are needed.
        QBstarter1.Text = SortMachine(0, 0).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' RB Runners

        SortMachine.Rows.Clear() ' Set Rows count to 0

        If (RB1name.Text.Length > 1) Then
            ' The receiving rating is centred on 70: each 10 points above 70 adds one point,
            ' and each 10 points below takes one away. Example: run 80 with receiving 50 gives
            ' 80 + (50 - 70) / 10 = 78.
            rat = CInt(RB1run.SelectedItem) + ((CInt(RB1recrat.SelectedItem) - 70) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB1name.Text, rat})
        End If
        If (RB2name.Text.Length > 1) Then
            rat = CInt(RB2run.SelectedItem) + ((CInt(RB2recrat.SelectedItem) - 70) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB2name.Text, rat})
        End If
        If (RB3name.Text.Length > 1) Then
            rat = CInt(RB3run.SelectedItem) + ((CInt(RB3recrat.SelectedItem) - 70) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB3name.Text, rat})
        End If
        If (RB4name.Text.Length > 1) Then
            rat = CInt(RB4run.SelectedItem) + ((CInt(RB4recrat.SelectedItem) - 70) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB4name.Text, rat})
        End If
        If (RB5name.Text.Length > 1) Then
            rat = CInt(RB5run.SelectedItem) + ((CInt(RB5recrat.SelectedItem) - 70) / 10)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB5name.Text, rat})
        End If

        ' WR Runners

        If (WR1name.Text.Length > 1) Then
            ' WRs join the same pool scored on run rating alone, so the two RB starter slots
            ' may go to WRs. The pool is not cleared between the RB and WR blocks for this
            ' reason.
            rat = CInt(WR1run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR1name.Text, rat})
        End If
        If (WR2name.Text.Length > 1) Then
            rat = CInt(WR2run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR2name.Text, rat})
        End If
        If (WR3name.Text.Length > 1) Then
            rat = CInt(WR3run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR3name.Text, rat})
        End If
        If (WR4name.Text.Length > 1) Then
            rat = CInt(WR4run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR4name.Text, rat})
        End If
        If (WR5name.Text.Length > 1) Then
            rat = CInt(WR5run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR5name.Text, rat})
        End If
        If (WR6name.Text.Length > 1) Then
            rat = CInt(WR6run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR6name.Text, rat})
        End If
        If (WR7name.Text.Length > 1) Then
            rat = CInt(WR7run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR7name.Text, rat})
        End If
        If (WR8name.Text.Length > 1) Then
            rat = CInt(WR8run.SelectedItem)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR8name.Text, rat})
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            ' With no runners, row 0 already holds "(none)". This extra row makes sure row 1
            ' exists for RBstarter2.
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
        End If
        ' Both RB starters come from the mixed pool sorted above. The best two runners start,
        ' whatever list they came from.
        RBstarter1.Text = SortMachine(0, 0).Value
        RBstarter2.Text = SortMachine(0, 1).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' The receiver pool must start empty, or the runner scores would be ranked against the
        ' receiving ratings.
        SortMachine.Rows.Clear() ' Set Rows count to 0

        ' Receivers

        If (RB1name.Text.Length > 1) Then
            ' RBs compete as receivers on their plain receiving rating, with no catch count
            ' added.
            SortMachine.Rows.Add(New [Object]() {RB1name.Text, CDec(RB1recrat.SelectedItem)})
        End If
        If (RB2name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {RB2name.Text, CDec(RB2recrat.SelectedItem)})
        End If
        If (RB3name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {RB3name.Text, CDec(RB3recrat.SelectedItem)})
        End If
        If (RB4name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {RB4name.Text, CDec(RB4recrat.SelectedItem)})
        End If
        If (RB5name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {RB5name.Text, CDec(RB5recrat.SelectedItem)})
        End If

        If (WR1name.Text.Length > 1) Then
            If WR1rec.Text <> "" Then
                ' The catch count only breaks near-ties between receivers, adding a hundredth
                ' per catch. Example: rating 75 with 45 catches scores 75.45. Non-empty text
                ' must be numeric, or CInt raises an exception before any later starter is
                ' set.
                rat = CInt(WR1recrat.SelectedItem) + CInt(WR1rec.Text) / 100
            Else
                ' An empty catch field counts as zero catches rather than skipping the player.
                rat = CInt(WR1recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR1name.Text, rat})
        End If
        If (WR2name.Text.Length > 1) Then
            If WR2rec.Text <> "" Then
                rat = CInt(WR2recrat.SelectedItem) + CInt(WR2rec.Text) / 100
            Else
                rat = CInt(WR2recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR2name.Text, rat})
        End If
        If (WR3name.Text.Length > 1) Then
            If WR3rec.Text <> "" Then
                rat = CInt(WR3recrat.SelectedItem) + CInt(WR3rec.Text) / 100
            Else
                rat = CInt(WR3recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR3name.Text, rat})
        End If
        If (WR4name.Text.Length > 1) Then
            If WR4rec.Text <> "" Then
                rat = CInt(WR4recrat.SelectedItem) + CInt(WR4rec.Text) / 100
            Else
                rat = CInt(WR4recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR4name.Text, rat})
        End If
        If (WR5name.Text.Length > 1) Then
            If WR5rec.Text <> "" Then
                rat = CInt(WR5recrat.SelectedItem) + CInt(WR5rec.Text) / 100
            Else
                rat = CInt(WR5recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR5name.Text, rat})
        End If
        If (WR6name.Text.Length > 1) Then
            If WR6rec.Text <> "" Then
                rat = CInt(WR6recrat.SelectedItem) + CInt(WR6rec.Text) / 100
            Else
                rat = CInt(WR6recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR6name.Text, rat})
        End If
        If (WR7name.Text.Length > 1) Then
            If WR7rec.Text <> "" Then
                rat = CInt(WR7recrat.SelectedItem) + CInt(WR7rec.Text) / 100
            Else
                rat = CInt(WR7recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR7name.Text, rat})
        End If
        If (WR8name.Text.Length > 1) Then
            If WR8rec.Text <> "" Then
                rat = CInt(WR8recrat.SelectedItem) + CInt(WR8rec.Text) / 100
            Else
                rat = CInt(WR8recrat.SelectedItem)
            End If
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR8name.Text, rat})
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
        End If
        ' Two rows always follow the sort, so rows 1 and 2 exist for the second and third WR
        ' starters even with fewer than three receivers.
        SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
        SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
        WRstarter1.Text = SortMachine(0, 0).Value
        WRstarter2.Text = SortMachine(0, 1).Value
        WRstarter3.Text = SortMachine(0, 2).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        Dim x As Integer = 0

        ' DB

        SortMachine.Rows.Clear() ' Set Rows count to 0

        If (DB1name.Text.Length > 1) Then
            ' Pass coverage dominates the score. Blitz adds a hundredth and run defence a
            ' two-hundredth of their values. Example: pass 80, blitz 60 and run 40 give 80 +
            ' 0.6 + 0.2 = 80.8.
            rat = CInt(DB1pass.SelectedItem) + (CDec(DB1blitz.SelectedItem) / 100) + (CDec(DB1run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB1name.Text, rat})
            ' x counts the DB rows actually added. The padding below uses it to know how many
            ' "(none)" rows are still needed.
            x = x + 1
        End If
        If (DB2name.Text.Length > 1) Then
            rat = CInt(DB2pass.SelectedItem) + (CDec(DB2blitz.SelectedItem) / 100) + (CDec(DB2run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB2name.Text, rat})
            x = x + 1
        End If
        If (DB3name.Text.Length > 1) Then
            rat = CInt(DB3pass.SelectedItem) + (CDec(DB3blitz.SelectedItem) / 100) + (CDec(DB3run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB3name.Text, rat})
            x = x + 1
        End If
        If (DB4name.Text.Length > 1) Then
            rat = CInt(DB4pass.SelectedItem) + (CDec(DB4blitz.SelectedItem) / 100) + (CDec(DB4run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB4name.Text, rat})
            x = x + 1
        End If
        If (DB5name.Text.Length > 1) Then
            rat = CInt(DB5pass.SelectedItem) + (CDec(DB5blitz.SelectedItem) / 100) + (CDec(DB5run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB5name.Text, rat})
            x = x + 1
        End If
        If (DB6name.Text.Length > 1) Then
            rat = CInt(DB6pass.SelectedItem) + (CDec(DB6blitz.SelectedItem) / 100) + (CDec(DB6run.SelectedItem) / 200)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB6name.Text, rat})
            x = x + 1
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})

            ' Row 0 plus the three rows just added make four, so x is set to 4 to skip the
            ' padding loop.
            x = 4
        End If
        ' This pads to four rows so all four DB starter fields can be read. The padding rows
        ' go in after the sort, so they stay below every real player.
        Do While x < 4
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            x = x + 1
        Loop
        DBstarter1.Text = SortMachine(0, 0).Value
        DBstarter2.Text = SortMachine(0, 1).Value
        DBstarter3.Text = SortMachine(0, 2).Value
        DBstarter4.Text = SortMachine(0, 3).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' KOS

        SortMachine.Rows.Clear() ' Set Rows count to 0

        ' A kicker is ranked for kickoffs only if the tb field has text. That text must be
        ' numeric for CDec.
        If (K1name.Text.Length > 1 And K1tb.Text.Length > 0) Then
            ' The tb value is used directly as the kickoff score, with no weighting.
            SortMachine.Rows.Add(New [Object]() {K1name.Text, CDec(K1tb.Text)})
        End If
        If (K2name.Text.Length > 1 And K2tb.Text.Length > 0) Then
            SortMachine.Rows.Add(New [Object]() {K2name.Text, CDec(K2tb.Text)})
        End If
        If (K3name.Text.Length > 1 And K3tb.Text.Length > 0) Then
            SortMachine.Rows.Add(New [Object]() {K3name.Text, CDec(K3tb.Text)})
        End If
        If (K4name.Text.Length > 1 And K4tb.Text.Length > 0) Then
            SortMachine.Rows.Add(New [Object]() {K4name.Text, CDec(K4tb.Text)})
        End If
        If (K5name.Text.Length > 1 And K5tb.Text.Length > 0) Then
            SortMachine.Rows.Add(New [Object]() {K5name.Text, CDec(K5tb.Text)})
        End If

        ' Sort The K OL
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        ' Only one kickoff kicker starts, so "(none)" goes into row 0 without extra rows.
        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
        End If
        KOSstarter1.Text = SortMachine(0, 0).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' Punter

        SortMachine.Rows.Clear() ' Set Rows count to 0

        ' Every named kicker is ranked as a punter, whether or not the tb field is filled.
        If (K1name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {K1name.Text, CDec(K1punt.SelectedItem)})
        End If
        If (K2name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {K2name.Text, CDec(K2punt.SelectedItem)})
        End If
        If (K3name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {K3name.Text, CDec(K3punt.SelectedItem)})
        End If
        If (K4name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {K4name.Text, CDec(K4punt.SelectedItem)})
        End If
        If (K5name.Text.Length > 1) Then
            SortMachine.Rows.Add(New [Object]() {K5name.Text, CDec(K5punt.SelectedItem)})
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
        End If
        ' Only one punter starts, so "(none)" goes into row 0 without extra rows.
        Pstarter1.Text = SortMachine(0, 0).Value

        ' Reset All The Vals....

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' DL

        SortMachine.Rows.Clear() ' Set Rows count to 0

        x = 0

        If (DL1name.Text.Length > 1) Then
            ' Run defence counts fully, blitz at half and pass coverage at a hundredth.
            ' Example: run 70, blitz 60 and pass 50 give 70 + 30 + 0.5 = 100.5.
            rat = decimal.Add(decimal.Add(CInt(DL1run.SelectedItem), CDec(DL1blitz.SelectedItem) / 2), CDec(DL1pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL1name.Text, rat})
            x = x + 1
        End If
        If (DL2name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(DL2run.SelectedItem), CDec(DL2blitz.SelectedItem) / 2), CDec(DL2pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL2name.Text, rat})
            x = x + 1
        End If
        If (DL3name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(DL3run.SelectedItem), CDec(DL3blitz.SelectedItem) / 2), CDec(DL3pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL3name.Text, rat})
            x = x + 1
        End If
        If (DL4name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(DL4run.SelectedItem), CDec(DL4blitz.SelectedItem) / 2), CDec(DL4pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL4name.Text, rat})
            x = x + 1
        End If
        If (DL5name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(DL5run.SelectedItem), CDec(DL5blitz.SelectedItem) / 2), CDec(DL5pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL5name.Text, rat})
            x = x + 1
        End If
        If (DL6name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(DL6run.SelectedItem), CDec(DL6blitz.SelectedItem) / 2), CDec(DL6pass.SelectedItem) / 100)

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DL6name.Text, rat})
            x = x + 1
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})

            x = 4
        End If
        ' This pads to four rows after the sort, so the "(none)" entries fill only the DL
        ' slots that no player took.
        Do While x < 4
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            x = x + 1
        Loop
        DLstarter1.Text = SortMachine(0, 0).Value
        DLstarter2.Text = SortMachine(0, 1).Value
        DLstarter3.Text = SortMachine(0, 2).Value
        DLstarter4.Text = SortMachine(0, 3).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' Rate The LB's

        SortMachine.Rows.Clear() ' Set Rows count to 0

        x = 0

        ' Unlike the DL score, pass coverage here is not scaled down, so it weighs as much as
        ' run defence. Example: run 70, blitz 60 and pass 80 give 70 + 30 + 80 = 180.
        If (LB1name.Text.Length > 1) Then
            ' As even though their stats are better vs the pass, bases thier ratings on decent pass BUT the best vs the run and support the run... they will be starting run stuffers.

            rat = decimal.Add(decimal.Add(CInt(LB1run.SelectedItem), CDec(LB1blitz.SelectedItem) / 2), CDec(LB1pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB1name.Text, rat})
            x = x + 1
        End If
        If (LB2name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(LB2run.SelectedItem), CDec(LB2blitz.SelectedItem) / 2), CDec(LB2pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB2name.Text, rat})
            x = x + 1
        End If
        If (LB3name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(LB3run.SelectedItem), CDec(LB3blitz.SelectedItem) / 2), CDec(LB3pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB3name.Text, rat})
            x = x + 1
        End If
        If (LB4name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(LB4run.SelectedItem), CDec(LB4blitz.SelectedItem) / 2), CDec(LB4pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB4name.Text, rat})
            x = x + 1
        End If
        If (LB5name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(LB5run.SelectedItem), CDec(LB5blitz.SelectedItem) / 2), CDec(LB5pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB5name.Text, rat})
            x = x + 1
        End If
        If (LB6name.Text.Length > 1) Then
            rat = decimal.Add(decimal.Add(CInt(LB6run.SelectedItem), CDec(LB6blitz.SelectedItem) / 2), CDec(LB6pass.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {LB6name.Text, rat})
            x = x + 1
        End If

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})

            x = 4
        End If
        ' This pads to four rows for the four LB starter fields. It works the same way as the
        ' DL padding.
        Do While x < 4
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            x = x + 1
        Loop
        LBstarter1.Text = SortMachine(0, 0).Value
        LBstarter2.Text = SortMachine(0, 1).Value
        LBstarter3.Text = SortMachine(0, 2).Value
        LBstarter4.Text = SortMachine(0, 3).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' KICKERS....
        'Goal
        'Short
        'Mid
        'Long

        SortMachine.Rows.Clear() ' Set Rows count to 0

        ' Only the lg field gates entry. The short, mid and long fields must also hold numeric
        ' text, or CDec raises an exception.
        If (K1name.Text.Length > 1 And K1lg.Text.Length > 0) Then
            ' Short makes weigh 5, mid makes 3, and long makes and the lg value 1 each.
            ' Example: short 10, mid 8, long 3 and lg 52 give 50 + 24 + 3 + 52 = 129.
            rat = decimal.Add(decimal.Add(decimal.Add(CDec(K1short.Text) * 5, CDec(K1mid.Text) * 3), CDec(K1long.Text)), CDec(K1lg.Text))

            SortMachine.Rows.Add(New [Object]() {K1name.Text, rat})
        End If
        If (K2name.Text.Length > 1 And K2lg.Text.Length > 0) Then
            rat = decimal.Add(decimal.Add(decimal.Add(CDec(K2short.Text) * 5, CDec(K2mid.Text) * 3), CDec(K2long.Text)), CDec(K2lg.Text))

            SortMachine.Rows.Add(New [Object]() {K2name.Text, rat})
        End If
        If (K3name.Text.Length > 1 And K3lg.Text.Length > 0) Then
            rat = decimal.Add(decimal.Add(decimal.Add(CDec(K3short.Text) * 5, CDec(K3mid.Text) * 3), CDec(K3long.Text)), CDec(K3lg.Text))

            SortMachine.Rows.Add(New [Object]() {K3name.Text, rat})
        End If
        If (K4name.Text.Length > 1 And K4lg.Text.Length > 0) Then
            rat = decimal.Add(decimal.Add(decimal.Add(CDec(K4short.Text) * 5, CDec(K4mid.Text) * 3), CDec(K4long.Text)), CDec(K4lg.Text))

            SortMachine.Rows.Add(New [Object]() {K4name.Text, rat})
        End If
        If (K5name.Text.Length > 1 And K5lg.Text.Length > 0) Then
            rat = decimal.Add(decimal.Add(decimal.Add(CDec(K5short.Text) * 5, CDec(K5mid.Text) * 3), CDec(K5long.Text)), CDec(K5lg.Text))

            SortMachine.Rows.Add(New [Object]() {K5name.Text, rat})
        End If

        ' Sort The K OL
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
        End If
        ' Only one placekicker starts, so "(none)" goes into row 0 without extra rows.
        Kstarter1.Text = SortMachine(0, 0).Value

        ' Reset the rat...

        rat = 0 ' Vals
        audibleBonus = 0
        RBvaltwo = 0

        ' KR/PR

        SortMachine.Rows.Clear() ' Set Rows count to 0

        ' The DB blocks below add their return rating onto rat, so rat must start at 0 here.
        ' Otherwise the first DB would inherit the last value from the kicker section.
        rat = 0

        ' Players on the KR list enter with their kick return rating and never take the
        ' starter penalty. DB, WR and RB players are added to the same pool below.
        If (KR1name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR1name.Text, CDec(KR1kr.SelectedItem)})
        End If
        If (KR2name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR2name.Text, CDec(KR2kr.SelectedItem)})
        End If
        If (KR3name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR3name.Text, CDec(KR3kr.SelectedItem)})
        End If
        If (KR4name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR4name.Text, CDec(KR4kr.SelectedItem)})
        End If

        ' Return Man

        If (DB1name.Text.Length > 1) Then
            ' Runs only after the DB starters above are filled in, because a DB already picked
            ' to start loses 4 points here. For example, a starting DB with a kick return
            ' rating of 70 scores 66 and ranks behind a backup rated 67. Players are matched
            ' by name text, so two players with the same name get the same penalty.
            If DB1name.Text = DBstarter1.Text Or DB1name.Text = DBstarter2.Text Or DB1name.Text = DBstarter3.Text Or DB1name.Text = DBstarter4.Text Then
                rat = -4
            End If
            ' rat is 0 unless the penalty was applied, so the added value is either -4 or
            ' nothing. The reset to 0 after each block stops one player's penalty from
            ' carrying over to the next player.
            rat = decimal.Add(rat, CDec(DB1kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB1name.Text, rat})
        End If
        rat = 0

        If (DB2name.Text.Length > 1) Then
            If DB2name.Text = DBstarter1.Text Or DB2name.Text = DBstarter2.Text Or DB2name.Text = DBstarter3.Text Or DB2name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB2kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB2name.Text, rat})
        End If
        rat = 0

        If (DB3name.Text.Length > 1) Then
            If DB3name.Text = DBstarter1.Text Or DB3name.Text = DBstarter2.Text Or DB3name.Text = DBstarter3.Text Or DB3name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB3kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB3name.Text, rat})
        End If
        rat = 0

        If (DB4name.Text.Length > 1) Then
            If DB4name.Text = DBstarter1.Text Or DB4name.Text = DBstarter2.Text Or DB4name.Text = DBstarter3.Text Or DB4name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB4kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB4name.Text, rat})
        End If
        rat = 0

        If (DB5name.Text.Length > 1) Then
            If DB5name.Text = DBstarter1.Text Or DB5name.Text = DBstarter2.Text Or DB5name.Text = DBstarter3.Text Or DB5name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB5kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB5name.Text, rat})
        End If
        rat = 0

        If (DB6name.Text.Length > 1) Then
            If DB6name.Text = DBstarter1.Text Or DB6name.Text = DBstarter2.Text Or DB6name.Text = DBstarter3.Text Or DB6name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB6kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB6name.Text, rat})
        End If
        rat = 0

        If (WR1name.Text.Length > 1) Then
            ' WRs are also checked against the RB starters. The runner pool mixes WRs and RBs,
            ' so a WR can hold an RB starter slot.
            If WR1name.Text = WRstarter1.Text Or WR1name.Text = WRstarter2.Text Or WR1name.Text = WRstarter3.Text Or WR1name.Text = RBstarter1.Text Or WR1name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR1kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR1name.Text, rat})
        End If
        rat = 0

        If (WR2name.Text.Length > 1) Then
            If WR2name.Text = WRstarter1.Text Or WR2name.Text = WRstarter2.Text Or WR2name.Text = WRstarter3.Text Or WR2name.Text = RBstarter1.Text Or WR2name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR2kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR2name.Text, rat})
        End If
        rat = 0

        If (WR3name.Text.Length > 1) Then
            If WR3name.Text = WRstarter1.Text Or WR3name.Text = WRstarter2.Text Or WR3name.Text = WRstarter3.Text Or WR3name.Text = RBstarter1.Text Or WR3name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR3kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR3name.Text, rat})
        End If
        rat = 0

        If (WR4name.Text.Length > 1) Then
            If WR4name.Text = WRstarter1.Text Or WR4name.Text = WRstarter2.Text Or WR4name.Text = WRstarter3.Text Or WR4name.Text = RBstarter1.Text Or WR4name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR4kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR4name.Text, rat})
        End If
        rat = 0

        If (WR5name.Text.Length > 1) Then
            If WR5name.Text = WRstarter1.Text Or WR5name.Text = WRstarter2.Text Or WR5name.Text = WRstarter3.Text Or WR5name.Text = RBstarter1.Text Or WR5name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR5kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR5name.Text, rat})
        End If
        rat = 0

        If (WR6name.Text.Length > 1) Then
            If WR6name.Text = WRstarter1.Text Or WR6name.Text = WRstarter2.Text Or WR6name.Text = WRstarter3.Text Or WR6name.Text = RBstarter1.Text Or WR6name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR6kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR6name.Text, rat})
        End If
        rat = 0

        If (WR7name.Text.Length > 1) Then
            If WR7name.Text = WRstarter1.Text Or WR7name.Text = WRstarter2.Text Or WR7name.Text = WRstarter3.Text Or WR7name.Text = RBstarter1.Text Or WR7name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR7kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR7name.Text, rat})
        End If
        rat = 0

        If (WR8name.Text.Length > 1) Then
            If WR8name.Text = WRstarter1.Text Or WR8name.Text = WRstarter2.Text Or WR8name.Text = WRstarter3.Text Or WR8name.Text = RBstarter1.Text Or WR8name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR8kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR8name.Text, rat})
        End If
        rat = 0

        If (RB1name.Text.Length > 1) Then
            ' An RB can likewise hold a WR starter slot, because the receiver pool holds both
            ' groups. All five offensive starter fields are checked for that reason.
            If RB1name.Text = RBstarter1.Text Or RB1name.Text = RBstarter2.Text Or RB1name.Text = WRstarter1.Text Or RB1name.Text = WRstarter2.Text Or RB1name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB1kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB1name.Text, rat})
        End If
        rat = 0

        If (RB2name.Text.Length > 1) Then
            If RB2name.Text = RBstarter1.Text Or RB2name.Text = RBstarter2.Text Or RB2name.Text = WRstarter1.Text Or RB2name.Text = WRstarter2.Text Or RB2name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB2kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB2name.Text, rat})
        End If
        rat = 0

        If (RB3name.Text.Length > 1) Then
            If RB3name.Text = RBstarter1.Text Or RB3name.Text = RBstarter2.Text Or RB3name.Text = WRstarter1.Text Or RB3name.Text = WRstarter2.Text Or RB3name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB3kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB3name.Text, rat})
        End If
        rat = 0

        If (RB4name.Text.Length > 1) Then
            If RB4name.Text = RBstarter1.Text Or RB4name.Text = RBstarter2.Text Or RB4name.Text = WRstarter1.Text Or RB4name.Text = WRstarter2.Text Or RB4name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB4kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB4name.Text, rat})
        End If
        rat = 0

        If (RB5name.Text.Length > 1) Then
            If RB5name.Text = RBstarter1.Text Or RB5name.Text = RBstarter2.Text Or RB5name.Text = WRstarter1.Text Or RB5name.Text = WRstarter2.Text Or RB5name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB5kr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB5name.Text, rat})
        End If
        rat = 0

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        ' With no returners, row 0 becomes "(none)" and one row is added, so both KR starter
        ' fields can be read.
        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
        End If
        KRstarter1.Text = SortMachine(0, 0).Value
        KRstarter2.Text = SortMachine(0, 1).Value

        ' Punt Return!
        rat = 0 ' Vals
        audibleBonus = 0
        RBvaltwo = 0

        SortMachine.Rows.Clear() ' Set Rows count to 0

        rat = 0

        ' Players on the KR list enter with their punt return rating and never take the
        ' starter penalty.
        If (KR1name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR1name.Text, CDec(KR1pr.SelectedItem)})
        End If
        If (KR2name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR2name.Text, CDec(KR2pr.SelectedItem)})
        End If
        If (KR3name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR3name.Text, CDec(KR3pr.SelectedItem)})
        End If
        If (KR4name.Text.Length > 1) Then
            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {KR4name.Text, CDec(KR4pr.SelectedItem)})
        End If

        ' Return Man

        If (DB1name.Text.Length > 1) Then
            ' This uses the same rule as the kick return pool: a DB starter loses 4 points.
            ' The punt return picks therefore also depend on the DB, WR and RB starter fields
            ' being set first.
            If DB1name.Text = DBstarter1.Text Or DB1name.Text = DBstarter2.Text Or DB1name.Text = DBstarter3.Text Or DB1name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB1pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB1name.Text, rat})
        End If
        rat = 0

        If (DB2name.Text.Length > 1) Then
            If DB2name.Text = DBstarter1.Text Or DB2name.Text = DBstarter2.Text Or DB2name.Text = DBstarter3.Text Or DB2name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB2pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB2name.Text, rat})
        End If
        rat = 0

        If (DB3name.Text.Length > 1) Then
            If DB3name.Text = DBstarter1.Text Or DB3name.Text = DBstarter2.Text Or DB3name.Text = DBstarter3.Text Or DB3name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB3pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB3name.Text, rat})
        End If
        rat = 0

        If (DB4name.Text.Length > 1) Then
            If DB4name.Text = DBstarter1.Text Or DB4name.Text = DBstarter2.Text Or DB4name.Text = DBstarter3.Text Or DB4name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB4pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB4name.Text, rat})
        End If
        rat = 0

        If (DB5name.Text.Length > 1) Then
            If DB5name.Text = DBstarter1.Text Or DB5name.Text = DBstarter2.Text Or DB5name.Text = DBstarter3.Text Or DB5name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB5pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB5name.Text, rat})
        End If
        rat = 0

        If (DB6name.Text.Length > 1) Then
            If DB6name.Text = DBstarter1.Text Or DB6name.Text = DBstarter2.Text Or DB6name.Text = DBstarter3.Text Or DB6name.Text = DBstarter4.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(DB6pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {DB6name.Text, rat})
        End If
        rat = 0

        If (WR1name.Text.Length > 1) Then
            ' This is the same check as in the kick return pool: a WR starting at WR or RB
            ' loses 4 points before ranking.
            If WR1name.Text = WRstarter1.Text Or WR1name.Text = WRstarter2.Text Or WR1name.Text = WRstarter3.Text Or WR1name.Text = RBstarter1.Text Or WR1name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR1pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR1name.Text, rat})
        End If
        rat = 0

        If (WR2name.Text.Length > 1) Then
            If WR2name.Text = WRstarter1.Text Or WR2name.Text = WRstarter2.Text Or WR2name.Text = WRstarter3.Text Or WR2name.Text = RBstarter1.Text Or WR2name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR2pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR2name.Text, rat})
        End If
        rat = 0

        If (WR3name.Text.Length > 1) Then
            If WR3name.Text = WRstarter1.Text Or WR3name.Text = WRstarter2.Text Or WR3name.Text = WRstarter3.Text Or WR3name.Text = RBstarter1.Text Or WR3name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR3pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR3name.Text, rat})
        End If
        rat = 0

        If (WR4name.Text.Length > 1) Then
            If WR4name.Text = WRstarter1.Text Or WR4name.Text = WRstarter2.Text Or WR4name.Text = WRstarter3.Text Or WR4name.Text = RBstarter1.Text Or WR4name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR4pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR4name.Text, rat})
        End If
        rat = 0

        If (WR5name.Text.Length > 1) Then
            If WR5name.Text = WRstarter1.Text Or WR5name.Text = WRstarter2.Text Or WR5name.Text = WRstarter3.Text Or WR5name.Text = RBstarter1.Text Or WR5name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR5pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR5name.Text, rat})
        End If
        rat = 0

        If (WR6name.Text.Length > 1) Then
            If WR6name.Text = WRstarter1.Text Or WR6name.Text = WRstarter2.Text Or WR6name.Text = WRstarter3.Text Or WR6name.Text = RBstarter1.Text Or WR6name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR6pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR6name.Text, rat})
        End If
        rat = 0

        If (WR7name.Text.Length > 1) Then
            If WR7name.Text = WRstarter1.Text Or WR7name.Text = WRstarter2.Text Or WR7name.Text = WRstarter3.Text Or WR7name.Text = RBstarter1.Text Or WR7name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR7pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR7name.Text, rat})
        End If
        rat = 0

        If (WR8name.Text.Length > 1) Then
            If WR8name.Text = WRstarter1.Text Or WR8name.Text = WRstarter2.Text Or WR8name.Text = WRstarter3.Text Or WR8name.Text = RBstarter1.Text Or WR8name.Text = RBstarter2.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(WR8pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {WR8name.Text, rat})
        End If
        rat = 0

        If (RB1name.Text.Length > 1) Then
            If RB1name.Text = RBstarter1.Text Or RB1name.Text = RBstarter2.Text Or RB1name.Text = WRstarter1.Text Or RB1name.Text = WRstarter2.Text Or RB1name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB1pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB1name.Text, rat})
        End If
        rat = 0

        If (RB2name.Text.Length > 1) Then
            If RB2name.Text = RBstarter1.Text Or RB2name.Text = RBstarter2.Text Or RB2name.Text = WRstarter1.Text Or RB2name.Text = WRstarter2.Text Or RB2name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB2pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB2name.Text, rat})
        End If
        rat = 0

        If (RB3name.Text.Length > 1) Then
            If RB3name.Text = RBstarter1.Text Or RB3name.Text = RBstarter2.Text Or RB3name.Text = WRstarter1.Text Or RB3name.Text = WRstarter2.Text Or RB3name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB3pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB3name.Text, rat})
        End If
        rat = 0

        If (RB4name.Text.Length > 1) Then
            If RB4name.Text = RBstarter1.Text Or RB4name.Text = RBstarter2.Text Or RB4name.Text = WRstarter1.Text Or RB4name.Text = WRstarter2.Text Or RB4name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB4pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB4name.Text, rat})
        End If
        rat = 0

        If (RB5name.Text.Length > 1) Then
            If RB5name.Text = RBstarter1.Text Or RB5name.Text = RBstarter2.Text Or RB5name.Text = WRstarter1.Text Or RB5name.Text = WRstarter2.Text Or RB5name.Text = WRstarter3.Text Then
                rat = -4
            End If
            rat = decimal.Add(rat, CDec(RB5pr.SelectedItem))

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {RB5name.Text, rat})
        End If
        rat = 0

        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        ' This is the same empty case as for kick returns: two "(none)" rows for the two PR
        ' starters.
        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
        End If
        PRstarter1.Text = SortMachine(0, 0).Value
        PRstarter2.Text = SortMachine(0, 1).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' Rate The OL's

        SortMachine.Rows.Clear() ' Set Rows count to 0
        x = 0
        If (OL1name.Text.Length > 1) Then
            ' The score is built from list positions, not list values, so it drops by one for
            ' each step down either list. For a higher score to mean a better lineman, the
            ' best grade must sit at index 0. Example: indexes 1 and 2 give 10 - 1 - 2 = 7. A
            ' list with nothing selected has index -1, which raises the score by one.
            rat = 10 - OL1run.SelectedIndex - OL1pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL1name.Text, rat})
            ' x counts the linemen added. It is reset to 0 above because the LB section left
            ' its own count in it.
            x = x + 1
        End If
        If (OL2name.Text.Length > 1) Then
            rat = 10 - OL2run.SelectedIndex - OL2pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL2name.Text, rat})
            x = x + 1
        End If
        If (OL3name.Text.Length > 1) Then
            rat = 10 - OL3run.SelectedIndex - OL3pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL3name.Text, rat})
            x = x + 1
        End If
        If (OL4name.Text.Length > 1) Then
            rat = 10 - OL4run.SelectedIndex - OL4pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL4name.Text, rat})
            x = x + 1
        End If
        If (OL5name.Text.Length > 1) Then
            rat = 10 - OL5run.SelectedIndex - OL5pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL5name.Text, rat})
            x = x + 1
        End If
        If (OL6name.Text.Length > 1) Then
            rat = 10 - OL6run.SelectedIndex - OL6pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL6name.Text, rat})
            x = x + 1
        End If
        If (OL7name.Text.Length > 1) Then
            rat = 10 - OL7run.SelectedIndex - OL7pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL7name.Text, rat})
            x = x + 1
        End If
        If (OL8name.Text.Length > 1) Then
            rat = 10 - OL8run.SelectedIndex - OL8pass.SelectedIndex

            ' Add it all up and display the full values for this player.

            SortMachine.Rows.Add(New [Object]() {OL8name.Text, rat})
            x = x + 1
        End If
        ' Sort results and show them.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)

        If (SortMachine(0, 0).Value = "") Then
            SortMachine(0, 0).Value = "(none)"
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})

            ' Row 0 plus four added rows make five, one for each OL starter field, so the loop
            ' is skipped.
            x = 5
        End If
        ' This pads to five rows after the sort, so empty OL slots show "(none)" below the
        ' real linemen.
        Do While x < 5
            SortMachine.Rows.Add(New [Object]() {"(none)", 0.0})
            x = x + 1
        Loop
        OLstarter1.Text = SortMachine(0, 0).Value
        OLstarter2.Text = SortMachine(0, 1).Value
        OLstarter3.Text = SortMachine(0, 2).Value
        OLstarter4.Text = SortMachine(0, 3).Value
        OLstarter5.Text = SortMachine(0, 4).Value

        rat = 0
        audibleBonus = 0
        RBvaltwo = 0

        ' Called only after every starter field above has been written, so any use it makes of
        ' them sees this run's picks.
        CalcRatings()
    End Sub

End Class
