' Computes colour-coded rating labels for the rows WR3 through WR8 of the team form, and provides
' two bracket tests that turn a count ratio into a rating. Each row has two text boxes, and both
' run the same handler body, so editing either box recomputes that row's label. A handler copies
' the two numbers into the shared fields QBratingCAR and QBratingYDS and calls a rating routine.
' It then reads the result back from QBrunratingRAT and TempLabel.BackColor, so these steps must
' run in that order. TFLratingTest and SKratingTest read those same shared fields, pick a bracket
' by season length, and cap high ratings when the per-game volume is low.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WR3 pair of handlers both recompute WR3PRrating, so the label is correct whichever box
    ''' was edited last; both boxes must be non-empty before any rating is calculated.
    ''' </summary>
    Private Sub WR3pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR3pr.TextChanged

        If WR3pr.Text <> "" And WR3pryds.Text <> "" Then
            ' These are form-level fields shared by every row and both tests, so each handler must
            ' write them just before the rating call.
            QBratingCAR = WR3pr.Text
            QBratingYDS = WR3pryds.Text
            ' A count of zero skips the rating call and gives the floor rating 70 in Crimson
            ' directly.
            If CInt(WR3pr.Text) = 0 Then
                WR3PRrating.Text = "70"
                WR3PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                ' The rating and colour come back through shared state: QBrunratingRAT for the
                ' text and TempLabel.BackColor for the colour. They must be copied here, before
                ' any other row's handler overwrites them.
                WR3PRrating.Text = QBrunratingRAT
                WR3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' If either box is empty, the label resets to the floor rating, so clearing a box
            ' never leaves a stale rating shown.
            WR3PRrating.Text = "70"
            WR3PRrating.BackColor = System.Drawing.Color.Crimson

        End If
    End Sub

    ''' <summary>
    ''' Has the same body as WR3pr_TextChanged; any change to the defaults or colours must be made
    ''' in both handlers of the row.
    ''' </summary>
    Private Sub WR3pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR3pryds.TextChanged

        If WR3pr.Text <> "" And WR3pryds.Text <> "" Then
            QBratingCAR = WR3pr.Text
            QBratingYDS = WR3pryds.Text
            If CInt(WR3pr.Text) = 0 Then
                WR3PRrating.Text = "70"
                WR3PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR3PRrating.Text = QBrunratingRAT
                WR3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR3PRrating.Text = "70"
            WR3PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    ''' <summary>
    ''' The WR4 row copies the WR3 logic exactly, using the WR4 boxes and label.
    ''' </summary>
    Private Sub WR4pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR4pr.TextChanged

        If WR4pr.Text <> "" And WR4pryds.Text <> "" Then
            QBratingCAR = WR4pr.Text
            QBratingYDS = WR4pryds.Text
            If CInt(WR4pr.Text) = 0 Then
                WR4PRrating.Text = "70"
                WR4PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR4PRrating.Text = QBrunratingRAT
                WR4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4PRrating.Text = "70"
            WR4PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    ''' <summary>
    ''' Must stay identical to WR4pr_TextChanged so both boxes give the same result.
    ''' </summary>
    Private Sub WR4pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR4pryds.TextChanged

        If WR4pr.Text <> "" And WR4pryds.Text <> "" Then
            QBratingCAR = WR4pr.Text
            QBratingYDS = WR4pryds.Text
            If CInt(WR4pr.Text) = 0 Then
                WR4PRrating.Text = "70"
                WR4PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR4PRrating.Text = QBrunratingRAT
                WR4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4PRrating.Text = "70"
            WR4PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    ''' <summary>
    ''' The WR5 row uses the same pattern: shared fields in, PRratingTest, shared result out.
    ''' </summary>
    Private Sub WR5pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR5pr.TextChanged

        If WR5pr.Text <> "" And WR5pryds.Text <> "" Then
            QBratingCAR = WR5pr.Text
            QBratingYDS = WR5pryds.Text
            If CInt(WR5pr.Text) = 0 Then
                WR5PRrating.Text = "70"
                WR5PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR5PRrating.Text = QBrunratingRAT
                WR5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5PRrating.Text = "70"
            WR5PRrating.BackColor = System.Drawing.Color.Crimson

        End If


    End Sub

    Private Sub WR5pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR5pryds.TextChanged

        If WR5pr.Text <> "" And WR5pryds.Text <> "" Then
            QBratingCAR = WR5pr.Text
            QBratingYDS = WR5pryds.Text
            If CInt(WR5pr.Text) = 0 Then
                WR5PRrating.Text = "70"
                WR5PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR5PRrating.Text = QBrunratingRAT
                WR5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5PRrating.Text = "70"
            WR5PRrating.BackColor = System.Drawing.Color.Crimson

        End If


    End Sub

    ''' <summary>
    ''' The WR6 row is another copy of the row logic; the rating rules are not stored per row, so
    ''' every copy must be edited together.
    ''' </summary>
    Private Sub WR6pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR6pr.TextChanged

        If WR6pr.Text <> "" And WR6pryds.Text <> "" Then
            QBratingCAR = WR6pr.Text
            QBratingYDS = WR6pryds.Text
            If CInt(WR6pr.Text) = 0 Then
                WR6PRrating.Text = "70"
                WR6PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR6PRrating.Text = QBrunratingRAT
                WR6PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6PRrating.Text = "70"
            WR6PRrating.BackColor = System.Drawing.Color.Crimson

        End If


    End Sub

    Private Sub WR6pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR6pryds.TextChanged

        If WR6pr.Text <> "" And WR6pryds.Text <> "" Then
            QBratingCAR = WR6pr.Text
            QBratingYDS = WR6pryds.Text
            If CInt(WR6pr.Text) = 0 Then
                WR6PRrating.Text = "70"
                WR6PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR6PRrating.Text = QBrunratingRAT
                WR6PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6PRrating.Text = "70"
            WR6PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    ''' <summary>
    ''' The WR7 row uses the same two-box check, the zero floor and the shared-result read.
    ''' </summary>
    Private Sub WR7pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR7pr.TextChanged

        If WR7pr.Text <> "" And WR7pryds.Text <> "" Then
            QBratingCAR = WR7pr.Text
            QBratingYDS = WR7pryds.Text
            If CInt(WR7pr.Text) = 0 Then
                WR7PRrating.Text = "70"
                WR7PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR7PRrating.Text = QBrunratingRAT
                WR7PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7PRrating.Text = "70"
            WR7PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    Private Sub WR7pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR7pryds.TextChanged

        If WR7pr.Text <> "" And WR7pryds.Text <> "" Then
            QBratingCAR = WR7pr.Text
            QBratingYDS = WR7pryds.Text
            If CInt(WR7pr.Text) = 0 Then
                WR7PRrating.Text = "70"
                WR7PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR7PRrating.Text = QBrunratingRAT
                WR7PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7PRrating.Text = "70"
            WR7PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    ''' <summary>
    ''' The WR8 row is the last copy of the row handlers in this part of the form.
    ''' </summary>
    Private Sub WR8pr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR8pr.TextChanged

        If WR8pr.Text <> "" And WR8pryds.Text <> "" Then
            QBratingCAR = WR8pr.Text
            QBratingYDS = WR8pryds.Text
            If CInt(WR8pr.Text) = 0 Then
                WR8PRrating.Text = "70"
                WR8PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR8PRrating.Text = QBrunratingRAT
                WR8PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8PRrating.Text = "70"
            WR8PRrating.BackColor = System.Drawing.Color.Crimson

        End If

    End Sub

    Private Sub WR8pryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR8pryds.TextChanged

        If WR8pr.Text <> "" And WR8pryds.Text <> "" Then
            QBratingCAR = WR8pr.Text
            QBratingYDS = WR8pryds.Text
            If CInt(WR8pr.Text) = 0 Then
                WR8PRrating.Text = "70"
                WR8PRrating.BackColor = System.Drawing.Color.Crimson
            Else
                Call PRratingTest()
                WR8PRrating.Text = QBrunratingRAT
                WR8PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8PRrating.Text = "70"
            WR8PRrating.BackColor = System.Drawing.Color.Crimson

        End If


    End Sub

    ''' <summary>
    ''' Maps a ratio of YDS to a count onto ratings from 70 to 100, each with a colour. It writes
    ''' the result to QBrunratingRAT and TempLabel.BackColor for the caller to read, and returns
    ''' nothing.
    ''' </summary>
    Sub TFLratingTest()
        Dim TFLpercent As Decimal
        ' The default ratio uses QBratingCAR as the divisor; the short-season branch below
        ' replaces it with a ratio over createTKL.
        TFLpercent = QBratingYDS / QBratingCAR

        ' This branch is taken only when the selected season length is under 9 and createTKL is
        ' non-zero, which also keeps the division below from dividing by zero. For example, with a
        ' season of 8, createTKL of 50 and YDS of 6, the ratio is 0.12, which falls in the 0.11 to
        ' 0.1699999 band and gives "86" in SeaGreen.
        If SeasonLength.SelectedItem < 9 And createTKL <> 0 Then
            TFLpercent = QBratingYDS / createTKL
            ' Select Case checks the bands top to bottom. A value below zero, above 1000, or
            ' between one band's upper bound and the next band's lower bound matches no range and
            ' falls to Case Else.
            Select Case TFLpercent

                Case Is = 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.000001 To 0.0599999999999
                    QBrunratingRAT = "74"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.06 To 0.07599999
                    QBrunratingRAT = "78"
                    TempLabel.BackColor = System.Drawing.Color.DarkOrange
                Case 0.076 To 0.10999999
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.11 To 0.1699999
                    QBrunratingRAT = "86"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
                Case 0.17 To 0.2599999
                    QBrunratingRAT = "90"
                    TempLabel.BackColor = System.Drawing.Color.DarkGreen
                Case 0.26 To 0.3399999
                    QBrunratingRAT = "95"
                    TempLabel.BackColor = System.Drawing.Color.Blue
                Case 0.34 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = System.Drawing.Color.Purple
                ' The fallback gives the middle rating "86" rather than the floor.
                Case Else
                    QBrunratingRAT = "86"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
            End Select
        Else
            ' The full-season path uses YDS divided by QBratingCAR with wider bands. For example,
            ' YDS 6 over a count of 10 gives 0.6, which falls in 0.424445 to 0.694444 and gives
            ' "86" in SeaGreen.
            Select Case TFLpercent
                Case Is = 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.000001 To 0.114444
                    QBrunratingRAT = "74"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.114445 To 0.264444
                    QBrunratingRAT = "78"
                    TempLabel.BackColor = System.Drawing.Color.DarkOrange
                Case 0.264445 To 0.424444
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.424445 To 0.694444
                    QBrunratingRAT = "86"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
                Case 0.694445 To 0.8444449999
                    QBrunratingRAT = "90"
                    TempLabel.BackColor = System.Drawing.Color.DarkGreen
                Case 0.844445 To 0.9444449999
                    QBrunratingRAT = "95"
                    TempLabel.BackColor = System.Drawing.Color.Blue
                Case 0.944445 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = System.Drawing.Color.Purple
                Case Else
                    QBrunratingRAT = "86"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen

            End Select
        End If
        ' Low volume per game caps the rating. With a season length of 12 and a count of 5, 5 / 12
        ' is about 0.417, which is under 0.5, so a banded "95" drops to "82" in DarkGoldenrod.
        If CInt(QBrunratingRAT) > 82 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.5 Then
            QBrunratingRAT = "82"
            TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 78 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.34 Then
            QBrunratingRAT = "78"
            TempLabel.BackColor = System.Drawing.Color.DarkOrange
        End If
    End Sub

    ''' <summary>
    ''' Has the same shape as TFLratingTest: a default ratio over QBratingCAR, a short-season ratio
    ''' over createTKL, banded ratings, then the volume cap. The bands are finer here and add the
    ''' ratings 80 and 84.
    ''' </summary>
    Sub SKratingTest()
        Dim TFLpercent As Decimal
        TFLpercent = QBratingYDS / QBratingCAR

        If SeasonLength.SelectedItem < 9 And createTKL <> 0 Then
            ' Uses the same guard as above, so createTKL is non-zero here. For example, YDS of 3
            ' over createTKL of 40 gives 0.075, which falls in 0.06 to 0.099999 and gives "82".
            TFLpercent = QBratingYDS / createTKL
            Select Case TFLpercent

                Case Is = 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.000001 To 0.02499999
                    QBrunratingRAT = "74"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.025 To 0.0399999
                    QBrunratingRAT = "78"
                    TempLabel.BackColor = System.Drawing.Color.DarkOrange
                Case 0.04 To 0.0599999
                    QBrunratingRAT = "80"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.06 To 0.099999
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.1 To 0.1399999
                    QBrunratingRAT = "84"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
                Case 0.14 To 0.199999
                    QBrunratingRAT = "90"
                    TempLabel.BackColor = System.Drawing.Color.DarkGreen
                Case 0.2 To 0.299999
                    QBrunratingRAT = "95"
                    TempLabel.BackColor = System.Drawing.Color.Blue
                Case 0.3 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = System.Drawing.Color.Purple
                ' Unmatched values, such as gaps between bands, negatives, or values above 1000,
                ' get "84" in SeaGreen, the fallback for this test.
                Case Else
                    QBrunratingRAT = "84"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
            End Select
        Else
            ' For example, YDS 5 over a count of 10 gives 0.5, which falls in 0.437445 to 0.624444
            ' and gives "90" in DarkGreen before the cap is checked.
            Select Case TFLpercent
                Case Is = 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.000001 To 0.062544
                    QBrunratingRAT = "74"
                    TempLabel.BackColor = System.Drawing.Color.Crimson
                Case 0.062545 To 0.125444
                    QBrunratingRAT = "78"
                    TempLabel.BackColor = System.Drawing.Color.DarkOrange
                Case 0.125445 To 0.312444
                    QBrunratingRAT = "80"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.312445 To 0.375444
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
                Case 0.375445 To 0.437444
                    QBrunratingRAT = "84"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
                Case 0.437445 To 0.624444
                    QBrunratingRAT = "90"
                    TempLabel.BackColor = System.Drawing.Color.DarkGreen
                Case 0.624445 To 0.812344
                    QBrunratingRAT = "95"
                    TempLabel.BackColor = System.Drawing.Color.Blue
                Case 0.812345 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = System.Drawing.Color.Purple
                Case Else
                    QBrunratingRAT = "84"
                    TempLabel.BackColor = System.Drawing.Color.SeaGreen
            End Select
        End If

        ' This is the same volume cap as in TFLratingTest. Continuing the example with a season of
        ' 16, 10 / 16 is 0.625, which is not under 0.5, so the "90" stands; in a season of 24 it
        ' would drop to "82".
        If CInt(QBrunratingRAT) > 82 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.5 Then
            QBrunratingRAT = "82"
            TempLabel.BackColor = System.Drawing.Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 78 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.34 Then
            QBrunratingRAT = "78"
            TempLabel.BackColor = System.Drawing.Color.DarkOrange
        End If
    End Sub
End Class
