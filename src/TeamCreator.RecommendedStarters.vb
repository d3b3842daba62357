Imports System.ComponentModel
Imports VB = Microsoft.VisualBasic
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every starter label from the current entries, one position at a time. SortMachine
    ''' serves as a scratch grid: column 0 holds the name and column 1 the score. After a descending
    ''' sort, names are read with Item(column, row) from row 0 down. A slot whose name has 0 or 1
    ''' characters counts as empty. Every rating field read for a listed player must hold a number,
    ''' because CInt and CDec throw on blank or non-numeric text.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Cleardepth runs before the scratch grid is touched, so every list below works from the
        ' entries as they stand when the button is pressed.
        Cleardepth()

        ' The grid is cleared before each position so that earlier candidates never rank in the
        ' next list.
        SortMachine.Rows.Clear()
        ' rating is Decimal, so the fractional tiebreakers below survive until they are stored in
        ' the score column and compared by the sort: tenths from run rating, hundredths from
        ' catches, sacks and interceptions, and two-hundredths from tackles for loss.
        Dim rating As Decimal = 0
        ' TypBonus holds 3, 1 or 0 for a quarterback's type and is read only in the quarterback
        ' blocks. The resets after each later position keep it at 0.
        Dim TypBonus As Decimal = 0
        Dim totrating As Decimal = 0
        TypBonus = 0

        ' A name of two or more characters puts a quarterback on the list. His pass rating, run
        ' rating and type boxes are read only inside this branch, so an empty slot's boxes may be
        ' blank.
        If QB1name.Text.Length > 1 Then
            ' The type is compared as exact text, so a value such as "A " with a trailing space
            ' falls through to the zero bonus.
            If QB1aud.Text = "A" Then
                TypBonus = 3
            ElseIf QB1aud.Text = "B" Then
                TypBonus = 1
            End If
            ' For example, pass 80, type "A" and run 50 give 80 + 3 + 5 = 88. Any type other than
            ' "A" or "B" adds nothing.
            rating = CInt(QB1passrating.Text) + TypBonus + (CInt(QB1runrating.Text) / 10)
            ' Each row pairs the name that will later be shown in the starter label with its
            ' Decimal score. The sort orders rows by the score column alone.
            SortMachine.Rows.Add(QB1name.Text, rating)
        End If

        ' The bonus is reset before each quarterback. Otherwise a QB whose type is neither "A" nor
        ' "B" would inherit the previous QB's bonus.
        TypBonus = 0
        ' The second to fourth quarterbacks repeat the first one's steps with their own boxes.
        ' Each computes rating afresh, so only the bonus needs the reset above.
        If QB2name.Text.Length > 1 Then
            If QB2aud.Text = "A" Then
                TypBonus = 3
            ElseIf QB2aud.Text = "B" Then
                TypBonus = 1
            End If
            ' As a worked comparison, pass 80, type "B" and run 70 give 80 + 1 + 7 = 88, level
            ' with the type "A" example above. The two points between "A" and "B" therefore weigh
            ' as much as twenty points of run rating.
            rating = CInt(QB2passrating.Text) + TypBonus + (CInt(QB2runrating.Text) / 10)
            SortMachine.Rows.Add(QB2name.Text, rating)
        End If

        TypBonus = 0
        If QB3name.Text.Length > 1 Then
            If QB3aud.Text = "A" Then
                TypBonus = 3
            ElseIf QB3aud.Text = "B" Then
                TypBonus = 1
            End If
            rating = CInt(QB3passrating.Text) + TypBonus + (CInt(QB3runrating.Text) / 10)
            SortMachine.Rows.Add(QB3name.Text, rating)
        End If

        TypBonus = 0
        If QB4name.Text.Length > 1 Then
            If QB4aud.Text = "A" Then
                TypBonus = 3
            ElseIf QB4aud.Text = "B" Then
                TypBonus = 1
            End If
            rating = CInt(QB4passrating.Text) + TypBonus + (CInt(QB4runrating.Text) / 10)
            SortMachine.Rows.Add(QB4name.Text, rating)
        End If
        ' The bonus is zeroed once more so that the later blocks, none of which set it, start from
        ' 0.
        TypBonus = 0

        ' A descending sort on the score column puts the highest score in row 0. Only that row is
        ' read for the single quarterback starter.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' An empty first cell means no one qualified. A cell holding Nothing also compares equal
        ' to "" here. Only one starter is read, so no filler row is added.
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        ' The label takes the text in column 0, row 0: the best quarterback's name or "(none)".
        QBstarter1.Text = SortMachine.Item(0, 0).Value

        ' These resets between positions keep one position's leftovers from reaching the next.
        ' Where rating is assigned afresh they change nothing, but the return lists further down
        ' add onto rating and rely on it starting at 0.
        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' A back needs a name of at least two characters. Both his run and receiving rating boxes
        ' are then read, so both must hold numbers.
        If RB1name.Text.Length > 1 Then
            ' Receiving ability shifts the run rating around a base of 70. For example, run 75
            ' with rec 90 gives 75 + 2 = 77, and rec 50 gives 73.
            rating = CInt(RB1runrating.Text) + ((CInt(RB1recrating.Text) - 70) / 10)
            SortMachine.Rows.Add(RB1name.Text, rating)
        End If
        If RB2name.Text.Length > 1 Then
            ' Each back's score is computed the same way. A receiving rating below 70 lowers it,
            ' so run 80 with rec 60 gives 80 - 1 = 79.
            rating = CInt(RB2runrating.Text) + ((CInt(RB2recrating.Text) - 70) / 10)
            SortMachine.Rows.Add(RB2name.Text, rating)
        End If
        If RB3name.Text.Length > 1 Then
            rating = CInt(RB3runrating.Text) + ((CInt(RB3recrating.Text) - 70) / 10)
            SortMachine.Rows.Add(RB3name.Text, rating)
        End If
        If RB4name.Text.Length > 1 Then
            rating = CInt(RB4runrating.Text) + ((CInt(RB4recrating.Text) - 70) / 10)
            SortMachine.Rows.Add(RB4name.Text, rating)
        End If
        If RB5name.Text.Length > 1 Then
            rating = CInt(RB5runrating.Text) + ((CInt(RB5recrating.Text) - 70) / 10)
            SortMachine.Rows.Add(RB5name.Text, rating)
        End If

        ' WR slots join the same list as the backs, ranked by run rating alone. A receiver can
        ' therefore win a back starter slot.
        If WR1name.Text.Length > 1 Then
            ' Receivers enter on run rating with no receiving adjustment. A receiver with run 78
            ' therefore outranks a back with run 75 and rec 80, who scores 75 + 1 = 76.
            rating = CInt(WR1runrating.Text)
            SortMachine.Rows.Add(WR1name.Text, rating)
        End If
        If WR2name.Text.Length > 1 Then
            rating = CInt(WR2runrating.Text)
            SortMachine.Rows.Add(WR2name.Text, rating)
        End If
        If WR3name.Text.Length > 1 Then
            rating = CInt(WR3runrating.Text)
            SortMachine.Rows.Add(WR3name.Text, rating)
        End If
        If WR4name.Text.Length > 1 Then
            rating = CInt(WR4runrating.Text)
            SortMachine.Rows.Add(WR4name.Text, rating)
        End If
        If WR5name.Text.Length > 1 Then
            rating = CInt(WR5runrating.Text)
            SortMachine.Rows.Add(WR5name.Text, rating)
        End If
        If WR6name.Text.Length > 1 Then
            rating = CInt(WR6runrating.Text)
            SortMachine.Rows.Add(WR6name.Text, rating)
        End If
        If WR7name.Text.Length > 1 Then
            rating = CInt(WR7runrating.Text)
            SortMachine.Rows.Add(WR7name.Text, rating)
        End If
        If WR8name.Text.Length > 1 Then
            rating = CInt(WR8runrating.Text)
            SortMachine.Rows.Add(WR8name.Text, rating)
        End If

        ' The combined back and receiver list is sorted once, and its top two rows become the two
        ' back starters.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
            ' Two backs are read, so a filler row is added so that row 1 exists. Fillers are added
            ' only when the first cell is empty and only after the sort, so they never rank above
            ' real players.
            SortMachine.Rows.Add("(none)", 0.0)
        End If
        ' The highest-scoring back or receiver takes RBstarter1 and the next takes RBstarter2.
        ' Both labels feed the return-list penalties later on.
        RBstarter1.Text = SortMachine.Item(0, 0).Value
        ' When no one qualified, row 1 is the filler row added just above.
        RBstarter2.Text = SortMachine.Item(0, 1).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        ' A player chosen as a back starter is not excluded from this list, so the same name can
        ' appear in both the back and the receiver starter labels.
        SortMachine.Rows.Clear()
        ' Backs join the receiver list by receiving rating. This gate needs the rating text to be
        ' at least two characters long, so a back with a one-digit rating is left out.
        If (RB1name.Text.Length > 1 And RB1recrating.Text.Length > 1) Then
            ' Backs enter with the receiving rating alone and no catch tiebreaker. A back at 80
            ' therefore ranks below a receiver at 80 who has any catches, for example 80.20 with
            ' 20 catches.
            SortMachine.Rows.Add(RB1name.Text, CDec(RB1recrating.Text))
        End If
        If RB2name.Text.Length > 1 And RB2recrating.Text.Length > 1 Then
            SortMachine.Rows.Add(RB2name.Text, CDec(RB2recrating.Text))
        End If
        If RB3name.Text.Length > 1 And RB3recrating.Text.Length > 1 Then
            SortMachine.Rows.Add(RB3name.Text, CDec(RB3recrating.Text))
        End If
        If RB4name.Text.Length > 1 And RB4recrating.Text.Length > 1 Then
            SortMachine.Rows.Add(RB4name.Text, CDec(RB4recrating.Text))
        End If
        If RB5name.Text.Length > 1 And RB5recrating.Text.Length > 1 Then
            SortMachine.Rows.Add(RB5name.Text, CDec(RB5recrating.Text))
        End If

        ' A receiver needs only a name to enter. His receiving rating box must then hold a number,
        ' while the catch count may be blank.
        If WR1name.Text.Length > 1 Then
            If WR1rec.Text <> "" Then
                ' The catch count is a tiebreaker worth count/100. For example, rating 80 with 45
                ' catches gives 80.45. A count of 100 or more adds a whole point and can outrank a
                ' higher rating. A blank count uses the rating alone.
                rating = CInt(WR1recrating.Text) + (CInt(WR1rec.Text) / 100)
            Else
                ' A blank count scores the rating alone, so the receiver ties a back with the same
                ' receiving rating.
                rating = CInt(WR1recrating.Text)
            End If

            SortMachine.Rows.Add(WR1name.Text, rating)
        End If
        If WR2name.Text.Length > 1 Then
            If WR2rec.Text <> "" Then
                rating = CInt(WR2recrating.Text) + (CInt(WR2rec.Text) / 100)
            Else
                rating = CInt(WR2recrating.Text)
            End If

            SortMachine.Rows.Add(WR2name.Text, rating)
        End If
        If WR3name.Text.Length > 1 Then
            If WR3rec.Text <> "" Then
                rating = CInt(WR3recrating.Text) + (CInt(WR3rec.Text) / 100)
            Else
                rating = CInt(WR3recrating.Text)
            End If

            SortMachine.Rows.Add(WR3name.Text, rating)
        End If
        If WR4name.Text.Length > 1 Then
            If WR4rec.Text <> "" Then
                rating = CInt(WR4recrating.Text) + (CInt(WR4rec.Text) / 100)
            Else
                rating = CInt(WR4recrating.Text)
            End If

            SortMachine.Rows.Add(WR4name.Text, rating)
        End If
        If WR5name.Text.Length > 1 Then
            If WR5rec.Text <> "" Then
                rating = CInt(WR5recrating.Text) + (CInt(WR5rec.Text) / 100)
            Else
                rating = CInt(WR5recrating.Text)
            End If

            SortMachine.Rows.Add(WR5name.Text, rating)
        End If
        If WR6name.Text.Length > 1 Then
            If WR6rec.Text <> "" Then
                rating = CInt(WR6recrating.Text) + (CInt(WR6rec.Text) / 100)
            Else
                rating = CInt(WR6recrating.Text)
            End If

            SortMachine.Rows.Add(WR6name.Text, rating)
        End If
        If WR7name.Text.Length > 1 Then
            If WR7rec.Text <> "" Then
                rating = CInt(WR7recrating.Text) + (CInt(WR7rec.Text) / 100)
            Else
                rating = CInt(WR7recrating.Text)
            End If

            SortMachine.Rows.Add(WR7name.Text, rating)
        End If
        If WR8name.Text.Length > 1 Then
            If WR8rec.Text <> "" Then
                rating = CInt(WR8recrating.Text) + (CInt(WR8rec.Text) / 100)
            Else
                rating = CInt(WR8recrating.Text)
            End If

            SortMachine.Rows.Add(WR8name.Text, rating)
        End If

        ' One sort ranks backs and receivers together by this receiving score, and the top three
        ' rows become the receiver starters.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        ' Two filler rows are appended after the sort whether or not the first cell was empty, so
        ' rows 1 and 2 can be read when only one player qualified. With three or more candidates
        ' the fillers sit below every real player and are never read.
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        WRstarter1.Text = SortMachine.Item(0, 0).Value
        WRstarter2.Text = SortMachine.Item(0, 1).Value
        ' The third receiver comes from row 2, which is a filler "(none)" when only two players
        ' qualified.
        WRstarter3.Text = SortMachine.Item(0, 2).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' A defensive back needs a name. All three of his interception, sack and tackle-for-loss
        ' rating boxes must then hold numbers.
        If DB1name.Text.Length > 1 Then
            ' Interception rating leads, and sacks and tackles for loss act as tiebreakers. For
            ' example, INT 70, SK 40 and TFL 60 give 70 + 0.4 + 0.3 = 70.7.
            rating = CInt(DB1INTrating.Text) + (CDec(DB1SKrating.Text) / 100) + (CDec(DB1TFLrating.Text) / 200)

            ' As a further example, INT 70 with SK 100 and TFL 100 gives 70 + 1 + 0.5 = 71.5. That
            ' outranks INT 71 with zero sacks and tackles, so the tiebreakers together can
            ' outweigh one interception point.
            SortMachine.Rows.Add(DB1name.Text, rating)
        End If
        If DB2name.Text.Length > 1 Then
            rating = CInt(DB2INTrating.Text) + (CDec(DB2SKrating.Text) / 100) + (CDec(DB2TFLrating.Text) / 200)

            SortMachine.Rows.Add(DB2name.Text, rating)
        End If
        If DB3name.Text.Length > 1 Then
            rating = CInt(DB3INTrating.Text) + (CDec(DB3SKrating.Text) / 100) + (CDec(DB3TFLrating.Text) / 200)

            SortMachine.Rows.Add(DB3name.Text, rating)
        End If
        If DB4name.Text.Length > 1 Then
            rating = CInt(DB4INTrating.Text) + (CDec(DB4SKrating.Text) / 100) + (CDec(DB4TFLrating.Text) / 200)

            SortMachine.Rows.Add(DB4name.Text, rating)
        End If
        If DB5name.Text.Length > 1 Then
            rating = CInt(DB5INTrating.Text) + (CDec(DB5SKrating.Text) / 100) + (CDec(DB5TFLrating.Text) / 200)

            SortMachine.Rows.Add(DB5name.Text, rating)
        End If
        If DB6name.Text.Length > 1 Then
            rating = CInt(DB6INTrating.Text) + (CDec(DB6SKrating.Text) / 100) + (CDec(DB6TFLrating.Text) / 200)

            SortMachine.Rows.Add(DB6name.Text, rating)
        End If


        ' The list is sorted descending on the combined defensive back score, and rows 0 to 3
        ' become the four DB starters.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' Four DBs are read, so three filler rows follow the renamed first cell.
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        DBstarter1.Text = SortMachine.Item(0, 0).Value
        DBstarter2.Text = SortMachine.Item(0, 1).Value
        DBstarter3.Text = SortMachine.Item(0, 2).Value
        ' DBstarter4 is read from row 3, which holds a filler when fewer than four backs
        ' qualified.
        DBstarter4.Text = SortMachine.Item(0, 3).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        ' The kickoff list takes up to five kickers. A kicker with a name but a blank tb box is
        ' left off rather than read.
        SortMachine.Rows.Clear()
        ' The kickoff specialist is ranked by the tb value itself. This gate accepts a single
        ' character, unlike the back receiving gate above.
        If (K1name.Text.Length > 1 And K1tb.Text.Length > 0) Then
            ' The tb text is converted with CDec, so once it is non-empty it must hold a number. A
            ' higher value ranks first.
            SortMachine.Rows.Add(K1name.Text, CDec(K1tb.Text))
        End If
        If K2name.Text.Length > 1 And K2tb.Text.Length > 0 Then
            SortMachine.Rows.Add(K2name.Text, CDec(K2tb.Text))
        End If
        If K3name.Text.Length > 1 And K3tb.Text.Length > 0 Then
            SortMachine.Rows.Add(K3name.Text, CDec(K3tb.Text))
        End If
        If K4name.Text.Length > 1 And K4tb.Text.Length > 0 Then
            SortMachine.Rows.Add(K4name.Text, CDec(K4tb.Text))
        End If
        If K5name.Text.Length > 1 And K5tb.Text.Length > 0 Then
            SortMachine.Rows.Add(K5name.Text, CDec(K5tb.Text))
        End If

        ' The top tb value wins KOSstarter1. Only row 0 is read, so no filler row is needed.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        KOSstarter1.Text = SortMachine.Item(0, 0).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' Entry is gated on the K#p field being non-empty, but the value ranked is K#Prating.
        If (K1name.Text.Length > 1 And K1p.Text.Length > 0) Then
            ' Although only K1p is tested, CDec reads K1Prating for the score, so K1Prating must
            ' hold a number whenever K1p is non-empty.
            SortMachine.Rows.Add(K1name.Text, CDec(K1Prating.Text))
        End If
        If K2name.Text.Length > 1 And K2p.Text.Length > 0 Then
            SortMachine.Rows.Add(K2name.Text, CDec(K2Prating.Text))
        End If
        If K3name.Text.Length > 1 And K3p.Text.Length > 0 Then
            SortMachine.Rows.Add(K3name.Text, CDec(K3Prating.Text))
        End If
        If K4name.Text.Length > 1 And K4p.Text.Length > 0 Then
            SortMachine.Rows.Add(K4name.Text, CDec(K4Prating.Text))
        End If
        If K5name.Text.Length > 1 And K5p.Text.Length > 0 Then
            SortMachine.Rows.Add(K5name.Text, CDec(K5Prating.Text))
        End If

        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        ' The kicker with the highest punting rating becomes the punter. Each kicker list is built
        ' independently, so one kicker can also hold the kickoff and place-kicking labels.
        Pstarter1.Text = SortMachine.Item(0, 0).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' Each lineman's score weighs tackles for loss in full, sacks at half and interceptions at
        ' a hundredth. All three boxes must hold numbers once the name qualifies.
        If DL1name.Text.Length > 1 Then
            ' Sacks count half and interceptions serve as a tiebreaker. For example, TFL 60, SK 50
            ' and INT 20 give 60 + 25 + 0.2 = 85.2.
            rating = CInt(DL1TFLrating.Text) + (CDec(DL1SKrating.Text) / 2) + (CDec(DL1INTrating.Text) / 100)

            SortMachine.Rows.Add(DL1name.Text, rating)
        End If
        If DL2name.Text.Length > 1 Then
            ' For instance, TFL 70 with SK 60 and TFL 60 with SK 80 both reach 100, and the
            ' interception rating then decides between them.
            rating = CInt(DL2TFLrating.Text) + (CDec(DL2SKrating.Text) / 2) + (CDec(DL2INTrating.Text) / 100)

            SortMachine.Rows.Add(DL2name.Text, rating)
        End If
        If DL3name.Text.Length > 1 Then
            rating = CInt(DL3TFLrating.Text) + (CDec(DL3SKrating.Text) / 2) + (CDec(DL3INTrating.Text) / 100)

            SortMachine.Rows.Add(DL3name.Text, rating)
        End If
        If DL4name.Text.Length > 1 Then
            rating = CInt(DL4TFLrating.Text) + (CDec(DL4SKrating.Text) / 2) + (CDec(DL4INTrating.Text) / 100)

            SortMachine.Rows.Add(DL4name.Text, rating)
        End If
        If DL5name.Text.Length > 1 Then
            rating = CInt(DL5TFLrating.Text) + (CDec(DL5SKrating.Text) / 2) + (CDec(DL5INTrating.Text) / 100)

            SortMachine.Rows.Add(DL5name.Text, rating)
        End If
        If DL6name.Text.Length > 1 Then
            rating = CInt(DL6TFLrating.Text) + (CDec(DL6SKrating.Text) / 2) + (CDec(DL6INTrating.Text) / 100)

            SortMachine.Rows.Add(DL6name.Text, rating)
        End If


        ' Sorted descending, the top four linemen fill DLstarter1 to DLstarter4, and the fillers
        ' below cover any shortfall.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        DLstarter1.Text = SortMachine.Item(0, 0).Value
        DLstarter2.Text = SortMachine.Item(0, 1).Value
        DLstarter3.Text = SortMachine.Item(0, 2).Value
        DLstarter4.Text = SortMachine.Item(0, 3).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' Linebackers are scored from the same three kinds of rating box as linemen, and each box
        ' must hold a number.
        If LB1name.Text.Length > 1 Then
            ' Unlike linemen, linebackers get interceptions at full weight. For example, TFL 60,
            ' SK 50 and INT 20 give 60 + 25 + 20 = 105.
            rating = CInt(LB1TFLrating.Text) + (CDec(LB1SKrating.Text) / 2) + CDec(LB1INTrating.Text)

            SortMachine.Rows.Add(LB1name.Text, rating)
        End If
        If LB2name.Text.Length > 1 Then
            ' Because interceptions count in full, TFL 60, SK 40 and INT 30 (60 + 20 + 30 = 110)
            ' outranks TFL 80, SK 40 and INT 0 (80 + 20 = 100).
            rating = CInt(LB2TFLrating.Text) + (CDec(LB2SKrating.Text) / 2) + CDec(LB2INTrating.Text)

            SortMachine.Rows.Add(LB2name.Text, rating)
        End If
        If LB3name.Text.Length > 1 Then
            rating = CInt(LB3TFLrating.Text) + (CDec(LB3SKrating.Text) / 2) + CDec(LB3INTrating.Text)

            SortMachine.Rows.Add(LB3name.Text, rating)
        End If
        If LB4name.Text.Length > 1 Then
            rating = CInt(LB4TFLrating.Text) + (CDec(LB4SKrating.Text) / 2) + CDec(LB4INTrating.Text)

            SortMachine.Rows.Add(LB4name.Text, rating)
        End If
        If LB5name.Text.Length > 1 Then
            rating = CInt(LB5TFLrating.Text) + (CDec(LB5SKrating.Text) / 2) + CDec(LB5INTrating.Text)

            SortMachine.Rows.Add(LB5name.Text, rating)
        End If
        If LB6name.Text.Length > 1 Then
            rating = CInt(LB6TFLrating.Text) + (CDec(LB6SKrating.Text) / 2) + CDec(LB6INTrating.Text)

            SortMachine.Rows.Add(LB6name.Text, rating)
        End If

        ' Linebacker ranking follows the lineman steps: sort, rename an empty first cell, append
        ' three fillers and read four rows.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)

        LBstarter1.Text = SortMachine.Item(0, 0).Value
        LBstarter2.Text = SortMachine.Item(0, 1).Value
        LBstarter3.Text = SortMachine.Item(0, 2).Value
        LBstarter4.Text = SortMachine.Item(0, 3).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        'sort kicker
        SortMachine.Rows.Clear()
        If (K1name.Text.Length > 1 And K1lg.Text.Length > 0) Then
            ' Short kicks weigh five times and mid-range kicks three times. For example, short 80,
            ' mid 70, long 50 and lg 55 give 400 + 210 + 50 + 55 = 715. A kicker with blank lg
            ' text is left out whatever his other ratings.
            rating = (CDec(K1shortrating.Text) * 5) + (CDec(K1midrating.Text) * 3) + CDec(K1longrating.Text) + CDec(K1lg.Text)

            ' Once FGrating has set the range labels, each holds 70 to 100. Short kicks then add
            ' 350 to 500 points, mid kicks 210 to 300 and long kicks 70 to 100, so a one-point
            ' short-range gap (5) matches a five-point long-range gap.
            SortMachine.Rows.Add(K1name.Text, rating)
        End If
        If (K2name.Text.Length > 1 And K2lg.Text.Length > 0) Then
            rating = (CDec(K2shortrating.Text) * 5) + (CDec(K2midrating.Text) * 3) + CDec(K2longrating.Text) + CDec(K2lg.Text)

            SortMachine.Rows.Add(K2name.Text, rating)
        End If
        If (K3name.Text.Length > 1 And K3lg.Text.Length > 0) Then
            rating = (CDec(K3shortrating.Text) * 5) + (CDec(K3midrating.Text) * 3) + CDec(K3longrating.Text) + CDec(K3lg.Text)

            SortMachine.Rows.Add(K3name.Text, rating)
        End If
        If (K4name.Text.Length > 1 And K4lg.Text.Length > 0) Then
            rating = (CDec(K4shortrating.Text) * 5) + (CDec(K4midrating.Text) * 3) + CDec(K4longrating.Text) + CDec(K4lg.Text)

            SortMachine.Rows.Add(K4name.Text, rating)
        End If
        If (K5name.Text.Length > 1 And K5lg.Text.Length > 0) Then
            rating = (CDec(K5shortrating.Text) * 5) + (CDec(K5midrating.Text) * 3) + CDec(K5longrating.Text) + CDec(K5lg.Text)

            SortMachine.Rows.Add(K5name.Text, rating)
        End If

        ' The kicker with the largest weighted sum becomes Kstarter1. Only row 0 is read.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        Kstarter1.Text = SortMachine.Item(0, 0).Value


        'sort kickreturner
        rating = 0
        totrating = 0
        TypBonus = 0

        ' The kick-return list gathers KR slots, defensive backs, receivers and backs, in that
        ' order, into one grid before a single sort.
        SortMachine.Rows.Clear()

        ' Players in KR slots enter with their KR rating alone and never take the penalty.
        ' Repeated names are never removed, so a player listed both in a KR slot and in a position
        ' slot appears twice and can fill both returner slots.
        rating = 0
        ' KR slots enter on name alone, so each KR rating box behind a filled name must hold a
        ' number.
        If KR1name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR1name.Text, CDec(KR1KRrating.Text))
        End If

        If KR2name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR2name.Text, CDec(KR2KRrating.Text))
        End If

        If KR3name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR3name.Text, CDec(KR3KRrating.Text))
        End If

        If KR4name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR4name.Text, CDec(KR4KRrating.Text))
        End If
        If DB1name.Text.Length > 1 Then

            ' Position players join the kick-return list only after the DB, WR and RB starters
            ' have been set, since the -4 goes to anyone whose name matches a DB starter label.
            ' For example, a starting DB with KR rating 72 enters at 68, so a bench player at 70
            ' ranks above him. Names are matched as exact text.
            If DB1name.Text = DBstarter1.Text Or DB1name.Text = DBstarter2.Text Or DB1name.Text = DBstarter3.Text Or DB1name.Text = DBstarter4.Text Then
                ' The penalty is written into rating, which is 0 at this point, and the return
                ' rating is then added on top. A non-starter keeps the 0 and enters on his return
                ' rating alone.
                rating = -4
            End If

            rating = rating + CDec(DB1KRrating.Text)
            SortMachine.Rows.Add(DB1name.Text, rating)
        End If
        ' Rating must go back to 0 before each candidate. The penalty is assigned first and the
        ' return rating is then added to whatever rating holds, so without the reset one
        ' candidate's total would be added into the next.
        rating = 0

        ' DB2 to DB6 repeat the DB1 steps with their own boxes, each after rating has gone back to
        ' 0.
        If DB2name.Text.Length > 1 Then
            If DB2name.Text = DBstarter1.Text Or DB2name.Text = DBstarter2.Text Or DB2name.Text = DBstarter3.Text Or DB2name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB2KRrating.Text)
            SortMachine.Rows.Add(DB2name.Text, rating)
        End If

        rating = 0
        If DB3name.Text.Length > 1 Then
            If DB3name.Text = DBstarter1.Text Or DB3name.Text = DBstarter2.Text Or DB3name.Text = DBstarter3.Text Or DB3name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB3KRrating.Text)
            SortMachine.Rows.Add(DB3name.Text, rating)
        End If

        rating = 0
        If DB4name.Text.Length > 1 Then
            If DB4name.Text = DBstarter1.Text Or DB4name.Text = DBstarter2.Text Or DB4name.Text = DBstarter3.Text Or DB4name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB4KRrating.Text)
            SortMachine.Rows.Add(DB4name.Text, rating)
        End If

        rating = 0
        If DB5name.Text.Length > 1 Then
            If DB5name.Text = DBstarter1.Text Or DB5name.Text = DBstarter2.Text Or DB5name.Text = DBstarter3.Text Or DB5name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB5KRrating.Text)
            SortMachine.Rows.Add(DB5name.Text, rating)
        End If

        rating = 0
        If DB6name.Text.Length > 1 Then
            If DB6name.Text = DBstarter1.Text Or DB6name.Text = DBstarter2.Text Or DB6name.Text = DBstarter3.Text Or DB6name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB6KRrating.Text)
            SortMachine.Rows.Add(DB6name.Text, rating)
        End If

        rating = 0
        ' Receivers' return scores use the same reset-then-penalty steps as the defensive backs'
        ' scores.
        If WR1name.Text.Length > 1 Then
            ' The WR and RB starter lists are both drawn from the RB and WR slots. A receiver is
            ' therefore penalized when he starts at either receiver or back.
            If WR1name.Text = WRstarter1.Text Or WR1name.Text = WRstarter2.Text Or WR1name.Text = WRstarter3.Text Or WR1name.Text = RBstarter1.Text Or WR1name.Text = RBstarter2.Text Then
                rating = -4
            End If
            ' For example, a receiver named in WRstarter3 with KR rating 74 enters at 70, below a
            ' bench receiver at 71.
            rating = rating + CDec(WR1KRrating.Text)
            SortMachine.Rows.Add(WR1name.Text, rating)
        End If

        rating = 0
        If WR2name.Text.Length > 1 Then
            If WR2name.Text = WRstarter1.Text Or WR2name.Text = WRstarter2.Text Or WR2name.Text = WRstarter3.Text Or WR2name.Text = RBstarter1.Text Or WR2name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR2KRrating.Text)
            SortMachine.Rows.Add(WR2name.Text, rating)
        End If

        rating = 0
        If WR3name.Text.Length > 1 Then
            If WR3name.Text = WRstarter1.Text Or WR3name.Text = WRstarter2.Text Or WR3name.Text = WRstarter3.Text Or WR3name.Text = RBstarter1.Text Or WR3name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR3KRrating.Text)
            SortMachine.Rows.Add(WR3name.Text, rating)
        End If

        rating = 0
        If WR4name.Text.Length > 1 Then
            If WR4name.Text = WRstarter1.Text Or WR4name.Text = WRstarter2.Text Or WR4name.Text = WRstarter3.Text Or WR4name.Text = RBstarter1.Text Or WR4name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR4KRrating.Text)
            SortMachine.Rows.Add(WR4name.Text, rating)
        End If

        rating = 0
        If WR5name.Text.Length > 1 Then
            If WR5name.Text = WRstarter1.Text Or WR5name.Text = WRstarter2.Text Or WR5name.Text = WRstarter3.Text Or WR5name.Text = RBstarter1.Text Or WR5name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR5KRrating.Text)
            SortMachine.Rows.Add(WR5name.Text, rating)
        End If

        rating = 0
        If WR6name.Text.Length > 1 Then
            If WR6name.Text = WRstarter1.Text Or WR6name.Text = WRstarter2.Text Or WR6name.Text = WRstarter3.Text Or WR6name.Text = RBstarter1.Text Or WR6name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR6KRrating.Text)
            SortMachine.Rows.Add(WR6name.Text, rating)
        End If

        rating = 0
        If WR7name.Text.Length > 1 Then
            If WR7name.Text = WRstarter1.Text Or WR7name.Text = WRstarter2.Text Or WR7name.Text = WRstarter3.Text Or WR7name.Text = RBstarter1.Text Or WR7name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR7KRrating.Text)
            SortMachine.Rows.Add(WR7name.Text, rating)
        End If

        rating = 0
        If WR8name.Text.Length > 1 Then
            If WR8name.Text = WRstarter1.Text Or WR8name.Text = WRstarter2.Text Or WR8name.Text = WRstarter3.Text Or WR8name.Text = RBstarter1.Text Or WR8name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR8KRrating.Text)
            SortMachine.Rows.Add(WR8name.Text, rating)
        End If

        rating = 0
        If RB1name.Text.Length > 1 Then
            ' A back takes the -4 under the same rule, when he matches any RB or WR starter.
            If RB1name.Text = RBstarter1.Text Or RB1name.Text = RBstarter2.Text Or RB1name.Text = WRstarter1.Text Or RB1name.Text = WRstarter2.Text Or RB1name.Text = WRstarter3.Text Then
                rating = -4
            End If
            ' For example, a back named in RBstarter1 with KR rating 75 enters at 71, below a
            ' bench back or a KR-slot player at 72.
            rating = rating + CDec(RB1KRrating.Text)
            SortMachine.Rows.Add(RB1name.Text, rating)
        End If

        rating = 0
        If RB2name.Text.Length > 1 Then
            If RB2name.Text = RBstarter1.Text Or RB2name.Text = RBstarter2.Text Or RB2name.Text = WRstarter1.Text Or RB2name.Text = WRstarter2.Text Or RB2name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB2KRrating.Text)
            SortMachine.Rows.Add(RB2name.Text, rating)
        End If

        rating = 0
        If RB3name.Text.Length > 1 Then
            If RB3name.Text = RBstarter1.Text Or RB3name.Text = RBstarter2.Text Or RB3name.Text = WRstarter1.Text Or RB3name.Text = WRstarter2.Text Or RB3name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB3KRrating.Text)
            SortMachine.Rows.Add(RB3name.Text, rating)
        End If

        rating = 0
        If RB4name.Text.Length > 1 Then
            If RB4name.Text = RBstarter1.Text Or RB4name.Text = RBstarter2.Text Or RB4name.Text = WRstarter1.Text Or RB4name.Text = WRstarter2.Text Or RB4name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB4KRrating.Text)
            SortMachine.Rows.Add(RB4name.Text, rating)
        End If

        rating = 0
        If RB5name.Text.Length > 1 Then
            If RB5name.Text = RBstarter1.Text Or RB5name.Text = RBstarter2.Text Or RB5name.Text = WRstarter1.Text Or RB5name.Text = WRstarter2.Text Or RB5name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB5KRrating.Text)
            SortMachine.Rows.Add(RB5name.Text, rating)
        End If
        rating = 0
        ' All kick-return candidates are ranked together, and the top two rows become the two
        ' returners.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
            ' The filler gives row 1 a value when no one qualified.
            SortMachine.Rows.Add("(none)", 0.0)
        End If
        KRstarter1.Text = SortMachine.Item(0, 0).Value
        KRstarter2.Text = SortMachine.Item(0, 1).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        ' The grid is emptied so that no kick-return row carries into the punt-return ranking.
        SortMachine.Rows.Clear()

        ' Punt returners follow the kick-return rules, with PR ratings in place of KR ratings.
        ' They depend on the same starter labels.
        rating = 0
        If KR1name.Text.Length > 1 Then
            ' KR-slot players enter with their PR rating, so the same KR slots feed both return
            ' lists. Each PR rating box behind a filled name must hold a number.
            SortMachine.Rows.Add(KR1name.Text, CDec(KR1PRrating.Text))
        End If

        If KR2name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR2name.Text, CDec(KR2PRrating.Text))
        End If

        If KR3name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR3name.Text, CDec(KR3PRrating.Text))
        End If

        If KR4name.Text.Length > 1 Then
            SortMachine.Rows.Add(KR4name.Text, CDec(KR4PRrating.Text))
        End If
        If DB1name.Text.Length > 1 Then

            If DB1name.Text = DBstarter1.Text Or DB1name.Text = DBstarter2.Text Or DB1name.Text = DBstarter3.Text Or DB1name.Text = DBstarter4.Text Then
                rating = -4
            End If

            ' For example, a starting DB with PR rating 80 enters at 76 and still outranks a bench
            ' player at 75. The penalty changes the order only when two return ratings are less
            ' than four points apart; an exact four-point gap gives a tie.
            rating = rating + CDec(DB1PRrating.Text)
            SortMachine.Rows.Add(DB1name.Text, rating)
        End If
        rating = 0

        If DB2name.Text.Length > 1 Then
            If DB2name.Text = DBstarter1.Text Or DB2name.Text = DBstarter2.Text Or DB2name.Text = DBstarter3.Text Or DB2name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB2PRrating.Text)
            SortMachine.Rows.Add(DB2name.Text, rating)
        End If

        rating = 0
        If DB3name.Text.Length > 1 Then
            If DB3name.Text = DBstarter1.Text Or DB3name.Text = DBstarter2.Text Or DB3name.Text = DBstarter3.Text Or DB3name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB3PRrating.Text)
            SortMachine.Rows.Add(DB3name.Text, rating)
        End If

        rating = 0
        If DB4name.Text.Length > 1 Then
            If DB4name.Text = DBstarter1.Text Or DB4name.Text = DBstarter2.Text Or DB4name.Text = DBstarter3.Text Or DB4name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB4PRrating.Text)
            SortMachine.Rows.Add(DB4name.Text, rating)
        End If

        rating = 0
        If DB5name.Text.Length > 1 Then
            If DB5name.Text = DBstarter1.Text Or DB5name.Text = DBstarter2.Text Or DB5name.Text = DBstarter3.Text Or DB5name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB5PRrating.Text)
            SortMachine.Rows.Add(DB5name.Text, rating)
        End If

        rating = 0
        If DB6name.Text.Length > 1 Then
            If DB6name.Text = DBstarter1.Text Or DB6name.Text = DBstarter2.Text Or DB6name.Text = DBstarter3.Text Or DB6name.Text = DBstarter4.Text Then
                rating = -4
            End If
            rating = rating + CDec(DB6PRrating.Text)
            SortMachine.Rows.Add(DB6name.Text, rating)
        End If

        rating = 0
        If WR1name.Text.Length > 1 Then
            If WR1name.Text = WRstarter1.Text Or WR1name.Text = WRstarter2.Text Or WR1name.Text = WRstarter3.Text Or WR1name.Text = RBstarter1.Text Or WR1name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR1PRrating.Text)
            SortMachine.Rows.Add(WR1name.Text, rating)
        End If

        rating = 0
        If WR2name.Text.Length > 1 Then
            If WR2name.Text = WRstarter1.Text Or WR2name.Text = WRstarter2.Text Or WR2name.Text = WRstarter3.Text Or WR2name.Text = RBstarter1.Text Or WR2name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR2PRrating.Text)
            SortMachine.Rows.Add(WR2name.Text, rating)
        End If

        rating = 0
        If WR3name.Text.Length > 1 Then
            If WR3name.Text = WRstarter1.Text Or WR3name.Text = WRstarter2.Text Or WR3name.Text = WRstarter3.Text Or WR3name.Text = RBstarter1.Text Or WR3name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR3PRrating.Text)
            SortMachine.Rows.Add(WR3name.Text, rating)
        End If

        rating = 0
        If WR4name.Text.Length > 1 Then
            If WR4name.Text = WRstarter1.Text Or WR4name.Text = WRstarter2.Text Or WR4name.Text = WRstarter3.Text Or WR4name.Text = RBstarter1.Text Or WR4name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR4PRrating.Text)
            SortMachine.Rows.Add(WR4name.Text, rating)
        End If

        rating = 0
        If WR5name.Text.Length > 1 Then
            If WR5name.Text = WRstarter1.Text Or WR5name.Text = WRstarter2.Text Or WR5name.Text = WRstarter3.Text Or WR5name.Text = RBstarter1.Text Or WR5name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR5PRrating.Text)
            SortMachine.Rows.Add(WR5name.Text, rating)
        End If

        rating = 0
        If WR6name.Text.Length > 1 Then
            If WR6name.Text = WRstarter1.Text Or WR6name.Text = WRstarter2.Text Or WR6name.Text = WRstarter3.Text Or WR6name.Text = RBstarter1.Text Or WR6name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR6PRrating.Text)
            SortMachine.Rows.Add(WR6name.Text, rating)
        End If

        rating = 0
        If WR7name.Text.Length > 1 Then
            If WR7name.Text = WRstarter1.Text Or WR7name.Text = WRstarter2.Text Or WR7name.Text = WRstarter3.Text Or WR7name.Text = RBstarter1.Text Or WR7name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR7PRrating.Text)
            SortMachine.Rows.Add(WR7name.Text, rating)
        End If

        rating = 0
        If WR8name.Text.Length > 1 Then
            If WR8name.Text = WRstarter1.Text Or WR8name.Text = WRstarter2.Text Or WR8name.Text = WRstarter3.Text Or WR8name.Text = RBstarter1.Text Or WR8name.Text = RBstarter2.Text Then
                rating = -4
            End If
            rating = rating + CDec(WR8PRrating.Text)
            SortMachine.Rows.Add(WR8name.Text, rating)
        End If

        rating = 0
        If RB1name.Text.Length > 1 Then
            If RB1name.Text = RBstarter1.Text Or RB1name.Text = RBstarter2.Text Or RB1name.Text = WRstarter1.Text Or RB1name.Text = WRstarter2.Text Or RB1name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB1PRrating.Text)
            SortMachine.Rows.Add(RB1name.Text, rating)
        End If

        rating = 0
        If RB2name.Text.Length > 1 Then
            If RB2name.Text = RBstarter1.Text Or RB2name.Text = RBstarter2.Text Or RB2name.Text = WRstarter1.Text Or RB2name.Text = WRstarter2.Text Or RB2name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB2PRrating.Text)
            SortMachine.Rows.Add(RB2name.Text, rating)
        End If

        rating = 0
        If RB3name.Text.Length > 1 Then
            If RB3name.Text = RBstarter1.Text Or RB3name.Text = RBstarter2.Text Or RB3name.Text = WRstarter1.Text Or RB3name.Text = WRstarter2.Text Or RB3name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB3PRrating.Text)
            SortMachine.Rows.Add(RB3name.Text, rating)
        End If

        rating = 0
        If RB4name.Text.Length > 1 Then
            If RB4name.Text = RBstarter1.Text Or RB4name.Text = RBstarter2.Text Or RB4name.Text = WRstarter1.Text Or RB4name.Text = WRstarter2.Text Or RB4name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB4PRrating.Text)
            SortMachine.Rows.Add(RB4name.Text, rating)
        End If

        rating = 0
        If RB5name.Text.Length > 1 Then
            If RB5name.Text = RBstarter1.Text Or RB5name.Text = RBstarter2.Text Or RB5name.Text = WRstarter1.Text Or RB5name.Text = WRstarter2.Text Or RB5name.Text = WRstarter3.Text Then
                rating = -4
            End If
            rating = rating + CDec(RB5PRrating.Text)
            SortMachine.Rows.Add(RB5name.Text, rating)
        End If
        rating = 0
        ' The punt-return candidates are sorted once, and the top two become PRstarter1 and
        ' PRstarter2. As with kick returns, one player who appears twice can fill both.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
            SortMachine.Rows.Add("(none)", 0.0)
        End If
        PRstarter1.Text = SortMachine.Item(0, 0).Value
        PRstarter2.Text = SortMachine.Item(0, 1).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        SortMachine.Rows.Clear()
        ' Linemen are ranked by two selection indexes rather than rating text. No number
        ' conversion happens, so a lineman needs only a name to enter.
        If OL1name.Text.Length > 1 Then
            ' A lower selected index scores higher. For example, indexes 0 and 0 give 10, and 2
            ' and 3 give 5. A box with nothing selected has SelectedIndex -1 and so adds 1,
            ' ranking above index 0.
            rating = 10 - OL1run.SelectedIndex - OL1pass.SelectedIndex

            SortMachine.Rows.Add(OL1name.Text, rating)
        End If

        If OL2name.Text.Length > 1 Then
            ' For example, indexes 1 and 1 give 8, while 0 and 3 give 7. A lineman strong at one
            ' skill and weak at the other can therefore rank below an even one.
            rating = 10 - OL2run.SelectedIndex - OL2pass.SelectedIndex

            SortMachine.Rows.Add(OL2name.Text, rating)
        End If

        If OL3name.Text.Length > 1 Then
            rating = 10 - OL3run.SelectedIndex - OL3pass.SelectedIndex

            SortMachine.Rows.Add(OL3name.Text, rating)
        End If

        If OL4name.Text.Length > 1 Then
            rating = 10 - OL4run.SelectedIndex - OL4pass.SelectedIndex

            SortMachine.Rows.Add(OL4name.Text, rating)
        End If
        If OL5name.Text.Length > 1 Then
            rating = 10 - OL5run.SelectedIndex - OL5pass.SelectedIndex

            SortMachine.Rows.Add(OL5name.Text, rating)
        End If

        If OL6name.Text.Length > 1 Then
            rating = 10 - OL6run.SelectedIndex - OL6pass.SelectedIndex

            SortMachine.Rows.Add(OL6name.Text, rating)
        End If

        If OL7name.Text.Length > 1 Then
            rating = 10 - OL7run.SelectedIndex - OL7pass.SelectedIndex

            SortMachine.Rows.Add(OL7name.Text, rating)
        End If
        If OL8name.Text.Length > 1 Then
            rating = 10 - OL8run.SelectedIndex - OL8pass.SelectedIndex

            SortMachine.Rows.Add(OL8name.Text, rating)
        End If
        ' Five linemen start, so four filler rows follow the renamed first cell.
        SortMachine.Sort(SortMachine.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        If SortMachine.Item(0, 0).Value = "" Then
            SortMachine.Item(0, 0).Value = "(none)"
        End If
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        SortMachine.Rows.Add("(none)", 0.0)
        ' OLstarter1 to OLstarter5 take rows 0 to 4, lowest combined index first. Fillers take any
        ' rows beyond the real linemen.
        OLstarter1.Text = SortMachine.Item(0, 0).Value
        OLstarter2.Text = SortMachine.Item(0, 1).Value
        OLstarter3.Text = SortMachine.Item(0, 2).Value
        OLstarter4.Text = SortMachine.Item(0, 3).Value
        OLstarter5.Text = SortMachine.Item(0, 4).Value

        rating = 0
        totrating = 0
        TypBonus = 0

        ' This is called only after every starter label above has been set.
        CalcRatings()


    End Sub


End Class
