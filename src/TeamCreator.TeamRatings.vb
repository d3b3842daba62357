Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the four team ratings from whatever the starter boxes and rating labels show at
    ''' the moment of the call. It writes them to DPR, DRR, ORR and OPR. Every total is rebuilt from
    ''' zero on each call, so it can be rerun after any change. Each starter slot holds "(none)" or
    ''' a player name. An empty slot counts as a player rated 70 in every field, which pulls a team
    ''' with gaps toward 70 rather than toward zero.
    ''' </summary>
    Sub CalcRatings()
        ' The four defensive totals start at zero here, which keeps each call independent of the
        ' last one. DTFLR takes only DB TFL ratings. DSKR takes DB SK ratings and DL INT ratings.
        ' DINTR takes DB INT, LB INT and SK, and DL SK, and ends up in DPR. LTFLR takes LB and DL
        ' TFL and ends up in DRR.
        Dim DTFLR As Integer = 0
        Dim DSKR As Integer = 0
        Dim DINTR As Integer = 0
        Dim LTFLR As Integer = 0
        ' These two are Decimal so the divisions keep their fraction until Math.Round.
        Dim OBRUN As Decimal
        Dim OBPASS As Decimal
        ' QBC and RBC tally weights beside the pass and run totals. They are zeroed together with
        ' OBRUN and OBPASS before the offensive half begins.
        Dim QBC As Integer
        Dim RBC As Integer

        ' Select Case takes the first name that equals the slot's text, so if two rows share a
        ' name the slot resolves to the earlier row. Text that is neither "(none)" nor any listed
        ' name adds nothing at all. The same player chosen in two slots is added twice. Every
        ' rating label read here must hold numeric text, or CInt throws an InvalidCastException.
        If DBstarter1.Text <> "(none)" Then
            ' For example, if DBstarter1 shows DB2's name and DB2 has INT 80, SK 60 and TFL 75,
            ' this slot adds 400 to DINTR, 60 to DSKR and 75 to DTFLR. The weight of 5 on DB INT
            ' is the largest weight on any single rating that feeds DINTR.
            Select Case DBstarter1.Text
                Case DB1name.Text
                    ' CInt converts numeric text and rounds a fractional entry half to even, so
                    ' "80.5" counts as 80 and "81.5" as 82.
                    DINTR += CInt(DB1INTrating.Text) * 5
                    DSKR += CInt(DB1SKrating.Text)
                    DTFLR += CInt(DB1TFLrating.Text)
                Case DB2name.Text
                    DINTR += CInt(DB2INTrating.Text) * 5
                    DSKR += CInt(DB2SKrating.Text)
                    DTFLR += CInt(DB2TFLrating.Text)
                Case DB3name.Text
                    DINTR += CInt(DB3INTrating.Text) * 5
                    DSKR += CInt(DB3SKrating.Text)
                    DTFLR += CInt(DB3TFLrating.Text)
                Case DB4name.Text
                    DINTR += CInt(DB4INTrating.Text) * 5
                    DSKR += CInt(DB4SKrating.Text)
                    DTFLR += CInt(DB4TFLrating.Text)
                Case DB5name.Text
                    DINTR += CInt(DB5INTrating.Text) * 5
                    DSKR += CInt(DB5SKrating.Text)
                    DTFLR += CInt(DB5TFLrating.Text)
                Case DB6name.Text
                    DINTR += CInt(DB6INTrating.Text) * 5
                    DSKR += CInt(DB6SKrating.Text)
                    DTFLR += CInt(DB6TFLrating.Text)
            End Select
        Else
            ' An empty DB slot stands in for a player rated 70: 70 × 5 = 350 for the INT weight,
            ' plus 70 each for SK and TFL.
            DINTR += 350
            DSKR += 70
            DTFLR += 70
        End If

        ' Each DB slot is matched against the whole DB list and its amounts are simply added. The
        ' order of the slots therefore changes nothing; only which players and how many empty
        ' slots are chosen matters.
        If DBstarter2.Text <> "(none)" Then
            Select Case DBstarter2.Text
                Case DB1name.Text
                    DINTR += CInt(DB1INTrating.Text) * 5
                    DSKR += CInt(DB1SKrating.Text)
                    DTFLR += CInt(DB1TFLrating.Text)
                Case DB2name.Text
                    DINTR += CInt(DB2INTrating.Text) * 5
                    DSKR += CInt(DB2SKrating.Text)
                    DTFLR += CInt(DB2TFLrating.Text)
                Case DB3name.Text
                    DINTR += CInt(DB3INTrating.Text) * 5
                    DSKR += CInt(DB3SKrating.Text)
                    DTFLR += CInt(DB3TFLrating.Text)
                Case DB4name.Text
                    DINTR += CInt(DB4INTrating.Text) * 5
                    DSKR += CInt(DB4SKrating.Text)
                    DTFLR += CInt(DB4TFLrating.Text)
                Case DB5name.Text
                    DINTR += CInt(DB5INTrating.Text) * 5
                    DSKR += CInt(DB5SKrating.Text)
                    DTFLR += CInt(DB5TFLrating.Text)
                Case DB6name.Text
                    DINTR += CInt(DB6INTrating.Text) * 5
                    DSKR += CInt(DB6SKrating.Text)
                    DTFLR += CInt(DB6TFLrating.Text)
            End Select
        Else
            ' This default applies whatever the other slots hold, so each empty DB slot pulls the
            ' totals toward the 70 baseline on its own.
            DINTR += 350
            DSKR += 70
            DTFLR += 70
        End If

        If DBstarter3.Text <> "(none)" Then
            Select Case DBstarter3.Text
                Case DB1name.Text
                    DINTR += CInt(DB1INTrating.Text) * 5
                    DSKR += CInt(DB1SKrating.Text)
                    DTFLR += CInt(DB1TFLrating.Text)
                Case DB2name.Text
                    DINTR += CInt(DB2INTrating.Text) * 5
                    DSKR += CInt(DB2SKrating.Text)
                    DTFLR += CInt(DB2TFLrating.Text)
                Case DB3name.Text
                    DINTR += CInt(DB3INTrating.Text) * 5
                    DSKR += CInt(DB3SKrating.Text)
                    DTFLR += CInt(DB3TFLrating.Text)
                Case DB4name.Text
                    DINTR += CInt(DB4INTrating.Text) * 5
                    DSKR += CInt(DB4SKrating.Text)
                    DTFLR += CInt(DB4TFLrating.Text)
                Case DB5name.Text
                    DINTR += CInt(DB5INTrating.Text) * 5
                    DSKR += CInt(DB5SKrating.Text)
                    DTFLR += CInt(DB5TFLrating.Text)
                Case DB6name.Text
                    DINTR += CInt(DB6INTrating.Text) * 5
                    DSKR += CInt(DB6SKrating.Text)
                    DTFLR += CInt(DB6TFLrating.Text)
            End Select
        Else
            ' With all four DB slots empty, or filled with players rated 70, the DB share is DINTR
            ' 1400, DSKR 280 and DTFLR 280. These are the figures used in the baseline at the end.
            DINTR += 350
            DSKR += 70
            DTFLR += 70
        End If
        ' All four DB slots always count. Only the fourth LB slot and the fourth DL slot depend on
        ' visibility.
        If DBstarter4.Text <> "(none)" Then
            Select Case DBstarter4.Text
                Case DB1name.Text
                    DINTR += CInt(DB1INTrating.Text) * 5
                    DSKR += CInt(DB1SKrating.Text)
                    DTFLR += CInt(DB1TFLrating.Text)
                Case DB2name.Text
                    DINTR += CInt(DB2INTrating.Text) * 5
                    DSKR += CInt(DB2SKrating.Text)
                    DTFLR += CInt(DB2TFLrating.Text)
                Case DB3name.Text
                    DINTR += CInt(DB3INTrating.Text) * 5
                    DSKR += CInt(DB3SKrating.Text)
                    DTFLR += CInt(DB3TFLrating.Text)
                Case DB4name.Text
                    DINTR += CInt(DB4INTrating.Text) * 5
                    DSKR += CInt(DB4SKrating.Text)
                    DTFLR += CInt(DB4TFLrating.Text)
                Case DB5name.Text
                    DINTR += CInt(DB5INTrating.Text) * 5
                    DSKR += CInt(DB5SKrating.Text)
                    DTFLR += CInt(DB5TFLrating.Text)
                Case DB6name.Text
                    DINTR += CInt(DB6INTrating.Text) * 5
                    DSKR += CInt(DB6SKrating.Text)
                    DTFLR += CInt(DB6TFLrating.Text)
            End Select
        Else
            DINTR += 350
            DSKR += 70
            DTFLR += 70
        End If


        ' An LB adds both its INT and SK ratings, doubled, into DINTR, and its doubled TFL into
        ' LTFLR. LB ratings never reach DSKR or DTFLR.
        If LBstarter1.Text <> "(none)" Then
            ' For example, an LB with INT 80, SK 70 and TFL 90 adds 160 + 140 = 300 to DINTR and
            ' 180 to LTFLR. One LB point moves DINTR by 2 against 5 for a DB INT point, so a DB's
            ' INT counts more than twice as much toward DPR.
            Select Case LBstarter1.Text
                Case LB1name.Text
                    DINTR += CInt(LB1INTrating.Text) * 2
                    DINTR += CInt(LB1SKrating.Text) * 2
                    LTFLR += CInt(LB1TFLrating.Text) * 2
                Case LB2name.Text
                    DINTR += CInt(LB2INTrating.Text) * 2
                    DINTR += CInt(LB2SKrating.Text) * 2
                    LTFLR += CInt(LB2TFLrating.Text) * 2
                Case LB3name.Text
                    DINTR += CInt(LB3INTrating.Text) * 2
                    DINTR += CInt(LB3SKrating.Text) * 2
                    LTFLR += CInt(LB3TFLrating.Text) * 2
                Case LB4name.Text
                    DINTR += CInt(LB4INTrating.Text) * 2
                    DINTR += CInt(LB4SKrating.Text) * 2
                    LTFLR += CInt(LB4TFLrating.Text) * 2
                Case LB5name.Text
                    DINTR += CInt(LB5INTrating.Text) * 2
                    DINTR += CInt(LB5SKrating.Text) * 2
                    LTFLR += CInt(LB5TFLrating.Text) * 2
                Case LB6name.Text
                    DINTR += CInt(LB6INTrating.Text) * 2
                    DINTR += CInt(LB6SKrating.Text) * 2
                    LTFLR += CInt(LB6TFLrating.Text) * 2
            End Select
        Else
            ' 280 = 70 × 2 for INT plus 70 × 2 for SK, and 140 = 70 × 2 for TFL.
            DINTR += 280
            LTFLR += 140
        End If
        ' The first three LB slots count whether their boxes are visible or not. For a lineup
        ' rated 70 they add 840 to DINTR and 420 to LTFLR together.
        If LBstarter2.Text <> "(none)" Then
            Select Case LBstarter2.Text
                Case LB1name.Text
                    DINTR += CInt(LB1INTrating.Text) * 2
                    DINTR += CInt(LB1SKrating.Text) * 2
                    LTFLR += CInt(LB1TFLrating.Text) * 2
                Case LB2name.Text
                    DINTR += CInt(LB2INTrating.Text) * 2
                    DINTR += CInt(LB2SKrating.Text) * 2
                    LTFLR += CInt(LB2TFLrating.Text) * 2
                Case LB3name.Text
                    DINTR += CInt(LB3INTrating.Text) * 2
                    DINTR += CInt(LB3SKrating.Text) * 2
                    LTFLR += CInt(LB3TFLrating.Text) * 2
                Case LB4name.Text
                    DINTR += CInt(LB4INTrating.Text) * 2
                    DINTR += CInt(LB4SKrating.Text) * 2
                    LTFLR += CInt(LB4TFLrating.Text) * 2
                Case LB5name.Text
                    DINTR += CInt(LB5INTrating.Text) * 2
                    DINTR += CInt(LB5SKrating.Text) * 2
                    LTFLR += CInt(LB5TFLrating.Text) * 2
                Case LB6name.Text
                    DINTR += CInt(LB6INTrating.Text) * 2
                    DINTR += CInt(LB6SKrating.Text) * 2
                    LTFLR += CInt(LB6TFLrating.Text) * 2
            End Select
        Else
            DINTR += 280
            LTFLR += 140
        End If
        If LBstarter3.Text <> "(none)" Then
            Select Case LBstarter3.Text
                Case LB1name.Text
                    DINTR += CInt(LB1INTrating.Text) * 2
                    DINTR += CInt(LB1SKrating.Text) * 2
                    LTFLR += CInt(LB1TFLrating.Text) * 2
                Case LB2name.Text
                    DINTR += CInt(LB2INTrating.Text) * 2
                    DINTR += CInt(LB2SKrating.Text) * 2
                    LTFLR += CInt(LB2TFLrating.Text) * 2
                Case LB3name.Text
                    DINTR += CInt(LB3INTrating.Text) * 2
                    DINTR += CInt(LB3SKrating.Text) * 2
                    LTFLR += CInt(LB3TFLrating.Text) * 2
                Case LB4name.Text
                    DINTR += CInt(LB4INTrating.Text) * 2
                    DINTR += CInt(LB4SKrating.Text) * 2
                    LTFLR += CInt(LB4TFLrating.Text) * 2
                Case LB5name.Text
                    DINTR += CInt(LB5INTrating.Text) * 2
                    DINTR += CInt(LB5SKrating.Text) * 2
                    LTFLR += CInt(LB5TFLrating.Text) * 2
                Case LB6name.Text
                    DINTR += CInt(LB6INTrating.Text) * 2
                    DINTR += CInt(LB6SKrating.Text) * 2
                    LTFLR += CInt(LB6TFLrating.Text) * 2
            End Select
        Else
            DINTR += 280
            LTFLR += 140
        End If
        ' Unlike the first three LB slots, the fourth counts only while its box is visible. A
        ' hidden slot adds nothing, not even the 70 default, and the divisors at the end assume a
        ' set number of counted slots. VB's And evaluates both sides; both are plain property
        ' reads here.
        If LBstarter4.Text <> "(none)" And LBstarter4.Visible = True Then
            ' When visible, the fourth LB slot uses the same case list and weights as the first
            ' three. Under baseDstarters index 0 the LB share of a lineup rated 70 is 4 × 280 =
            ' 1120 in DINTR.
            Select Case LBstarter4.Text
                Case LB1name.Text
                    DINTR += CInt(LB1INTrating.Text) * 2
                    DINTR += CInt(LB1SKrating.Text) * 2
                    LTFLR += CInt(LB1TFLrating.Text) * 2
                Case LB2name.Text
                    DINTR += CInt(LB2INTrating.Text) * 2
                    DINTR += CInt(LB2SKrating.Text) * 2
                    LTFLR += CInt(LB2TFLrating.Text) * 2
                Case LB3name.Text
                    DINTR += CInt(LB3INTrating.Text) * 2
                    DINTR += CInt(LB3SKrating.Text) * 2
                    LTFLR += CInt(LB3TFLrating.Text) * 2
                Case LB4name.Text
                    DINTR += CInt(LB4INTrating.Text) * 2
                    DINTR += CInt(LB4SKrating.Text) * 2
                    LTFLR += CInt(LB4TFLrating.Text) * 2
                Case LB5name.Text
                    DINTR += CInt(LB5INTrating.Text) * 2
                    DINTR += CInt(LB5SKrating.Text) * 2
                    LTFLR += CInt(LB5TFLrating.Text) * 2
                Case LB6name.Text
                    DINTR += CInt(LB6INTrating.Text) * 2
                    DINTR += CInt(LB6SKrating.Text) * 2
                    LTFLR += CInt(LB6TFLrating.Text) * 2
            End Select
        ElseIf LBstarter4.Text = "(none)" And LBstarter4.Visible = True Then
            ' This is the empty-slot default for a visible fourth LB only. It adds the same 280
            ' and 140 as an empty first slot, which brings the LB share of LTFLR to 560 for a
            ' lineup at 70.
            DINTR += 280
            LTFLR += 140
        End If

        ' The TFL of a DL counts three times in LTFLR, the heaviest per-player weight in the run
        ' value.
        If DLstarter1.Text <> "(none)" Then
            ' For example, a DL with INT 60, SK 85 and TFL 90 adds 60 to DSKR, 85 to DINTR and 270
            ' to LTFLR. Unlike the DB and LB blocks, a DL's INT rating goes to DSKR and its SK
            ' rating goes to DINTR, so DSKR ends up holding both DB SK and DL INT.
            Select Case DLstarter1.Text
                Case DL1name.Text
                    DSKR += CInt(DL1INTrating.Text)
                    DINTR += CInt(DL1SKrating.Text)
                    LTFLR += CInt(DL1TFLrating.Text) * 3
                Case DL2name.Text
                    DSKR += CInt(DL2INTrating.Text)
                    DINTR += CInt(DL2SKrating.Text)
                    LTFLR += CInt(DL2TFLrating.Text) * 3
                Case DL3name.Text
                    DSKR += CInt(DL3INTrating.Text)
                    DINTR += CInt(DL3SKrating.Text)
                    LTFLR += CInt(DL3TFLrating.Text) * 3
                Case DL4name.Text
                    DSKR += CInt(DL4INTrating.Text)
                    DINTR += CInt(DL4SKrating.Text)
                    LTFLR += CInt(DL4TFLrating.Text) * 3
                Case DL5name.Text
                    DSKR += CInt(DL5INTrating.Text)
                    DINTR += CInt(DL5SKrating.Text)
                    LTFLR += CInt(DL5TFLrating.Text) * 3
                Case DL6name.Text
                    DSKR += CInt(DL6INTrating.Text)
                    DINTR += CInt(DL6SKrating.Text)
                    LTFLR += CInt(DL6TFLrating.Text) * 3
            End Select
        Else
            ' 210 = 70 × 3, matching the weight of a filled slot's TFL.
            DSKR += 70
            DINTR += 70
            LTFLR += 210
        End If
        ' The first three DL slots always count. With all three at 70 they add 210 to DSKR, 210 to
        ' DINTR and 630 to LTFLR, which is the DL share in the index-0 baseline.
        If DLstarter2.Text <> "(none)" Then
            Select Case DLstarter2.Text
                Case DL1name.Text
                    DSKR += CInt(DL1INTrating.Text)
                    DINTR += CInt(DL1SKrating.Text)
                    LTFLR += CInt(DL1TFLrating.Text) * 3
                Case DL2name.Text
                    DSKR += CInt(DL2INTrating.Text)
                    DINTR += CInt(DL2SKrating.Text)
                    LTFLR += CInt(DL2TFLrating.Text) * 3
                Case DL3name.Text
                    DSKR += CInt(DL3INTrating.Text)
                    DINTR += CInt(DL3SKrating.Text)
                    LTFLR += CInt(DL3TFLrating.Text) * 3
                Case DL4name.Text
                    DSKR += CInt(DL4INTrating.Text)
                    DINTR += CInt(DL4SKrating.Text)
                    LTFLR += CInt(DL4TFLrating.Text) * 3
                Case DL5name.Text
                    DSKR += CInt(DL5INTrating.Text)
                    DINTR += CInt(DL5SKrating.Text)
                    LTFLR += CInt(DL5TFLrating.Text) * 3
                Case DL6name.Text
                    DSKR += CInt(DL6INTrating.Text)
                    DINTR += CInt(DL6SKrating.Text)
                    LTFLR += CInt(DL6TFLrating.Text) * 3
            End Select
        Else
            DSKR += 70
            DINTR += 70
            LTFLR += 210
        End If
        If DLstarter3.Text <> "(none)" Then
            Select Case DLstarter3.Text
                Case DL1name.Text
                    DSKR += CInt(DL1INTrating.Text)
                    DINTR += CInt(DL1SKrating.Text)
                    LTFLR += CInt(DL1TFLrating.Text) * 3
                Case DL2name.Text
                    DSKR += CInt(DL2INTrating.Text)
                    DINTR += CInt(DL2SKrating.Text)
                    LTFLR += CInt(DL2TFLrating.Text) * 3
                Case DL3name.Text
                    DSKR += CInt(DL3INTrating.Text)
                    DINTR += CInt(DL3SKrating.Text)
                    LTFLR += CInt(DL3TFLrating.Text) * 3
                Case DL4name.Text
                    DSKR += CInt(DL4INTrating.Text)
                    DINTR += CInt(DL4SKrating.Text)
                    LTFLR += CInt(DL4TFLrating.Text) * 3
                Case DL5name.Text
                    DSKR += CInt(DL5INTrating.Text)
                    DINTR += CInt(DL5SKrating.Text)
                    LTFLR += CInt(DL5TFLrating.Text) * 3
                Case DL6name.Text
                    DSKR += CInt(DL6INTrating.Text)
                    DINTR += CInt(DL6SKrating.Text)
                    LTFLR += CInt(DL6TFLrating.Text) * 3
            End Select
        Else
            DSKR += 70
            DINTR += 70
            LTFLR += 210
        End If
        ' This uses the same visibility rule as LBstarter4. A hidden fourth line slot adds nothing
        ' to DSKR, DINTR or LTFLR, and the empty-slot default is skipped too.
        If DLstarter4.Text <> "(none)" And DLstarter4.Visible = True Then
            ' The baseline worked out below assumes this slot is hidden under baseDstarters index
            ' 0 and visible under the other index, with the fourth LB slot the other way round.
            Select Case DLstarter4.Text
                Case DL1name.Text
                    DSKR += CInt(DL1INTrating.Text)
                    DINTR += CInt(DL1SKrating.Text)
                    LTFLR += CInt(DL1TFLrating.Text) * 3
                Case DL2name.Text
                    DSKR += CInt(DL2INTrating.Text)
                    DINTR += CInt(DL2SKrating.Text)
                    LTFLR += CInt(DL2TFLrating.Text) * 3
                Case DL3name.Text
                    DSKR += CInt(DL3INTrating.Text)
                    DINTR += CInt(DL3SKrating.Text)
                    LTFLR += CInt(DL3TFLrating.Text) * 3
                Case DL4name.Text
                    DSKR += CInt(DL4INTrating.Text)
                    DINTR += CInt(DL4SKrating.Text)
                    LTFLR += CInt(DL4TFLrating.Text) * 3
                Case DL5name.Text
                    DSKR += CInt(DL5INTrating.Text)
                    DINTR += CInt(DL5SKrating.Text)
                    LTFLR += CInt(DL5TFLrating.Text) * 3
                Case DL6name.Text
                    DSKR += CInt(DL6INTrating.Text)
                    DINTR += CInt(DL6SKrating.Text)
                    LTFLR += CInt(DL6TFLrating.Text) * 3
            End Select
        ElseIf DLstarter4.Text = "(none)" And DLstarter4.Visible = True Then
            ' A visible but empty fourth DL slot adds 70, 70 and 210. That brings the DL share to
            ' 280 in DSKR, 280 in DINTR and 840 in LTFLR, the figures in the other index's
            ' baseline.
            DSKR += 70
            DINTR += 70
            LTFLR += 210
        End If
        ' The two divisor sets line up with a lineup in which every counted player is rated 70.
        ' Take index 0 with DLstarter4 hidden. DINTR = 1400 + 1120 + 210 = 2730 and DSKR = 280 +
        ' 210 = 490, so (2730 + 490/7)/40 = 70. LTFLR = 560 + 630 = 1190 and DTFLR = 280, so (1190
        ' + 280/4)/18 = 70. Take the other index with LBstarter4 hidden. DINTR = 1400 + 840 + 280
        ' = 2520 and DSKR = 560, so (2520 + 560/8)/37 = 70. LTFLR = 420 + 840 = 1260, so (1260 +
        ' 70)/19 = 70. Changing any weight, default or slot visibility moves this baseline away
        ' from 70.
        If baseDstarters.SelectedIndex = 0 Then
            ' "/" is floating division, so the right side is a Double. Assigning it to the Integer
            ' converts it with round-half-to-even: 81.67 becomes 82 and 72.5 becomes 72. After
            ' these two lines DINTR and LTFLR hold ratings, not weighted sums.
            DINTR = (DINTR + ((DSKR) / 7)) / 40
            ' DTFLR, the DB TFL total, enters the run value at only a quarter weight. For example,
            ' four DBs at 80 add 320/4 = 80 before the division.
            LTFLR = (LTFLR + ((DTFLR) / 4)) / 18
        Else
            ' Any index other than 0, including -1 when nothing is selected, takes this branch.
            ' Here DSKR counts at one eighth and the sum is divided by 37. For example, DINTR 2800
            ' and DSKR 640 give (2800 + 80) / 37 = 77.84, which is stored as 78.
            DINTR = (DINTR + ((DSKR) / 8)) / 37
            ' For example, LTFLR 1400 and DTFLR 320 give (1400 + 80) / 19 = 77.89, which is stored
            ' as 78. The same totals under index 0 would be divided by 18 and give 82.
            LTFLR = (LTFLR + ((DTFLR) / 4)) / 19
        End If
        ' The clamp comes after the conversion to Integer, so the limits compare whole numbers.
        If DINTR < 70 Then
            ' A weak lineup that works out to 64 is raised to 70, so DPR never shows less than 70.
            ' A value above 100 is cut to 100.
            DINTR = 70
        ElseIf DINTR > 100 Then
            DINTR = 100
        End If
        ' LTFLR gets the same 70 to 100 range, applied separately from DINTR.
        If LTFLR < 70 Then
            LTFLR = 70
        ElseIf LTFLR > 100 Then
            LTFLR = 100
        End If
        ' The Integer results become text by implicit conversion.
        DPR.Text = DINTR
        DRR.Text = LTFLR

        ' The offensive half uses nothing from the defensive totals. All four values are zeroed
        ' here before any offensive slot is read.
        OBRUN = 0
        OBPASS = 0
        QBC = 0
        RBC = 0

        ' The QB carries weight 6 of the 12 in the pass total and weight 1 of the 7 in the run
        ' total.
        If QBstarter1.Text <> "(none)" Then
            ' Only QB rows are matched here. If QBstarter1 shows a name that belongs to no QB row,
            ' nothing is added, yet the pass sum is still divided by 12 and the run sum by 7. For
            ' example, three receivers at 70 alone give OBPASS 420, and 420 / 12 = 35, which the
            ' clamp then lifts to 70.
            Select Case QBstarter1.Text
                Case QB1name.Text
                    QBC += 6
                    ' For example, a QB with pass 88 and run 60 adds 528 to OBPASS and 60 to
                    ' OBRUN.
                    OBPASS += CInt(QB1passrating.Text) * 6
                    OBRUN += CInt(QB1runrating.Text)
                    RBC += 1
                Case QB2name.Text
                    QBC += 6
                    OBPASS += CInt(QB2passrating.Text) * 6
                    OBRUN += CInt(QB2runrating.Text)
                    RBC += 1
                Case QB3name.Text
                    QBC += 6
                    OBPASS += CInt(QB3passrating.Text) * 6
                    OBRUN += CInt(QB3runrating.Text)
                    RBC += 1
                Case QB4name.Text
                    QBC += 6
                    OBPASS += CInt(QB4passrating.Text) * 6
                    OBRUN += CInt(QB4runrating.Text)
                    RBC += 1
            End Select
        Else
            ' 420 = 70 × 6 for the pass total, and 70 = 70 × 1 for the run total.
            QBC += 6
            OBPASS += 420
            OBRUN += 70
            RBC += 1
        End If


        ' RB slots also accept WR names and then use that player's run rating. RB1 counts four
        ' times and RB2 twice. RB names are tested first, so a name shared by an RB and a WR
        ' resolves to the RB.
        If RBstarter1.Text <> "(none)" Then
            ' For example, an RB with run rating 85 adds 340 to OBRUN in this slot, while the same
            ' player in the RB2 slot would add 170. A WR placed here is weighted exactly like an
            ' RB.
            Select Case RBstarter1.Text
                Case RB1name.Text
                    OBRUN += CInt(RB1runrating.Text) * 4
                    RBC += 2
                Case RB2name.Text
                    OBRUN += CInt(RB2runrating.Text) * 4
                    RBC += 2
                Case RB3name.Text
                    OBRUN += CInt(RB3runrating.Text) * 4
                    RBC += 2
                Case RB4name.Text
                    OBRUN += CInt(RB4runrating.Text) * 4
                    RBC += 2
                Case RB5name.Text
                    OBRUN += CInt(RB5runrating.Text) * 4
                    RBC += 2
                Case WR1name.Text
                    OBRUN += CInt(WR1runrating.Text) * 4
                    RBC += 2
                Case WR2name.Text
                    OBRUN += CInt(WR2runrating.Text) * 4
                    RBC += 2
                Case WR3name.Text
                    OBRUN += CInt(WR3runrating.Text) * 4
                    RBC += 2
                Case WR4name.Text
                    OBRUN += CInt(WR4runrating.Text) * 4
                    RBC += 2
                Case WR5name.Text
                    OBRUN += CInt(WR5runrating.Text) * 4
                    RBC += 2
                Case WR6name.Text
                    OBRUN += CInt(WR6runrating.Text) * 4
                    RBC += 2
                Case WR7name.Text
                    OBRUN += CInt(WR7runrating.Text) * 4
                    RBC += 2
                Case WR8name.Text
                    OBRUN += CInt(WR8runrating.Text) * 4
                    RBC += 2
            End Select
        Else
            ' An empty first RB slot adds 280 = 70 × 4, which matches the RB1 weight.
            OBRUN += 280
            RBC += 2
        End If
        If RBstarter2.Text <> "(none)" Then
            Select Case RBstarter2.Text
                Case RB1name.Text
                    OBRUN += CInt(RB1runrating.Text) * 2
                    RBC += 2
                Case RB2name.Text
                    OBRUN += CInt(RB2runrating.Text) * 2
                    RBC += 2
                Case RB3name.Text
                    OBRUN += CInt(RB3runrating.Text) * 2
                    RBC += 2
                Case RB4name.Text
                    OBRUN += CInt(RB4runrating.Text) * 2
                    RBC += 2
                Case RB5name.Text
                    OBRUN += CInt(RB5runrating.Text) * 2
                    RBC += 2
                Case WR1name.Text
                    OBRUN += CInt(WR1runrating.Text) * 2
                    RBC += 2
                Case WR2name.Text
                    OBRUN += CInt(WR2runrating.Text) * 2
                    RBC += 2
                Case WR3name.Text
                    OBRUN += CInt(WR3runrating.Text) * 2
                    RBC += 2
                Case WR4name.Text
                    OBRUN += CInt(WR4runrating.Text) * 2
                    RBC += 2
                Case WR5name.Text
                    OBRUN += CInt(WR5runrating.Text) * 2
                    RBC += 2
                Case WR6name.Text
                    OBRUN += CInt(WR6runrating.Text) * 2
                    RBC += 2
                Case WR7name.Text
                    OBRUN += CInt(WR7runrating.Text) * 2
                    RBC += 2
                Case WR8name.Text
                    OBRUN += CInt(WR8runrating.Text) * 2
                    RBC += 2
            End Select
        Else
            ' 140 = 70 × 2, matching the RB2 weight.
            OBRUN += 140
            RBC += 2
        End If


        ' WR slots also accept RB names and then use that player's receiving rating. The weight
        ' falls from 3 to 2 to 1 across the three slots. WR names are tested first here, so a
        ' shared name resolves to the WR.
        If WRstarter1.Text <> "(none)" Then
            ' For example, a WR with receiving rating 90 adds 270 in this slot, and an RB with
            ' receiving rating 75 adds 225.
            Select Case WRstarter1.Text
                Case WR1name.Text
                    QBC += 1
                    OBPASS += CInt(WR1recrating.Text) * 3
                Case WR2name.Text
                    QBC += 1
                    OBPASS += CInt(WR2recrating.Text) * 3
                Case WR3name.Text
                    QBC += 1
                    OBPASS += CInt(WR3recrating.Text) * 3
                Case WR4name.Text
                    QBC += 1
                    OBPASS += CInt(WR4recrating.Text) * 3
                Case WR5name.Text
                    QBC += 1
                    OBPASS += CInt(WR5recrating.Text) * 3
                Case WR6name.Text
                    QBC += 1
                    OBPASS += CInt(WR6recrating.Text) * 3
                Case WR7name.Text
                    QBC += 1
                    OBPASS += CInt(WR7recrating.Text) * 3
                Case WR8name.Text
                    QBC += 1
                    OBPASS += CInt(WR8recrating.Text) * 3

                Case RB1name.Text
                    QBC += 1
                    OBPASS += CInt(RB1recrating.Text) * 3
                Case RB2name.Text
                    QBC += 1
                    OBPASS += CInt(RB2recrating.Text) * 3
                Case RB3name.Text
                    QBC += 1
                    OBPASS += CInt(RB3recrating.Text) * 3
                Case RB4name.Text
                    QBC += 1
                    OBPASS += CInt(RB4recrating.Text) * 3
                Case RB5name.Text
                    QBC += 1
                    OBPASS += CInt(RB5recrating.Text) * 3
            End Select
        Else
            ' 210 = 70 × 3, matching the first receiver weight.
            QBC += 1
            OBPASS += 210
        End If

        If WRstarter2.Text <> "(none)" Then
            Select Case WRstarter2.Text
                Case WR1name.Text
                    QBC += 1
                    OBPASS += CInt(WR1recrating.Text) * 2
                Case WR2name.Text
                    QBC += 1
                    OBPASS += CInt(WR2recrating.Text) * 2
                Case WR3name.Text
                    QBC += 1
                    OBPASS += CInt(WR3recrating.Text) * 2
                Case WR4name.Text
                    QBC += 1
                    OBPASS += CInt(WR4recrating.Text) * 2
                Case WR5name.Text
                    QBC += 1
                    OBPASS += CInt(WR5recrating.Text) * 2
                Case WR6name.Text
                    QBC += 1
                    OBPASS += CInt(WR6recrating.Text) * 2
                Case WR7name.Text
                    QBC += 1
                    OBPASS += CInt(WR7recrating.Text) * 2
                Case WR8name.Text
                    QBC += 1
                    OBPASS += CInt(WR8recrating.Text) * 2

                Case RB1name.Text
                    QBC += 1
                    OBPASS += CInt(RB1recrating.Text) * 2
                Case RB2name.Text
                    QBC += 1
                    OBPASS += CInt(RB2recrating.Text) * 2
                Case RB3name.Text
                    QBC += 1
                    OBPASS += CInt(RB3recrating.Text) * 2
                Case RB4name.Text
                    QBC += 1
                    OBPASS += CInt(RB4recrating.Text) * 2
                Case RB5name.Text
                    QBC += 1
                    OBPASS += CInt(RB5recrating.Text) * 2
            End Select
        Else
            ' 140 = 70 × 2, matching the second receiver weight.
            QBC += 1
            OBPASS += 140
        End If

        If WRstarter3.Text <> "(none)" Then
            ' For example, receiving rating 80 adds 80 here, 160 in the second slot and 240 in the
            ' first, so moving a receiver from the last slot to the first triples its effect on
            ' OBPASS.
            Select Case WRstarter3.Text
                Case WR1name.Text
                    QBC += 1
                    OBPASS += CInt(WR1recrating.Text) * 1
                Case WR2name.Text
                    QBC += 1
                    OBPASS += CInt(WR2recrating.Text) * 1
                Case WR3name.Text
                    QBC += 1
                    OBPASS += CInt(WR3recrating.Text) * 1
                Case WR4name.Text
                    QBC += 1
                    OBPASS += CInt(WR4recrating.Text) * 1
                Case WR5name.Text
                    QBC += 1
                    OBPASS += CInt(WR5recrating.Text) * 1
                Case WR6name.Text
                    QBC += 1
                    OBPASS += CInt(WR6recrating.Text) * 1
                Case WR7name.Text
                    QBC += 1
                    OBPASS += CInt(WR7recrating.Text) * 1
                Case WR8name.Text
                    QBC += 1
                    OBPASS += CInt(WR8recrating.Text) * 1

                Case RB1name.Text
                    QBC += 1
                    OBPASS += CInt(RB1recrating.Text) * 1
                Case RB2name.Text
                    QBC += 1
                    OBPASS += CInt(RB2recrating.Text) * 1
                Case RB3name.Text
                    QBC += 1
                    OBPASS += CInt(RB3recrating.Text) * 1
                Case RB4name.Text
                    QBC += 1
                    OBPASS += CInt(RB4recrating.Text) * 1
                Case RB5name.Text
                    QBC += 1
                    OBPASS += CInt(RB5recrating.Text) * 1
            End Select
        Else
            ' 70 = 70 × 1, matching the third receiver weight.
            QBC += 1
            OBPASS += 70
        End If

        ' 7 is the sum of the run weights (QB 1, RB1 4, RB2 2). 12 is the sum of the pass weights
        ' (QB 6, receivers 3, 2, 1). So a filled lineup rated r in every field comes out at r.
        ' Math.Round on a Decimal rounds half to even. For example, QB 80 with receivers 90, 80
        ' and 70 gives 480 + 270 + 160 + 70 = 980, and 980/12 = 81.67 rounds to 82. Rounding comes
        ' before the line adjustments, so those move the rating in whole points.
        OBRUN = Math.Round(OBRUN / 7)
        OBPASS = Math.Round(OBPASS / 12)

        ' Each of the five line slots moves both offensive ratings by one point. SelectedIndex 0
        ' adds 1, index 2 subtracts 1, and any other index, including -1 for no selection, leaves
        ' the rating as it is. An empty slot costs one point on both ratings. Together the five
        ' slots shift each rating by at most 5 either way. For example, a 72 with five empty slots
        ' drops to 67 and is then raised to 70 by the clamp.
        If OLstarter1.Text <> "(none)" Then
            ' Only OL names are matched. A name that matches none of the eight rows changes
            ' nothing, unlike "(none)", which costs a point on both ratings. For example, OL3 in
            ' this slot with run index 0 and pass index 2 gives OBRUN +1 and OBPASS −1.
            Select Case OLstarter1.Text
                Case OL1name.Text
                    ' Index 0 counts as +1 here and is saved as 1 by the save routine, and index 2
                    ' is −1 in both places. Reordering the combobox items would therefore change
                    ' both the rating and the saved file.
                    If OL1run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
            End Select
        Else
            ' Each of the five slots applies this −1 on its own. For example, two empty slots and
            ' three Neutral starters lower both ratings by 2.
            OBRUN -= 1
            OBPASS -= 1
        End If

        If OLstarter2.Text <> "(none)" Then
            ' The same lineman chosen in two line slots applies that lineman's adjustment twice,
            ' once per slot.
            Select Case OLstarter2.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
            End Select
        Else
            ' An empty second slot takes another point off both ratings, on top of any point lost
            ' or gained in the first slot.
            OBRUN -= 1
            OBPASS -= 1
        End If

        If OLstarter3.Text <> "(none)" Then
            Select Case OLstarter3.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
            End Select
        Else
            OBRUN -= 1
            OBPASS -= 1
        End If

        If OLstarter4.Text <> "(none)" Then
            Select Case OLstarter4.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
            End Select
        Else
            OBRUN -= 1
            OBPASS -= 1
        End If

        ' The fifth slot is the last adjustment before the clamp. For example, a 74 with five
        ' starters at index 0 becomes 79 before clamping.
        If OLstarter5.Text <> "(none)" Then
            Select Case OLstarter5.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        OBRUN += 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        OBRUN -= 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        OBPASS += 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        OBPASS -= 1
                    End If
            End Select
        Else
            OBRUN -= 1
            OBPASS -= 1
        End If

        ' The clamp runs after the line adjustments, so they can never leave a rating outside
        ' 70–100. A bonus that would lift a rating past 100 is lost.
        If OBRUN > 100 Then
            OBRUN = 100
        ElseIf OBRUN < 70 Then
            OBRUN = 70
        End If
        ' OBPASS is clamped separately from OBRUN, so one rating can sit at a limit while the
        ' other does not.
        If OBPASS > 100 Then
            OBPASS = 100
        ElseIf OBPASS < 70 Then
            OBPASS = 70
        End If

        ' After rounding and the one-point steps, OBRUN and OBPASS already hold whole numbers, so
        ' CInt only changes the type.
        ORR.Text = CInt(OBRUN)
        OPR.Text = CInt(OBPASS)
    End Sub

End Class
