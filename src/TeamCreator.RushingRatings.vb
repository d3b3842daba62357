' Turns typed carry and yardage totals for five running backs and three receivers into a run
' rating from 70 to 100, shown as text with a matching back colour in each player's rating box.
' Every text box change handler copies its pair of totals into the shared fields QBratingCAR and
' QBratingYDS, then calls QBrunratingTest. QBrunratingTest reads those two fields and writes its
' result into QBrunratingRAT and TempLabel.BackColor, which the handler then copies to its own
' rating box. Because these fields are shared, a handler must set both totals right before the
' call and read the result right after.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    Public Sub QBrunratingTest()

        ' Average yards per carry, rounded to three places so the bands below, which meet at steps
        ' of 0.001, leave no value between them. Math.Round uses round-half-to-even here, so
        ' 3.0445 becomes 3.044 and stays in the lowest band. Callers make sure QBratingCAR is not
        ' zero before this division runs.
        Dim ExcellentQBTest As Decimal = Math.Round(CDec(QBratingYDS / QBratingCAR), 3)

        ' Each band is 0.1 yards wide and adds one point, starting from 71 at 3.045. For example,
        ' 450 yards on 100 carries gives 4.5, which falls in 4.445 to 4.544 and rates "85" in
        ' SeaGreen.
        Select Case ExcellentQBTest

            ' Every average from zero up to 3.044, including exactly zero yards, gets the floor
            ' rating of 70.
            Case 0 To 3.044D
                QBrunratingRAT = "70"
                TempLabel.BackColor = Color.Crimson
            ' Ratings 70 to 74 share Crimson. The colour changes every five points, and TempLabel
            ' only carries that colour back to the caller.
            Case 3.045D To 3.144D
                QBrunratingRAT = "71"
                TempLabel.BackColor = Color.Crimson
            Case 3.145D To 3.244D
                QBrunratingRAT = "72"
                TempLabel.BackColor = Color.Crimson
            Case 3.245D To 3.344D
                QBrunratingRAT = "73"
                TempLabel.BackColor = Color.Crimson
            Case 3.345D To 3.444D
                QBrunratingRAT = "74"
                TempLabel.BackColor = Color.Crimson
            Case 3.445D To 3.544D
                QBrunratingRAT = "75"
                ' Ratings 75 to 79 use DarkOrange, the same colour the second cap below sets.
                TempLabel.BackColor = Color.DarkOrange
            Case 3.545D To 3.644D
                QBrunratingRAT = "76"
                TempLabel.BackColor = Color.DarkOrange
            Case 3.645D To 3.744D
                QBrunratingRAT = "77"
                TempLabel.BackColor = Color.DarkOrange
            Case 3.745D To 3.844D
                QBrunratingRAT = "78"
                TempLabel.BackColor = Color.DarkOrange
            Case 3.845D To 3.944D
                QBrunratingRAT = "79"
                TempLabel.BackColor = Color.DarkOrange
            Case 3.945D To 4.044D
                QBrunratingRAT = "80"
                ' Ratings 80 to 84 use DarkGoldenrod, the colour used by Case Else and by the
                ' first cap below.
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 4.045D To 4.144D
                QBrunratingRAT = "81"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 4.145D To 4.244D
                QBrunratingRAT = "82"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 4.245D To 4.344D
                QBrunratingRAT = "83"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 4.345D To 4.444D
                QBrunratingRAT = "84"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 4.445D To 4.544D
                QBrunratingRAT = "85"
                ' Ratings 85 to 89 use SeaGreen.
                TempLabel.BackColor = Color.SeaGreen
            Case 4.545D To 4.644D
                QBrunratingRAT = "86"
                TempLabel.BackColor = Color.SeaGreen
            Case 4.645D To 4.744D
                QBrunratingRAT = "87"
                TempLabel.BackColor = Color.SeaGreen
            Case 4.745D To 4.844D
                QBrunratingRAT = "88"
                TempLabel.BackColor = Color.SeaGreen
            Case 4.845D To 4.944D
                QBrunratingRAT = "89"
                TempLabel.BackColor = Color.SeaGreen
            Case 4.945D To 5.044D
                QBrunratingRAT = "90"
                ' Ratings 90 to 94 use DarkGreen.
                TempLabel.BackColor = Color.DarkGreen
            Case 5.045D To 5.144D
                QBrunratingRAT = "91"
                TempLabel.BackColor = Color.DarkGreen
            Case 5.145D To 5.244D
                QBrunratingRAT = "92"
                TempLabel.BackColor = Color.DarkGreen
            Case 5.245D To 5.344D
                QBrunratingRAT = "93"
                TempLabel.BackColor = Color.DarkGreen
            Case 5.345D To 5.444D
                QBrunratingRAT = "94"
                TempLabel.BackColor = Color.DarkGreen
            Case 5.445D To 5.544D
                QBrunratingRAT = "95"
                ' Ratings 95 to 100 use Purple.
                TempLabel.BackColor = Color.Purple
            Case 5.545D To 5.644D
                QBrunratingRAT = "96"
                TempLabel.BackColor = Color.Purple
            Case 5.645D To 5.744D
                QBrunratingRAT = "97"
                TempLabel.BackColor = Color.Purple
            Case 5.745D To 5.844D
                QBrunratingRAT = "98"
                TempLabel.BackColor = Color.Purple
            Case 5.845D To 5.944D
                QBrunratingRAT = "99"
                TempLabel.BackColor = Color.Purple
            ' Any average of 5.945 or more, up to 101, gets the top rating of 100.
            Case 5.945D To 101
                QBrunratingRAT = "100"
                TempLabel.BackColor = Color.Purple
            ' Only averages outside 0 to 101 reach this branch, such as negative yardage or more
            ' than 101 yards per carry. They get the middle rating of 80, not the floor or the
            ' ceiling.
            Case Else
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
        End Select

        ' Carries per game come from dividing by the number picked in SeasonLength. Fewer than
        ' five per game caps the rating at 80. For example, 60 carries over a 16 game season is
        ' 3.75 per game, so a band rating of 92 drops to 80.
        If CInt(QBrunratingRAT) > 80 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 5 Then
            QBrunratingRAT = "80"
            TempLabel.BackColor = Color.DarkGoldenrod
        End If

        ' This cap runs after the 80 cap, so fewer than four carries per game ends at 75 with
        ' DarkOrange, even when the first cap has already fired. In the same example, 3.75 per
        ' game means the 80 then drops to 75.
        If CInt(QBrunratingRAT) > 75 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 4 Then
            QBrunratingRAT = "75"
            TempLabel.BackColor = Color.DarkOrange
        End If

    End Sub

    ''' <summary>
    ''' The car and yds handlers for each player hold the same code, so editing either box
    ''' recomputes the rating from the current contents of both.
    ''' </summary>
    Private Sub RB1car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1car.TextChanged

        ' A blank box in the pair skips the calculation and shows the floor of 70 in Crimson.
        If RB1car.Text <> "" And RB1yds.Text <> "" Then
            QBratingCAR = RB1car.Text
            QBratingYDS = RB1yds.Text

            ' Zero carries is handled here, without calling QBrunratingTest, so that method never
            ' divides by zero. Text that is not a whole number makes CInt throw.
            If CInt(RB1car.Text) = 0 Then
                RB1runrating.Text = "70"
                RB1runrating.BackColor = Color.Crimson
            Else
                ' The two shared fields were just set, so the result in QBrunratingRAT and
                ' TempLabel.BackColor belongs to RB1.
                QBrunratingTest()
                RB1runrating.Text = QBrunratingRAT
                RB1runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB1runrating.Text = "70"
            RB1runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Same steps as RB1car_TextChanged, run when the yards box changes.
    ''' </summary>
    Private Sub RB1yds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1yds.TextChanged

        If RB1car.Text <> "" And RB1yds.Text <> "" Then
            QBratingCAR = RB1car.Text
            QBratingYDS = RB1yds.Text

            If CInt(RB1car.Text) = 0 Then
                RB1runrating.Text = "70"
                RB1runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB1runrating.Text = QBrunratingRAT
                RB1runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB1runrating.Text = "70"
            RB1runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Rates the second running back with the same steps, from RB2car and RB2yds.
    ''' </summary>
    Private Sub RB2car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2car.TextChanged

        If RB2car.Text <> "" And RB2yds.Text <> "" Then
            QBratingCAR = RB2car.Text
            QBratingYDS = RB2yds.Text

            If CInt(RB2car.Text) = 0 Then
                RB2runrating.Text = "70"
                RB2runrating.BackColor = Color.Crimson
            Else
                ' The result is read back at once, before any other handler can overwrite the
                ' shared fields.
                QBrunratingTest()
                RB2runrating.Text = QBrunratingRAT
                RB2runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB2runrating.Text = "70"
            RB2runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the RB2 pair, kept the same as RB2car_TextChanged.
    ''' </summary>
    Private Sub RB2yds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2yds.TextChanged

        If RB2car.Text <> "" And RB2yds.Text <> "" Then
            QBratingCAR = RB2car.Text
            QBratingYDS = RB2yds.Text

            If CInt(RB2car.Text) = 0 Then
                RB2runrating.Text = "70"
                RB2runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB2runrating.Text = QBrunratingRAT
                RB2runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB2runrating.Text = "70"
            RB2runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Third running back. The blank check and the zero check work as they do for RB1.
    ''' </summary>
    Private Sub RB3car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3car.TextChanged

        If RB3car.Text <> "" And RB3yds.Text <> "" Then
            QBratingCAR = RB3car.Text
            QBratingYDS = RB3yds.Text

            If CInt(RB3car.Text) = 0 Then
                RB3runrating.Text = "70"
                RB3runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB3runrating.Text = QBrunratingRAT
                RB3runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB3runrating.Text = "70"
            RB3runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the RB3 pair.
    ''' </summary>
    Private Sub RB3yds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3yds.TextChanged

        If RB3car.Text <> "" And RB3yds.Text <> "" Then
            QBratingCAR = RB3car.Text
            QBratingYDS = RB3yds.Text

            If CInt(RB3car.Text) = 0 Then
                RB3runrating.Text = "70"
                RB3runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB3runrating.Text = QBrunratingRAT
                RB3runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB3runrating.Text = "70"
            RB3runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Fourth running back, using the same shared fields and the same two caps on carries per game.
    ''' </summary>
    Private Sub RB4car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4car.TextChanged

        If RB4car.Text <> "" And RB4yds.Text <> "" Then
            QBratingCAR = RB4car.Text
            QBratingYDS = RB4yds.Text

            If CInt(RB4car.Text) = 0 Then
                RB4runrating.Text = "70"
                RB4runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB4runrating.Text = QBrunratingRAT
                RB4runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB4runrating.Text = "70"
            RB4runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the RB4 pair.
    ''' </summary>
    Private Sub RB4yds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4yds.TextChanged

        If RB4car.Text <> "" And RB4yds.Text <> "" Then
            QBratingCAR = RB4car.Text
            QBratingYDS = RB4yds.Text

            If CInt(RB4car.Text) = 0 Then
                RB4runrating.Text = "70"
                RB4runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB4runrating.Text = QBrunratingRAT
                RB4runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB4runrating.Text = "70"
            RB4runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Fifth running back, the last of the running back pairs.
    ''' </summary>
    Private Sub RB5car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB5car.TextChanged

        If RB5car.Text <> "" And RB5yds.Text <> "" Then
            QBratingCAR = RB5car.Text
            QBratingYDS = RB5yds.Text

            If CInt(RB5car.Text) = 0 Then
                RB5runrating.Text = "70"
                RB5runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB5runrating.Text = QBrunratingRAT
                RB5runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB5runrating.Text = "70"
            RB5runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the RB5 pair.
    ''' </summary>
    Private Sub RB5yds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB5yds.TextChanged

        If RB5car.Text <> "" And RB5yds.Text <> "" Then
            QBratingCAR = RB5car.Text
            QBratingYDS = RB5yds.Text

            If CInt(RB5car.Text) = 0 Then
                RB5runrating.Text = "70"
                RB5runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                RB5runrating.Text = QBrunratingRAT
                RB5runrating.BackColor = TempLabel.BackColor
            End If

        Else
            RB5runrating.Text = "70"
            RB5runrating.BackColor = Color.Crimson
        End If

    End Sub


    ''' <summary>
    ''' Receivers use the same run rating. Here the yards come from WR1caryds instead of a box named
    ''' yds.
    ''' </summary>
    Private Sub WR1car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR1car.TextChanged

        If WR1car.Text <> "" And WR1caryds.Text <> "" Then
            QBratingCAR = WR1car.Text
            QBratingYDS = WR1caryds.Text

            ' A receiver with no carries shows 70 in Crimson, the same as a running back.
            If CInt(WR1car.Text) = 0 Then
                WR1runrating.Text = "70"
                WR1runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR1runrating.Text = QBrunratingRAT
                WR1runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR1runrating.Text = "70"
            WR1runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the WR1 pair. It repeats WR1car_TextChanged, so either box triggers a
    ''' recompute.
    ''' </summary>
    Private Sub WR1caryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR1caryds.TextChanged

        If WR1car.Text <> "" And WR1caryds.Text <> "" Then
            QBratingCAR = WR1car.Text
            QBratingYDS = WR1caryds.Text

            If CInt(WR1car.Text) = 0 Then
                WR1runrating.Text = "70"
                WR1runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR1runrating.Text = QBrunratingRAT
                WR1runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR1runrating.Text = "70"
            WR1runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Second receiver, rated from WR2car and WR2caryds.
    ''' </summary>
    Private Sub WR2car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR2car.TextChanged

        If WR2car.Text <> "" And WR2caryds.Text <> "" Then
            QBratingCAR = WR2car.Text
            QBratingYDS = WR2caryds.Text

            If CInt(WR2car.Text) = 0 Then
                WR2runrating.Text = "70"
                WR2runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR2runrating.Text = QBrunratingRAT
                WR2runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR2runrating.Text = "70"
            WR2runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the WR2 pair.
    ''' </summary>
    Private Sub WR2caryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR2caryds.TextChanged

        If WR2car.Text <> "" And WR2caryds.Text <> "" Then
            QBratingCAR = WR2car.Text
            QBratingYDS = WR2caryds.Text

            If CInt(WR2car.Text) = 0 Then
                WR2runrating.Text = "70"
                WR2runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR2runrating.Text = QBrunratingRAT
                WR2runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR2runrating.Text = "70"
            WR2runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Third receiver, rated from WR3car and WR3caryds.
    ''' </summary>
    Private Sub WR3car_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR3car.TextChanged

        If WR3car.Text <> "" And WR3caryds.Text <> "" Then
            QBratingCAR = WR3car.Text
            QBratingYDS = WR3caryds.Text

            If CInt(WR3car.Text) = 0 Then
                WR3runrating.Text = "70"
                WR3runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR3runrating.Text = QBrunratingRAT
                WR3runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR3runrating.Text = "70"
            WR3runrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of the WR3 pair, the last handler for the shared rating fields.
    ''' </summary>
    Private Sub WR3caryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR3caryds.TextChanged

        If WR3car.Text <> "" And WR3caryds.Text <> "" Then
            QBratingCAR = WR3car.Text
            QBratingYDS = WR3caryds.Text

            If CInt(WR3car.Text) = 0 Then
                WR3runrating.Text = "70"
                WR3runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest()
                WR3runrating.Text = QBrunratingRAT
                WR3runrating.BackColor = TempLabel.BackColor
            End If

        Else
            WR3runrating.Text = "70"
            WR3runrating.BackColor = Color.Crimson
        End If

    End Sub
End Class
