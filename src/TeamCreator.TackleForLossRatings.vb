' Rates a defensive player's tackles for loss on the team creation form. Each handler copies one
' slot's games, TFL and tackles text boxes into the shared fields QBratingCAR, QBratingYDS and
' createTKL. It then calls TFLratingTest and copies the string left in QBrunratingRAT and the
' colour left on TempLabel into that slot's rating label. INTratingTest reads those same shared
' fields and writes those same two outputs: it picks a band from a ratio, then caps it by the
' share of the season played. Because the fields are shared, they must be set before the rating
' routine runs, and each handler overwrites what the previous one left.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Picks one of two band tables. With a season of fewer than 9 games and a nonzero tackle
    ''' count, the ratio is TFL per tackle; otherwise it is TFL per game. Each band sets a rating
    ''' string from 70 to 100 in steps of 3 and a matching colour on TempLabel, and callers read
    ''' both afterwards.
    ''' </summary>
    Sub INTratingTest()

        ' The default ratio is TFL per game played; for example 6 TFL in 16 games gives 0.375,
        ' which the second table puts in the 94 band.
        Dim num1 As Decimal = QBratingYDS / QBratingCAR

        ' Both conditions must hold, since VB's And evaluates both sides. A short season with no
        ' tackles entered still falls through to the per-game table below.
        If SeasonLength.SelectedItem < 9 And createTKL <> 0 Then
            ' Per-tackle ratio for short seasons: for example 3 TFL out of 40 tackles gives 0.075,
            ' which lands in the 91 band.
            num1 = QBratingYDS / createTKL

            ' Bands are about 0.01 wide up to 0.07, then widen to 0.015 and 0.012 before the
            ' narrow 97 band.
            Select Case num1
                Case 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = Color.Crimson
                Case 0.000001 To 0.0199999
                    QBrunratingRAT = "73"
                    TempLabel.BackColor = Color.Crimson
                Case 0.02 To 0.0299999999
                    QBrunratingRAT = "76"
                    TempLabel.BackColor = Color.DarkOrange
                Case 0.03 To 0.0399999999
                    QBrunratingRAT = "79"
                    TempLabel.BackColor = Color.DarkOrange
                Case 0.04 To 0.049999999
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = Color.DarkGoldenrod
                Case 0.05 To 0.05999999
                    QBrunratingRAT = "85"
                    TempLabel.BackColor = Color.SeaGreen
                Case 0.06 To 0.069999999
                    QBrunratingRAT = "88"
                    TempLabel.BackColor = Color.SeaGreen
                Case 0.07 To 0.0849999999999
                    QBrunratingRAT = "91"
                    TempLabel.BackColor = Color.DarkGreen
                Case 0.085 To 0.0969999999999
                    QBrunratingRAT = "94"
                    TempLabel.BackColor = Color.DarkGreen
                Case 0.097 To 0.099999999999
                    QBrunratingRAT = "97"
                    TempLabel.BackColor = Color.Blue
                ' Any per-tackle ratio of 0.1 or more, such as 5 TFL on 40 tackles (0.125), earns
                ' the top rating of 100 in Purple.
                Case 0.1 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = Color.Purple
                ' Values outside every listed range, such as a negative ratio or one above 1000,
                ' land here and get the middle rating 88.
                Case Else
                    'These should not happen
                    QBrunratingRAT = "88"
                    TempLabel.BackColor = Color.SeaGreen
            End Select

        Else
            ' In the per-game table the bands are 0.05 wide starting at 0.044445, except the 97
            ' band, which spans only 0.03.
            Select Case num1

                ' Zero TFL gives the floor rating of 70, the same value the handlers show for
                ' empty or zero-game input.
                Case 0
                    QBrunratingRAT = "70"
                    TempLabel.BackColor = Color.Crimson
                Case 0.000001 To 0.044444
                    QBrunratingRAT = "73"
                    TempLabel.BackColor = Color.Crimson
                Case 0.044445 To 0.094444
                    QBrunratingRAT = "76"
                    TempLabel.BackColor = Color.DarkOrange
                Case 0.094445 To 0.144444
                    QBrunratingRAT = "79"
                    TempLabel.BackColor = Color.DarkOrange
                Case 0.144445 To 0.194444
                    QBrunratingRAT = "82"
                    TempLabel.BackColor = Color.DarkGoldenrod
                Case 0.194445 To 0.244444
                    QBrunratingRAT = "85"
                    TempLabel.BackColor = Color.SeaGreen
                Case 0.244445 To 0.294444
                    QBrunratingRAT = "88"
                    TempLabel.BackColor = Color.SeaGreen
                Case 0.294445 To 0.344444
                    QBrunratingRAT = "91"
                    TempLabel.BackColor = Color.DarkGreen
                Case 0.344445 To 0.394444
                    QBrunratingRAT = "94"
                    TempLabel.BackColor = Color.DarkGreen
                Case 0.394445 To 0.424444
                    QBrunratingRAT = "97"
                    TempLabel.BackColor = Color.Blue
                ' About 0.43 TFL per game or more earns 100; for example 7 TFL in 16 games is
                ' 0.4375.
                Case 0.424445 To 1000
                    QBrunratingRAT = "100"
                    TempLabel.BackColor = Color.Purple
                Case Else
                    'These should not happen
                    QBrunratingRAT = "88"
                    TempLabel.BackColor = Color.SeaGreen
            End Select

        End If

        ' Caps the rating by games played over the selected season length. Under half the season
        ' limits it to 82: for example 7 of 16 games is 0.4375, so a 94 drops to 82.
        If CInt(QBrunratingRAT) > 82 And (QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.5) Then
            QBrunratingRAT = "82"
            TempLabel.BackColor = Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 79 And (QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.34) Then
            ' This branch runs only when the first test failed. Any rating above 82 with a ratio
            ' under 0.34 is already caught there, so this branch only lowers a rating of exactly
            ' 82 to 79.
            QBrunratingRAT = "79"
            TempLabel.BackColor = Color.DarkOrange
        End If

    End Sub

    ''' <summary>
    ''' The handlers below all follow this pattern for their own slot. They fire only when the TFL
    ''' box changes, so editing the games or tackles box alone leaves the rating label stale until
    ''' the TFL text changes again.
    ''' </summary>
    Private Sub DB1tfl_TextChanged(sender As Object, e As EventArgs) Handles DB1tfl.TextChanged
        ' Both TFL and games must be filled in; otherwise the label resets to the 70 floor in
        ' Crimson.
        If DB1tfl.Text <> "" And DB1gp.Text <> "" Then
            QBratingCAR = DB1gp.Text
            QBratingYDS = DB1tfl.Text
            ' An empty tackles box counts as zero tackles, which would steer INTratingTest to its
            ' per-game table.
            If DB1tkl.Text <> "" Then
                createTKL = DB1tkl.Text
            Else
                createTKL = 0
            End If
            ' Zero games skips the rating routine entirely and shows 70. CInt raises an exception
            ' if the games text is not numeric.
            If CInt(DB1gp.Text) = 0 Then
                DB1TFLrating.Text = "70"
                DB1TFLrating.BackColor = Color.Crimson
            Else
                ' The shared fields set just above are the only inputs passed along, so they must
                ' be assigned before this call.
                TFLratingTest()
                ' Rating and colour come from the shared outputs the routine leaves behind, so
                ' they are read right after the call, before another handler can overwrite them.
                DB1TFLrating.Text = QBrunratingRAT
                DB1TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1TFLrating.Text = "70"
            DB1TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB1 handler, bound to the DB2 games, TFL and tackles boxes and the DB2
    ''' rating label.
    ''' </summary>
    Private Sub DB2tfl_TextChanged(sender As Object, e As EventArgs) Handles DB2tfl.TextChanged
        If DB2tfl.Text <> "" And DB2gp.Text <> "" Then
            QBratingCAR = DB2gp.Text
            QBratingYDS = DB2tfl.Text
            If DB2tkl.Text <> "" Then
                createTKL = DB2tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB2gp.Text) = 0 Then
                DB2TFLrating.Text = "70"
                DB2TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DB2TFLrating.Text = QBrunratingRAT
                DB2TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2TFLrating.Text = "70"
            DB2TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB1 handler, bound to the DB3 boxes and rating label.
    ''' </summary>
    Private Sub DB3tfl_TextChanged(sender As Object, e As EventArgs) Handles DB3tfl.TextChanged
        If DB3tfl.Text <> "" And DB3gp.Text <> "" Then
            QBratingCAR = DB3gp.Text
            QBratingYDS = DB3tfl.Text
            If DB3tkl.Text <> "" Then
                createTKL = DB3tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB3gp.Text) = 0 Then
                DB3TFLrating.Text = "70"
                DB3TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DB3TFLrating.Text = QBrunratingRAT
                DB3TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3TFLrating.Text = "70"
            DB3TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB1 handler, bound to the DB4 boxes and rating label.
    ''' </summary>
    Private Sub DB4tfl_TextChanged(sender As Object, e As EventArgs) Handles DB4tfl.TextChanged
        If DB4tfl.Text <> "" And DB4gp.Text <> "" Then
            QBratingCAR = DB4gp.Text
            QBratingYDS = DB4tfl.Text
            If DB4tkl.Text <> "" Then
                createTKL = DB4tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB4gp.Text) = 0 Then
                DB4TFLrating.Text = "70"
                DB4TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DB4TFLrating.Text = QBrunratingRAT
                DB4TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4TFLrating.Text = "70"
            DB4TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB1 handler, bound to the DB5 boxes and rating label.
    ''' </summary>
    Private Sub DB5tfl_TextChanged(sender As Object, e As EventArgs) Handles DB5tfl.TextChanged
        If DB5tfl.Text <> "" And DB5gp.Text <> "" Then
            QBratingCAR = DB5gp.Text
            QBratingYDS = DB5tfl.Text
            If DB5tkl.Text <> "" Then
                createTKL = DB5tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB5gp.Text) = 0 Then
                DB5TFLrating.Text = "70"
                DB5TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DB5TFLrating.Text = QBrunratingRAT
                DB5TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5TFLrating.Text = "70"
            DB5TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB1 handler, bound to the DB6 boxes and rating label.
    ''' </summary>
    Private Sub DB6tfl_TextChanged(sender As Object, e As EventArgs) Handles DB6tfl.TextChanged
        If DB6tfl.Text <> "" And DB6gp.Text <> "" Then
            QBratingCAR = DB6gp.Text
            QBratingYDS = DB6tfl.Text
            If DB6tkl.Text <> "" Then
                createTKL = DB6tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB6gp.Text) = 0 Then
                DB6TFLrating.Text = "70"
                DB6TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DB6TFLrating.Text = QBrunratingRAT
                DB6TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6TFLrating.Text = "70"
            DB6TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the DB handlers, bound to the LB1 boxes and rating label.
    ''' </summary>
    Private Sub LB1tfl_TextChanged(sender As Object, e As EventArgs) Handles LB1tfl.TextChanged
        If LB1tfl.Text <> "" And LB1gp.Text <> "" Then
            QBratingCAR = LB1gp.Text
            QBratingYDS = LB1tfl.Text
            If LB1tkl.Text <> "" Then
                createTKL = LB1tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB1gp.Text) = 0 Then
                LB1TFLrating.Text = "70"
                LB1TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB1TFLrating.Text = QBrunratingRAT
                LB1TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB1TFLrating.Text = "70"
            LB1TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the LB2 boxes and rating label.
    ''' </summary>
    Private Sub LB2tfl_TextChanged(sender As Object, e As EventArgs) Handles LB2tfl.TextChanged
        If LB2tfl.Text <> "" And LB2gp.Text <> "" Then
            QBratingCAR = LB2gp.Text
            QBratingYDS = LB2tfl.Text
            If LB2tkl.Text <> "" Then
                createTKL = LB2tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB2gp.Text) = 0 Then
                LB2TFLrating.Text = "70"
                LB2TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB2TFLrating.Text = QBrunratingRAT
                LB2TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB2TFLrating.Text = "70"
            LB2TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the LB3 boxes and rating label.
    ''' </summary>
    Private Sub LB3tfl_TextChanged(sender As Object, e As EventArgs) Handles LB3tfl.TextChanged
        If LB3tfl.Text <> "" And LB3gp.Text <> "" Then
            QBratingCAR = LB3gp.Text
            QBratingYDS = LB3tfl.Text
            If LB3tkl.Text <> "" Then
                createTKL = LB3tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB3gp.Text) = 0 Then
                LB3TFLrating.Text = "70"
                LB3TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB3TFLrating.Text = QBrunratingRAT
                LB3TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB3TFLrating.Text = "70"
            LB3TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the LB4 boxes and rating label.
    ''' </summary>
    Private Sub LB4tfl_TextChanged(sender As Object, e As EventArgs) Handles LB4tfl.TextChanged
        If LB4tfl.Text <> "" And LB4gp.Text <> "" Then
            QBratingCAR = LB4gp.Text
            QBratingYDS = LB4tfl.Text
            If LB4tkl.Text <> "" Then
                createTKL = LB4tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB4gp.Text) = 0 Then
                LB4TFLrating.Text = "70"
                LB4TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB4TFLrating.Text = QBrunratingRAT
                LB4TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB4TFLrating.Text = "70"
            LB4TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the LB5 boxes and rating label.
    ''' </summary>
    Private Sub LB5tfl_TextChanged(sender As Object, e As EventArgs) Handles LB5tfl.TextChanged
        If LB5tfl.Text <> "" And LB5gp.Text <> "" Then
            QBratingCAR = LB5gp.Text
            QBratingYDS = LB5tfl.Text
            If LB5tkl.Text <> "" Then
                createTKL = LB5tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB5gp.Text) = 0 Then
                LB5TFLrating.Text = "70"
                LB5TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB5TFLrating.Text = QBrunratingRAT
                LB5TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB5TFLrating.Text = "70"
            LB5TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the LB6 boxes and rating label.
    ''' </summary>
    Private Sub LB6tfl_TextChanged(sender As Object, e As EventArgs) Handles LB6tfl.TextChanged
        If LB6tfl.Text <> "" And LB6gp.Text <> "" Then
            QBratingCAR = LB6gp.Text
            QBratingYDS = LB6tfl.Text
            If LB6tkl.Text <> "" Then
                createTKL = LB6tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB6gp.Text) = 0 Then
                LB6TFLrating.Text = "70"
                LB6TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                LB6TFLrating.Text = QBrunratingRAT
                LB6TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB6TFLrating.Text = "70"
            LB6TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the DL1 boxes and rating label.
    ''' </summary>
    Private Sub DL1tfl_TextChanged(sender As Object, e As EventArgs) Handles DL1tfl.TextChanged
        If DL1tfl.Text <> "" And DL1gp.Text <> "" Then
            QBratingCAR = DL1gp.Text
            QBratingYDS = DL1tfl.Text
            If DL1tkl.Text <> "" Then
                createTKL = DL1tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL1gp.Text) = 0 Then
                DL1TFLrating.Text = "70"
                DL1TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DL1TFLrating.Text = QBrunratingRAT
                DL1TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL1TFLrating.Text = "70"
            DL1TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the DL2 boxes and rating label.
    ''' </summary>
    Private Sub DL2tfl_TextChanged(sender As Object, e As EventArgs) Handles DL2tfl.TextChanged
        If DL2tfl.Text <> "" And DL2gp.Text <> "" Then
            QBratingCAR = DL2gp.Text
            QBratingYDS = DL2tfl.Text
            ' VB identifiers ignore case, so DL2TKL is the same name as DL2tkl, following the
            ' pattern of the other handlers.
            If DL2TKL.Text <> "" Then
                createTKL = DL2TKL.Text
            Else
                createTKL = 0
            End If
            If CInt(DL2gp.Text) = 0 Then
                DL2TFLrating.Text = "70"
                DL2TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DL2TFLrating.Text = QBrunratingRAT
                DL2TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL2TFLrating.Text = "70"
            DL2TFLrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the DL3 boxes and rating label; like the others, it overwrites the
    ''' shared fields before calling the rating routine.
    ''' </summary>
    Private Sub DL3tfl_TextChanged(sender As Object, e As EventArgs) Handles DL3tfl.TextChanged
        If DL3tfl.Text <> "" And DL3gp.Text <> "" Then
            QBratingCAR = DL3gp.Text
            QBratingYDS = DL3tfl.Text
            If DL3tkl.Text <> "" Then
                createTKL = DL3tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL3gp.Text) = 0 Then
                DL3TFLrating.Text = "70"
                DL3TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DL3TFLrating.Text = QBrunratingRAT
                DL3TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL3TFLrating.Text = "70"
            DL3TFLrating.BackColor = Color.Crimson
        End If
    End Sub

End Class
