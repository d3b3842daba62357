' Turns typed season totals into a rating with a matching background colour, recomputing one
' rating label whenever either of its two input boxes changes. Each handler copies a count box and
' a yards box into the shared fields QBratingCAR and QBratingYDS, then either shows the default
' "70" on crimson or calls a rating routine and copies its result out of QBrunratingRAT and its
' colour out of TempLabel.BackColor. The receiving handlers for WR3 to WR8 call RecratingTest. The
' kick-return handlers for RB1 to RB5 and WR1 to WR3 call KRratingTest, which buckets yards per
' return and then lowers the rating when returns are few compared with the selected season length.
' Because every handler shares these fields, each one writes both inputs immediately before the
' call and reads the outputs immediately after it.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Fires on the yards box but reads both boxes, so the label comes out the same whichever box
    ''' of the pair was edited last; the WR4 to WR8 handlers below repeat this body with their own
    ''' controls.
    ''' </summary>
    Private Sub WR3yds_TextChanged(sender As Object, e As EventArgs) Handles WR3yds.TextChanged
        ' Both boxes must be non-empty before conversion. CInt throws for text such as "abc" or
        ' for values outside the Integer range, and it rounds fractional text, so "12.6" becomes
        ' 13 and "12.5" becomes 12 under banker's rounding.
        If WR3rec.Text <> "" And WR3yds.Text <> "" Then
            ' These shared fields are the rating routine's only input, so they are set before the
            ' call; they keep this player's values after the handler returns, until another
            ' handler overwrites them.
            QBratingCAR = CInt(WR3rec.Text)
            QBratingYDS = CInt(WR3yds.Text)
            ' Zero receptions skips the rating routine entirely and shows the floor rating "70" on
            ' crimson.
            If CInt(WR3rec.Text) = 0 Then
                WR3recrating.Text = "70"
                WR3recrating.BackColor = Color.Crimson
            Else
                ' The routine hands back its result through QBrunratingRAT and TempLabel.BackColor
                ' rather than a return value, which is why both are read on the very next lines.
                RecratingTest()
                WR3recrating.Text = QBrunratingRAT
                WR3recrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' An empty box in either field resets the label to the same "70" crimson state used
            ' for zero, so clearing a field never leaves an earlier rating on screen.
            WR3recrating.Text = "70"
            WR3recrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Either WR4 box triggers a full recompute from both boxes, so this body must stay identical
    ''' to WR4yds_TextChanged below.
    ''' </summary>
    Private Sub WR4rec_TextChanged(sender As Object, e As EventArgs) Handles WR4rec.TextChanged
        If WR4rec.Text <> "" And WR4yds.Text <> "" Then
            QBratingCAR = CInt(WR4rec.Text)
            QBratingYDS = CInt(WR4yds.Text)
            If CInt(WR4rec.Text) = 0 Then
                WR4recrating.Text = "70"
                WR4recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR4recrating.Text = QBrunratingRAT
                WR4recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4recrating.Text = "70"
            WR4recrating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub WR4yds_TextChanged(sender As Object, e As EventArgs) Handles WR4yds.TextChanged
        If WR4rec.Text <> "" And WR4yds.Text <> "" Then
            QBratingCAR = CInt(WR4rec.Text)
            QBratingYDS = CInt(WR4yds.Text)
            If CInt(WR4rec.Text) = 0 Then
                WR4recrating.Text = "70"
                WR4recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR4recrating.Text = QBrunratingRAT
                WR4recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4recrating.Text = "70"
            WR4recrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Each WRn pair writes only its own WRnrecrating label, even though all pairs share
    ''' QBratingCAR and QBratingYDS.
    ''' </summary>
    Private Sub WR5rec_TextChanged(sender As Object, e As EventArgs) Handles WR5rec.TextChanged
        If WR5rec.Text <> "" And WR5yds.Text <> "" Then
            QBratingCAR = CInt(WR5rec.Text)
            QBratingYDS = CInt(WR5yds.Text)
            If CInt(WR5rec.Text) = 0 Then
                WR5recrating.Text = "70"
                WR5recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR5recrating.Text = QBrunratingRAT
                WR5recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5recrating.Text = "70"
            WR5recrating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub WR5yds_TextChanged(sender As Object, e As EventArgs) Handles WR5yds.TextChanged
        If WR5rec.Text <> "" And WR5yds.Text <> "" Then
            QBratingCAR = CInt(WR5rec.Text)
            QBratingYDS = CInt(WR5yds.Text)
            If CInt(WR5rec.Text) = 0 Then
                WR5recrating.Text = "70"
                WR5recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR5recrating.Text = QBrunratingRAT
                WR5recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5recrating.Text = "70"
            WR5recrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub WR6rec_TextChanged(sender As Object, e As EventArgs) Handles WR6rec.TextChanged
        If WR6rec.Text <> "" And WR6yds.Text <> "" Then
            QBratingCAR = CInt(WR6rec.Text)
            QBratingYDS = CInt(WR6yds.Text)
            ' The text is converted a second time for the zero test; it yields the same value just
            ' stored in QBratingCAR.
            If CInt(WR6rec.Text) = 0 Then
                WR6recrating.Text = "70"
                WR6recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR6recrating.Text = QBrunratingRAT
                WR6recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6recrating.Text = "70"
            WR6recrating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub WR6yds_TextChanged(sender As Object, e As EventArgs) Handles WR6yds.TextChanged
        If WR6rec.Text <> "" And WR6yds.Text <> "" Then
            QBratingCAR = CInt(WR6rec.Text)
            QBratingYDS = CInt(WR6yds.Text)
            If CInt(WR6rec.Text) = 0 Then
                WR6recrating.Text = "70"
                WR6recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR6recrating.Text = QBrunratingRAT
                WR6recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6recrating.Text = "70"
            WR6recrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub WR7rec_TextChanged(sender As Object, e As EventArgs) Handles WR7rec.TextChanged
        If WR7rec.Text <> "" And WR7yds.Text <> "" Then
            QBratingCAR = CInt(WR7rec.Text)
            QBratingYDS = CInt(WR7yds.Text)
            If CInt(WR7rec.Text) = 0 Then
                WR7recrating.Text = "70"
                WR7recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR7recrating.Text = QBrunratingRAT
                WR7recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7recrating.Text = "70"
            WR7recrating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub WR7yds_TextChanged(sender As Object, e As EventArgs) Handles WR7yds.TextChanged
        If WR7rec.Text <> "" And WR7yds.Text <> "" Then
            QBratingCAR = CInt(WR7rec.Text)
            QBratingYDS = CInt(WR7yds.Text)
            If CInt(WR7rec.Text) = 0 Then
                WR7recrating.Text = "70"
                WR7recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR7recrating.Text = QBrunratingRAT
                WR7recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7recrating.Text = "70"
            WR7recrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Example of the empty case: with WR8rec at "5" and WR8yds deleted, the label shows "70" on
    ''' crimson until a yards value is typed again.
    ''' </summary>
    Private Sub WR8rec_TextChanged(sender As Object, e As EventArgs) Handles WR8rec.TextChanged
        If WR8rec.Text <> "" And WR8yds.Text <> "" Then
            QBratingCAR = CInt(WR8rec.Text)
            QBratingYDS = CInt(WR8yds.Text)
            If CInt(WR8rec.Text) = 0 Then
                WR8recrating.Text = "70"
                WR8recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR8recrating.Text = QBrunratingRAT
                WR8recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8recrating.Text = "70"
            WR8recrating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub WR8yds_TextChanged(sender As Object, e As EventArgs) Handles WR8yds.TextChanged
        If WR8rec.Text <> "" And WR8yds.Text <> "" Then
            QBratingCAR = CInt(WR8rec.Text)
            QBratingYDS = CInt(WR8yds.Text)
            If CInt(WR8rec.Text) = 0 Then
                WR8recrating.Text = "70"
                WR8recrating.BackColor = Color.Crimson
            Else
                RecratingTest()
                WR8recrating.Text = QBrunratingRAT
                WR8recrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8recrating.Text = "70"
            WR8recrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Rates yards per return into five bands, then applies a low-volume cap based on the number
    ''' chosen in SeasonLength. Input comes only from QBratingCAR (returns) and QBratingYDS (yards),
    ''' and output goes to QBrunratingRAT as text and to TempLabel.BackColor. Every caller in this
    ''' file calls it only when the return count is not zero.
    ''' </summary>
    Sub KRratingTest()
        ' Example: 250 yards on 10 returns gives 25.0, which lands in the 22.44444444 to
        ' 25.44444444 band and yields "85" on SeaGreen.
        Dim YPA As Decimal = QBratingYDS / QBratingCAR
        ' Adjacent Case ranges share their endpoints, and Select Case takes the first Case that
        ' matches, so a value on a boundary falls into the lower band: exactly 19.44444444 gives
        ' "70", not "80".
        Select Case YPA
            Case 0 To 19.44444444
                QBrunratingRAT = "70"
                TempLabel.BackColor = Color.Crimson
            Case 19.44444444 To 22.44444444
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 22.44444444 To 25.44444444
                QBrunratingRAT = "85"
                TempLabel.BackColor = Color.SeaGreen
            Case 25.44444444 To 28.44444444
                QBrunratingRAT = "90"
                TempLabel.BackColor = Color.DarkGreen
            ' Any ratio from 28.44444444 up to 111 earns the top rating, "100" on purple; 30.0,
            ' for example, from 300 yards on 10 returns, lands here.
            Case 28.44444444 To 111
                QBrunratingRAT = "100"
                TempLabel.BackColor = Color.Purple
            ' Reached only for a ratio below 0 or above 111, such as when negative yards are
            ' typed. It gives the middle "80" rather than the floor.
            Case Else
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
        End Select
        ' If returns divided by the season length is below 0.5, a rating of 85 or more drops to
        ' 80. Through the ElseIf, a rating of exactly 80 drops to 70, and 70 stays. The cap is one
        ' step, so 85 becomes 80, never 70. Example: 7 returns with a season length of 16 gives
        ' 0.4375, so 25.0 yards per return falls from 85 to 80. With 8 returns the ratio is
        ' exactly 0.5, which is not below it, and nothing changes.
        If CInt(QBrunratingRAT) > 80 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.5 Then
            QBrunratingRAT = "80"
            TempLabel.BackColor = Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 70 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 0.5 Then
            QBrunratingRAT = "70"
            TempLabel.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Kick-return version of the same pattern. RB1kr holds the return count and RB1kryds the
    ''' yards, and the handlers for both boxes run this identical body, so either edit recomputes
    ''' RB1KRrating.
    ''' </summary>
    Private Sub RB1kr_TextChanged(sender As Object, e As EventArgs) Handles RB1kr.TextChanged
        If RB1kr.Text <> "" And RB1kryds.Text <> "" Then
            QBratingCAR = CInt(RB1kr.Text)
            QBratingYDS = CInt(RB1kryds.Text)
            ' Zero returns is caught here because KRratingTest divides by QBratingCAR, so that
            ' division never sees a zero count from these handlers.
            If CInt(RB1kr.Text) = 0 Then
                RB1KRrating.Text = "70"
                RB1KRrating.BackColor = Color.Crimson
            Else
                ' KRratingTest reads the two fields set just above and writes QBrunratingRAT and
                ' TempLabel.BackColor, which are copied into RB1KRrating next.
                KRratingTest()
                RB1KRrating.Text = QBrunratingRAT
                RB1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' Clearing either box gives the same "70" crimson result as zero returns.
            RB1KRrating.Text = "70"
            RB1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Same body as RB1kr_TextChanged; keeping the two identical is what makes the label
    ''' independent of which box changed.
    ''' </summary>
    Private Sub RB1kryds_TextChanged(sender As Object, e As EventArgs) Handles RB1kryds.TextChanged
        If RB1kr.Text <> "" And RB1kryds.Text <> "" Then
            QBratingCAR = CInt(RB1kr.Text)
            QBratingYDS = CInt(RB1kryds.Text)
            If CInt(RB1kr.Text) = 0 Then
                RB1KRrating.Text = "70"
                RB1KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB1KRrating.Text = QBrunratingRAT
                RB1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB1KRrating.Text = "70"
            RB1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' RB2 pair: the same recompute, writing only RB2KRrating.
    ''' </summary>
    Private Sub RB2kr_TextChanged(sender As Object, e As EventArgs) Handles RB2kr.TextChanged
        If RB2kr.Text <> "" And RB2kryds.Text <> "" Then
            QBratingCAR = CInt(RB2kr.Text)
            QBratingYDS = CInt(RB2kryds.Text)
            If CInt(RB2kr.Text) = 0 Then
                RB2KRrating.Text = "70"
                RB2KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB2KRrating.Text = QBrunratingRAT
                RB2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB2KRrating.Text = "70"
            RB2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub RB2kryds_TextChanged(sender As Object, e As EventArgs) Handles RB2kryds.TextChanged
        If RB2kr.Text <> "" And RB2kryds.Text <> "" Then
            QBratingCAR = CInt(RB2kr.Text)
            QBratingYDS = CInt(RB2kryds.Text)
            If CInt(RB2kr.Text) = 0 Then
                RB2KRrating.Text = "70"
                RB2KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB2KRrating.Text = QBrunratingRAT
                RB2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB2KRrating.Text = "70"
            RB2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' RB3 pair: both handlers read RB3kr as the count and RB3kryds as the yards, whichever one
    ''' fired.
    ''' </summary>
    Private Sub RB3kr_TextChanged(sender As Object, e As EventArgs) Handles RB3kr.TextChanged
        If RB3kr.Text <> "" And RB3kryds.Text <> "" Then
            QBratingCAR = CInt(RB3kr.Text)
            QBratingYDS = CInt(RB3kryds.Text)
            If CInt(RB3kr.Text) = 0 Then
                RB3KRrating.Text = "70"
                RB3KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB3KRrating.Text = QBrunratingRAT
                RB3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB3KRrating.Text = "70"
            RB3KRrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub RB3kryds_TextChanged(sender As Object, e As EventArgs) Handles RB3kryds.TextChanged
        If RB3kr.Text <> "" And RB3kryds.Text <> "" Then
            QBratingCAR = CInt(RB3kr.Text)
            QBratingYDS = CInt(RB3kryds.Text)
            If CInt(RB3kr.Text) = 0 Then
                RB3KRrating.Text = "70"
                RB3KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB3KRrating.Text = QBrunratingRAT
                RB3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB3KRrating.Text = "70"
            RB3KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Example: RB4kr "12" and RB4kryds "300" give 25.0 yards per return, "85" on SeaGreen before
    ''' the season-length cap, and 80 if 12 is under half the season length.
    ''' </summary>
    Private Sub RB4kr_TextChanged(sender As Object, e As EventArgs) Handles RB4kr.TextChanged
        If RB4kr.Text <> "" And RB4kryds.Text <> "" Then
            QBratingCAR = CInt(RB4kr.Text)
            QBratingYDS = CInt(RB4kryds.Text)
            If CInt(RB4kr.Text) = 0 Then
                RB4KRrating.Text = "70"
                RB4KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB4KRrating.Text = QBrunratingRAT
                RB4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB4KRrating.Text = "70"
            RB4KRrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub RB4kryds_TextChanged(sender As Object, e As EventArgs) Handles RB4kryds.TextChanged
        If RB4kr.Text <> "" And RB4kryds.Text <> "" Then
            QBratingCAR = CInt(RB4kr.Text)
            QBratingYDS = CInt(RB4kryds.Text)
            If CInt(RB4kr.Text) = 0 Then
                RB4KRrating.Text = "70"
                RB4KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB4KRrating.Text = QBrunratingRAT
                RB4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB4KRrating.Text = "70"
            RB4KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Example: RB5kr "10" and RB5kryds "300" give 30.0, "100" on purple, unless 10 returns is
    ''' under half the season length, in which case it becomes "80" on DarkGoldenrod.
    ''' </summary>
    Private Sub RB5kr_TextChanged(sender As Object, e As EventArgs) Handles RB5kr.TextChanged
        If RB5kr.Text <> "" And RB5kryds.Text <> "" Then
            QBratingCAR = CInt(RB5kr.Text)
            QBratingYDS = CInt(RB5kryds.Text)
            If CInt(RB5kr.Text) = 0 Then
                RB5KRrating.Text = "70"
                RB5KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB5KRrating.Text = QBrunratingRAT
                RB5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB5KRrating.Text = "70"
            RB5KRrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub RB5kryds_TextChanged(sender As Object, e As EventArgs) Handles RB5kryds.TextChanged
        If RB5kr.Text <> "" And RB5kryds.Text <> "" Then
            QBratingCAR = CInt(RB5kr.Text)
            QBratingYDS = CInt(RB5kryds.Text)
            If CInt(RB5kr.Text) = 0 Then
                RB5KRrating.Text = "70"
                RB5KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                RB5KRrating.Text = QBrunratingRAT
                RB5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB5KRrating.Text = "70"
            RB5KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Receiver kick returns use the same KRratingTest bands as the running backs; only the
    ''' controls differ.
    ''' </summary>
    Private Sub WR1kr_TextChanged(sender As Object, e As EventArgs) Handles WR1kr.TextChanged
        If WR1kr.Text <> "" And WR1kryds.Text <> "" Then
            QBratingCAR = CInt(WR1kr.Text)
            QBratingYDS = CInt(WR1kryds.Text)
            If CInt(WR1kr.Text) = 0 Then
                WR1KRrating.Text = "70"
                WR1KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                WR1KRrating.Text = QBrunratingRAT
                WR1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR1KRrating.Text = "70"
            WR1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Boundary example: WR1kr "9" and WR1kryds "175" give about 19.44, just under 19.44444444, so
    ''' "70" on crimson.
    ''' </summary>
    Private Sub WR1kryds_TextChanged(sender As Object, e As EventArgs) Handles WR1kryds.TextChanged
        If WR1kr.Text <> "" And WR1kryds.Text <> "" Then
            QBratingCAR = CInt(WR1kr.Text)
            QBratingYDS = CInt(WR1kryds.Text)
            If CInt(WR1kr.Text) = 0 Then
                WR1KRrating.Text = "70"
                WR1KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                WR1KRrating.Text = QBrunratingRAT
                WR1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR1KRrating.Text = "70"
            WR1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' WR2 pair: the same recompute, writing only WR2KRrating.
    ''' </summary>
    Private Sub WR2kr_TextChanged(sender As Object, e As EventArgs) Handles WR2kr.TextChanged
        If WR2kr.Text <> "" And WR2kryds.Text <> "" Then
            QBratingCAR = CInt(WR2kr.Text)
            QBratingYDS = CInt(WR2kryds.Text)
            If CInt(WR2kr.Text) = 0 Then
                WR2KRrating.Text = "70"
                WR2KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                WR2KRrating.Text = QBrunratingRAT
                WR2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR2KRrating.Text = "70"
            WR2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    Private Sub WR2kryds_TextChanged(sender As Object, e As EventArgs) Handles WR2kryds.TextChanged
        If WR2kr.Text <> "" And WR2kryds.Text <> "" Then
            QBratingCAR = CInt(WR2kr.Text)
            QBratingYDS = CInt(WR2kryds.Text)
            If CInt(WR2kr.Text) = 0 Then
                WR2KRrating.Text = "70"
                WR2KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                WR2KRrating.Text = QBrunratingRAT
                WR2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR2KRrating.Text = "70"
            WR2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Example: WR3kr "1" and WR3kryds "18" give 18.0, in the lowest band, so "70" on crimson, and
    ''' the cap has nothing to lower.
    ''' </summary>
    Private Sub WR3kr_TextChanged(sender As Object, e As EventArgs) Handles WR3kr.TextChanged
        If WR3kr.Text <> "" And WR3kryds.Text <> "" Then
            QBratingCAR = CInt(WR3kr.Text)
            QBratingYDS = CInt(WR3kryds.Text)
            If CInt(WR3kr.Text) = 0 Then
                WR3KRrating.Text = "70"
                WR3KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                WR3KRrating.Text = QBrunratingRAT
                WR3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' An empty count or yards box resets WR3KRrating to the default "70" on crimson.
            WR3KRrating.Text = "70"
            WR3KRrating.BackColor = Color.Crimson
        End If
    End Sub
End Class
