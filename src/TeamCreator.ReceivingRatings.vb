Option Strict Off
Imports System.Drawing.Text


Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Runs on every edit of the carries box. The WR4caryds handler below has the same body, so the
    ''' rating is recomputed whichever of the two boxes changes. A change to one body must be made
    ''' to the other as well.
    ''' </summary>
    Private Sub WR4car_TextChanged(sender As Object, e As EventArgs) Handles WR4car.TextChanged
        If WR4car.Text <> "" And WR4caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            ' QBrunratingTest takes no arguments, so these shared fields must hold this row's
            ' carries and yards before it is called. Every rating handler overwrites them, so they
            ' hold only the row edited last.
            QBratingCAR = WR4car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR4caryds.Text
            ' The zero check guards the division in the rating routine. CInt rounds, so a count
            ' such as 0.4 also counts as zero and takes this path.
            If CInt(WR4car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR4runrating.Text = "70"
                WR4runrating.BackColor = Color.Crimson
            Else

                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                ' The result comes back only through the shared QBrunratingRAT and
                ' TempLabel.BackColor. It is copied to this row's label straight after the call,
                ' before another handler can overwrite those values.
                WR4runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR4runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            ' Either box being empty puts the row back to the floor rating, so clearing a box
            ' never leaves the previous rating showing.
            WR4runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR4runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Twin of the WR4car handler, so editing the yards alone also refreshes the rating.
    ''' </summary>
    Private Sub WR4caryds_TextChanged(sender As Object, e As EventArgs) Handles WR4caryds.TextChanged

        If WR4car.Text <> "" And WR4caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR4car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR4caryds.Text
            ' Only the count is tested for zero; zero yards with a nonzero count still goes
            ' through the rating routine.
            If CInt(WR4car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR4runrating.Text = "70"
                WR4runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR4runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR4runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR4runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR4runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same pair of handlers as WR4, for the WR5 boxes and WR5runrating. Both bodies must stay
    ''' identical.
    ''' </summary>
    Private Sub WR5car_TextChanged(sender As Object, e As EventArgs) Handles WR5car.TextChanged
        If WR5car.Text <> "" And WR5caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR5car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR5caryds.Text
            If CInt(WR5car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR5runrating.Text = "70"
                WR5runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR5runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR5runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR5runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR5runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR5car handler, so a yards edit alone also refreshes WR5runrating.
    ''' </summary>
    Private Sub WR5caryds_TextChanged(sender As Object, e As EventArgs) Handles WR5caryds.TextChanged
        If WR5car.Text <> "" And WR5caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR5car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR5caryds.Text
            If CInt(WR5car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR5runrating.Text = "70"
                WR5runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR5runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR5runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR5runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR5runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same pair of handlers as WR4, for the WR6 boxes and WR6runrating. Both bodies must stay
    ''' identical.
    ''' </summary>
    Private Sub WR6car_TextChanged(sender As Object, e As EventArgs) Handles WR6car.TextChanged
        If WR6car.Text <> "" And WR6caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR6car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR6caryds.Text
            If CInt(WR6car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR6runrating.Text = "70"
                WR6runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR6runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR6runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR6runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR6runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR6car handler, so a yards edit alone also refreshes WR6runrating.
    ''' </summary>
    Private Sub WR6caryds_TextChanged(sender As Object, e As EventArgs) Handles WR6caryds.TextChanged
        If WR6car.Text <> "" And WR6caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR6car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR6caryds.Text
            If CInt(WR6car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR6runrating.Text = "70"
                WR6runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR6runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR6runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR6runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR6runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same pair of handlers as WR4, for the WR7 boxes and WR7runrating. Both bodies must stay
    ''' identical.
    ''' </summary>
    Private Sub WR7car_TextChanged(sender As Object, e As EventArgs) Handles WR7car.TextChanged
        If WR7car.Text <> "" And WR7caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR7car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR7caryds.Text
            If CInt(WR7car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR7runrating.Text = "70"
                WR7runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR7runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR7runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR7runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR7runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR7car handler, so a yards edit alone also refreshes WR7runrating.
    ''' </summary>
    Private Sub WR7caryds_TextChanged(sender As Object, e As EventArgs) Handles WR7caryds.TextChanged
        If WR7car.Text <> "" And WR7caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR7car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR7caryds.Text
            If CInt(WR7car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR7runrating.Text = "70"
                WR7runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR7runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR7runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR7runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR7runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same pair of handlers as WR4, for the WR8 boxes and WR8runrating. Both bodies must stay
    ''' identical.
    ''' </summary>
    Private Sub WR8car_TextChanged(sender As Object, e As EventArgs) Handles WR8car.TextChanged
        If WR8car.Text <> "" And WR8caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR8car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR8caryds.Text
            If CInt(WR8car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR8runrating.Text = "70"
                WR8runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR8runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR8runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR8runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR8runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR8car handler, so a yards edit alone also refreshes WR8runrating.
    ''' </summary>
    Private Sub WR8caryds_TextChanged(sender As Object, e As EventArgs) Handles WR8caryds.TextChanged
        If WR8car.Text <> "" And WR8caryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR8car.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR8caryds.Text
            If CInt(WR8car.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR8runrating.Text = "70"
                WR8runrating.BackColor = Color.Crimson
            Else
                QBrunratingTest() 'calls the subroutine that determines the rating of the Target
                WR8runrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR8runrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR8runrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR8runrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Rates a receiver by yards per catch. It takes no arguments: QBratingYDS and QBratingCAR must
    ''' already hold the season yards and receptions. It answers through QBrunratingRAT for the
    ''' rating text and TempLabel.BackColor for its colour. The handlers only call it once the
    ''' reception count is nonzero, since it divides by that count. Example: 450 yards on 40 catches
    ''' is 11.25 yards a catch, which rates 80 in DarkGoldenrod.
    ''' </summary>
    Public Sub RecratingTest()
        '--------------------------------------------------------------------------------------------------
        'RECEIVING RATING, MAIN CODE

        Dim QBratingTarg As Decimal = QBratingYDS / QBratingCAR 'claims that the new variable (QBratingTarg) is decimal value of the stat by dividing the yards by receptions
        'Based on the calculation above in which we now have a decimal value stored in variable QBratingTarg...
        Dim VARold = QBratingTarg
        ' Select Case takes the first case that matches, and each range includes both of its ends.
        ' An average sitting exactly on a shared bound, such as 10.44444444, therefore goes to the
        ' lower band. An average just past a bound goes up: 94 yards on 9 catches is 10.4444... a
        ' catch, a hair above 10.44444444, so it rates 80 rather than 75.
        Select Case VARold
            ' Zero yards on a nonzero catch count gives an average of 0, which lands in this
            ' lowest band.
            Case 0 To 7.44444444D 'if yards per reception is between 0 & 7.444... assign a rating based on the range
                ' Each band pairs a rating with a fixed colour: 70 Crimson, 75 DarkOrange, 80
                ' DarkGoldenrod, 85 SeaGreen, 90 DarkGreen, 95 Blue, 100 Purple. The handlers and
                ' the caps below reuse the same pairs, so change them together.
                QBrunratingRAT = "70" 'and color based upon the rating
                TempLabel.BackColor = Color.Crimson
            Case 7.44444444D To 10.44444444D 'if yards per reception is between 7.444... & 10.444... assign a rating based on the range
                QBrunratingRAT = "75" 'and color based upon the rating
                TempLabel.BackColor = Color.DarkOrange
            Case 10.44444444D To 13.44444444D 'if yards per reception is between 10.444... & 13.444... assign a rating based on the range
                QBrunratingRAT = "80" 'and color based upon the rating
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 13.44444444D To 16.44444444D 'if yards per reception is between 13.444... & 16.444... assign a rating based on the range
                QBrunratingRAT = "85" 'and color based upon the rating
                TempLabel.BackColor = Color.SeaGreen
            Case 16.44444444D To 19.44444444D 'if yards per reception is between 16.444... & 19.444... assign a rating based on the range
                QBrunratingRAT = "90" 'and color based upon the rating
                TempLabel.BackColor = Color.DarkGreen
            Case 19.44444444D To 22.44444444D 'if yards per reception is between 19.444... & 22.444... assign a rating based on the range
                QBrunratingRAT = "95" 'and color based upon the rating
                TempLabel.BackColor = Color.Blue
            ' 111 closes the top band; anything above it falls to Case Else below.
            Case 22.44444444D To 111 'if yards per reception is higher than 22.444... set the rating to...
                QBrunratingRAT = "100" 'and color based upon the rating
                TempLabel.BackColor = Color.Purple
            ' The bands run without gaps from 0 to 111, so only a negative average or one above
            ' 111 yards a catch lands here. It gets the middle rating 80 rather than 70 or 100.
            Case Else 'Absolute defaults are set so that the rating is set to 80
                QBrunratingRAT = "80" 'and color based upon the rating
                TempLabel.BackColor = Color.DarkGoldenrod
        End Select

        'Rating overrides for too few receptions per game
        If CInt(QBrunratingRAT) > 80 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 2.1 Then
            ' Reached only for ratings above 80 with fewer than 2.1 receptions per game. The game
            ' count is the item picked in SeasonLength, so that list needs a numeric selection for
            ' CInt to read.
            QBrunratingRAT = "80"
            TempLabel.BackColor = Color.DarkGoldenrod
        End If

        ' This runs after the cap above and tests the same per-game rate, so any receiver under
        ' 2.1 receptions a game ends at 75 at most, whatever the yards per catch. Example over a
        ' 17-game season: 30 catches for 600 yards is 20 a catch, a band rating of 95. But 30 / 17
        ' is about 1.76 a game, so the rating drops to 75. With 36 catches, about 2.12 a game, it
        ' keeps its band rating.
        If CInt(QBrunratingRAT) > 75 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 2.1 Then
            QBrunratingRAT = "75"
            TempLabel.BackColor = Color.DarkOrange
        End If


    End Sub

    ''' <summary>
    ''' Same pattern as the WR4 handlers, but rated by RecratingTest, so the per-game reception cap
    ''' applies to this row. The RB1ryds handler below repeats the body.
    ''' </summary>
    Private Sub RB1rec_TextChanged(sender As Object, e As EventArgs) Handles RB1rec.TextChanged
        If RB1rec.Text <> "" And RB1ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            ' RecratingTest reads its inputs only from these two fields, so both are set before it
            ' is called.
            QBratingCAR = RB1rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB1ryds.Text
            If CInt(RB1rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB1recrating.Text = "70"
                RB1recrating.BackColor = Color.Crimson
            Else
                ' RecratingTest is reached only with a nonzero reception count, which keeps its
                ' division defined.
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                ' Copied straight after the call, while QBrunratingRAT and TempLabel.BackColor
                ' still hold this row's result.
                RB1recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB1recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB1recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB1recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the RB1rec handler; it is wired to RB1ryds, so a yards edit alone also
    ''' refreshes RB1recrating.
    ''' </summary>
    Private Sub RB1recyds_TextChanged(sender As Object, e As EventArgs) Handles RB1ryds.TextChanged
        If RB1rec.Text <> "" And RB1ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB1rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB1ryds.Text
            If CInt(RB1rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB1recrating.Text = "70"
                RB1recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB1recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB1recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB1recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB1recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the RB2 row, rated by RecratingTest; the RB2ryds handler below must
    ''' keep the same body.
    ''' </summary>
    Private Sub RB2rec_TextChanged(sender As Object, e As EventArgs) Handles RB2rec.TextChanged
        If RB2rec.Text <> "" And RB2ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB2rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB2ryds.Text
            If CInt(RB2rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB2recrating.Text = "70"
                RB2recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB2recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB2recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB2recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB2recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the RB2rec handler, wired to RB2ryds.
    ''' </summary>
    Private Sub RB2recyds_TextChanged(sender As Object, e As EventArgs) Handles RB2ryds.TextChanged
        If RB2rec.Text <> "" And RB2ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB2rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB2ryds.Text
            If CInt(RB2rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB2recrating.Text = "70"
                RB2recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB2recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB2recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB2recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB2recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the RB3 row, rated by RecratingTest; the RB3ryds handler below must
    ''' keep the same body.
    ''' </summary>
    Private Sub RB3rec_TextChanged(sender As Object, e As EventArgs) Handles RB3rec.TextChanged
        If RB3rec.Text <> "" And RB3ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB3rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB3ryds.Text
            If CInt(RB3rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB3recrating.Text = "70"
                RB3recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB3recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB3recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB3recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB3recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the RB3rec handler, wired to RB3ryds.
    ''' </summary>
    Private Sub RB3recyds_TextChanged(sender As Object, e As EventArgs) Handles RB3ryds.TextChanged
        If RB3rec.Text <> "" And RB3ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB3rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB3ryds.Text
            If CInt(RB3rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB3recrating.Text = "70"
                RB3recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB3recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB3recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB3recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB3recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the RB4 row, rated by RecratingTest; the RB4ryds handler below must
    ''' keep the same body.
    ''' </summary>
    Private Sub RB4rec_TextChanged(sender As Object, e As EventArgs) Handles RB4rec.TextChanged
        If RB4rec.Text <> "" And RB4ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB4rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB4ryds.Text
            If CInt(RB4rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB4recrating.Text = "70"
                RB4recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB4recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB4recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB4recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB4recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the RB4rec handler, wired to RB4ryds.
    ''' </summary>
    Private Sub RB4recyds_TextChanged(sender As Object, e As EventArgs) Handles RB4ryds.TextChanged
        If RB4rec.Text <> "" And RB4ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB4rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB4ryds.Text
            If CInt(RB4rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB4recrating.Text = "70"
                RB4recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB4recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB4recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB4recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB4recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the RB5 row, rated by RecratingTest; the RB5ryds handler below must
    ''' keep the same body.
    ''' </summary>
    Private Sub RB5rec_TextChanged(sender As Object, e As EventArgs) Handles RB5rec.TextChanged
        If RB5rec.Text <> "" And RB5ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB5rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB5ryds.Text
            If CInt(RB5rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB5recrating.Text = "70"
                RB5recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB5recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB5recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB5recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB5recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the RB5rec handler, wired to RB5ryds.
    ''' </summary>
    Private Sub RB5recyds_TextChanged(sender As Object, e As EventArgs) Handles RB5ryds.TextChanged
        If RB5rec.Text <> "" And RB5ryds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = RB5rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = RB5ryds.Text
            If CInt(RB5rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                RB5recrating.Text = "70"
                RB5recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                RB5recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                RB5recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            RB5recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            RB5recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the WR1 row. Unlike WR4 to WR8, this row is rated by yards per catch
    ''' through RecratingTest, so the per-game cap applies.
    ''' </summary>
    Private Sub WR1rec_TextChanged(sender As Object, e As EventArgs) Handles WR1rec.TextChanged
        If WR1rec.Text <> "" And WR1yds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR1rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR1yds.Text
            If CInt(WR1rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR1recrating.Text = "70"
                WR1recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                WR1recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR1recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR1recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR1recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR1rec handler, so a yards edit alone also refreshes WR1recrating.
    ''' </summary>
    Private Sub WR1yds_TextChanged(sender As Object, e As EventArgs) Handles WR1yds.TextChanged
        If WR1rec.Text <> "" And WR1yds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR1rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR1yds.Text
            If CInt(WR1rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR1recrating.Text = "70"
                WR1recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                WR1recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR1recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR1recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR1recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the WR2 row, rated by RecratingTest; the WR2yds handler below must
    ''' keep the same body.
    ''' </summary>
    Private Sub WR2rec_TextChanged(sender As Object, e As EventArgs) Handles WR2rec.TextChanged
        If WR2rec.Text <> "" And WR2yds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR2rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR2yds.Text
            If CInt(WR2rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR2recrating.Text = "70"
                WR2recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                WR2recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR2recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR2recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR2recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards twin of the WR2rec handler, so a yards edit alone also refreshes WR2recrating.
    ''' </summary>
    Private Sub WR2yds_TextChanged(sender As Object, e As EventArgs) Handles WR2yds.TextChanged
        If WR2rec.Text <> "" And WR2yds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR2rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR2yds.Text
            If CInt(WR2rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR2recrating.Text = "70"
                WR2recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                WR2recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR2recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR2recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR2recrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Receptions handler for the WR3 row, rated by RecratingTest. The rating follows the latest
    ''' receptions edit and reads WR3yds as it stands then.
    ''' </summary>
    Private Sub WR3rec_TextChanged(sender As Object, e As EventArgs) Handles WR3rec.TextChanged
        If WR3rec.Text <> "" And WR3yds.Text <> "" Then 'Enables code inside to run only if a Target value is input into both text boxes
            QBratingCAR = WR3rec.Text 'QBrating declarations to then set variables for use on the QBratingTest module
            QBratingYDS = WR3yds.Text
            If CInt(WR3rec.Text) = 0 Then 'Avoids dividing by 0 by instead setting the rating at the lowest value and coloring it bright red
                WR3recrating.Text = "70"
                WR3recrating.BackColor = Color.Crimson
            Else
                RecratingTest() 'calls the subroutine that determines the rating of the Target
                WR3recrating.Text = QBrunratingRAT 'The text of the rating label for the rating of the target
                WR3recrating.BackColor = TempLabel.BackColor 'The color background of the rating label
            End If
        Else 'If one or both of the text boxes remain empty
            WR3recrating.Text = "70" 'then the rating label is set to the lowest value and the rating color is crimson since the values are currently invalid
            WR3recrating.BackColor = Color.Crimson
        End If
    End Sub

End Class
