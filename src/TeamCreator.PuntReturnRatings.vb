' Turns the number of returns and the return yards typed for each RB and WR slot into a rating and
' a background color on that slot's rating label. Every handler reads its pair of boxes, stores
' the count and yards in the shared fields QBratingCAR and QBratingYDS, calls a rating routine,
' and then copies QBrunratingRAT and TempLabel.BackColor onto its own label. Those fields must be
' written before the call and read right after it, because every handler reuses them. The kr pairs
' go through KRratingTest and the pr pairs go through PRratingTest. An empty box or a count of
' zero skips the routine and shows 70 in Crimson.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fires when the WR3 yards box is edited and recomputes WR3KRrating from both WR3 boxes, so
    ''' the label reflects the pair as it stands after each keystroke.
    ''' </summary>
    Private Sub WR3kryds_TextChanged(sender As Object, e As EventArgs) Handles WR3kryds.TextChanged
        ' Both boxes must hold text before anything is converted, so CInt is never given an empty
        ' string while the user is still typing.
        If WR3kr.Text <> "" And WR3kryds.Text <> "" Then
            ' These shared fields are overwritten on every call, so they hold only the pair that
            ' was edited most recently.
            QBratingCAR = WR3kr.Text
            QBratingYDS = WR3kryds.Text
            ' CInt rounds, so a count such as "0.4" also counts as zero here and skips the rating
            ' routine.
            If CInt(WR3kr.Text) = 0 Then
                WR3KRrating.Text = "70"
                WR3KRrating.BackColor = Color.Crimson
            Else
                ' The label takes whatever QBrunratingRAT and TempLabel.BackColor hold once
                ' KRratingTest returns, so those two fields carry its result back to this handler.
                Call KRratingTest()
                WR3KRrating.Text = QBrunratingRAT
                ' TempLabel is used only as a place to hold a color; its BackColor is copied so
                ' each rating label gets the tier color without needing its own variable.
                WR3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' Clearing either box resets the label to the 70/Crimson default instead of leaving
            ' the last computed rating on screen.
            WR3KRrating.Text = "70"
            WR3KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for the WR4 pair; its body matches WR4kryds_TextChanged, so the rating
    ''' follows whichever of the two boxes changed last.
    ''' </summary>
    Private Sub WR4kr_TextChanged(sender As Object, e As EventArgs) Handles WR4kr.TextChanged
        If WR4kr.Text <> "" And WR4kryds.Text <> "" Then
            QBratingCAR = WR4kr.Text
            QBratingYDS = WR4kryds.Text
            If CInt(WR4kr.Text) = 0 Then
                WR4KRrating.Text = "70"
                WR4KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR4KRrating.Text = QBrunratingRAT
                WR4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4KRrating.Text = "70"
            WR4KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards-box handler for WR4; it writes only WR4KRrating.
    ''' </summary>
    Private Sub WR4kryds_TextChanged(sender As Object, e As EventArgs) Handles WR4kryds.TextChanged
        If WR4kr.Text <> "" And WR4kryds.Text <> "" Then
            QBratingCAR = WR4kr.Text
            QBratingYDS = WR4kryds.Text
            If CInt(WR4kr.Text) = 0 Then
                WR4KRrating.Text = "70"
                WR4KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR4KRrating.Text = QBrunratingRAT
                WR4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR4KRrating.Text = "70"
            WR4KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR5, following the same guard, store, rate and copy sequence as the
    ''' WR3 handler.
    ''' </summary>
    Private Sub WR5kr_TextChanged(sender As Object, e As EventArgs) Handles WR5kr.TextChanged
        If WR5kr.Text <> "" And WR5kryds.Text <> "" Then
            QBratingCAR = WR5kr.Text
            QBratingYDS = WR5kryds.Text
            If CInt(WR5kr.Text) = 0 Then
                WR5KRrating.Text = "70"
                WR5KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR5KRrating.Text = QBrunratingRAT
                WR5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5KRrating.Text = "70"
            WR5KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for WR5; it writes only WR5KRrating.
    ''' </summary>
    Private Sub WR5kryds_TextChanged(sender As Object, e As EventArgs) Handles WR5kryds.TextChanged
        If WR5kr.Text <> "" And WR5kryds.Text <> "" Then
            QBratingCAR = WR5kr.Text
            QBratingYDS = WR5kryds.Text
            If CInt(WR5kr.Text) = 0 Then
                WR5KRrating.Text = "70"
                WR5KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR5KRrating.Text = QBrunratingRAT
                WR5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR5KRrating.Text = "70"
            WR5KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR6; it writes only WR6KRrating.
    ''' </summary>
    Private Sub WR6kr_TextChanged(sender As Object, e As EventArgs) Handles WR6kr.TextChanged
        If WR6kr.Text <> "" And WR6kryds.Text <> "" Then
            QBratingCAR = WR6kr.Text
            QBratingYDS = WR6kryds.Text
            If CInt(WR6kr.Text) = 0 Then
                WR6KRrating.Text = "70"
                WR6KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR6KRrating.Text = QBrunratingRAT
                WR6KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6KRrating.Text = "70"
            WR6KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards-box handler for WR6, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub WR6kryds_TextChanged(sender As Object, e As EventArgs) Handles WR6kryds.TextChanged
        If WR6kr.Text <> "" And WR6kryds.Text <> "" Then
            QBratingCAR = WR6kr.Text
            QBratingYDS = WR6kryds.Text
            If CInt(WR6kr.Text) = 0 Then
                WR6KRrating.Text = "70"
                WR6KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR6KRrating.Text = QBrunratingRAT
                WR6KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR6KRrating.Text = "70"
            WR6KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR7; it writes only WR7KRrating.
    ''' </summary>
    Private Sub WR7kr_TextChanged(sender As Object, e As EventArgs) Handles WR7kr.TextChanged
        If WR7kr.Text <> "" And WR7kryds.Text <> "" Then
            QBratingCAR = WR7kr.Text
            QBratingYDS = WR7kryds.Text
            If CInt(WR7kr.Text) = 0 Then
                WR7KRrating.Text = "70"
                WR7KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR7KRrating.Text = QBrunratingRAT
                WR7KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7KRrating.Text = "70"
            WR7KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards-box handler for WR7, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub WR7kryds_TextChanged(sender As Object, e As EventArgs) Handles WR7kryds.TextChanged
        If WR7kr.Text <> "" And WR7kryds.Text <> "" Then
            QBratingCAR = WR7kr.Text
            QBratingYDS = WR7kryds.Text
            If CInt(WR7kr.Text) = 0 Then
                WR7KRrating.Text = "70"
                WR7KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR7KRrating.Text = QBrunratingRAT
                WR7KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR7KRrating.Text = "70"
            WR7KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR8; it writes only WR8KRrating.
    ''' </summary>
    Private Sub WR8kr_TextChanged(sender As Object, e As EventArgs) Handles WR8kr.TextChanged
        If WR8kr.Text <> "" And WR8kryds.Text <> "" Then
            QBratingCAR = WR8kr.Text
            QBratingYDS = WR8kryds.Text
            If CInt(WR8kr.Text) = 0 Then
                WR8KRrating.Text = "70"
                WR8KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR8KRrating.Text = QBrunratingRAT
                WR8KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8KRrating.Text = "70"
            WR8KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards-box handler for WR8, the last of the kr pairs; it also goes through KRratingTest.
    ''' </summary>
    Private Sub WR8kryds_TextChanged(sender As Object, e As EventArgs) Handles WR8kryds.TextChanged
        If WR8kr.Text <> "" And WR8kryds.Text <> "" Then
            QBratingCAR = WR8kr.Text
            QBratingYDS = WR8kryds.Text
            If CInt(WR8kr.Text) = 0 Then
                WR8KRrating.Text = "70"
                WR8KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                WR8KRrating.Text = QBrunratingRAT
                WR8KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR8KRrating.Text = "70"
            WR8KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Rates the pair held in QBratingYDS and QBratingCAR. The yards-per-return ratio picks a band,
    ''' and then a low count compared with the selected season length pulls the rating down. It
    ''' returns nothing: the text goes to QBrunratingRAT and the color to TempLabel.BackColor, which
    ''' the pr handlers copy. Callers must make sure the count is nonzero, because the division
    ''' below has no guard of its own.
    ''' </summary>
    Sub PRratingTest()
        Dim ppp As Decimal
        ' For example, 50 yards on 4 returns gives 12.5, which lands in the 90/DarkGreen band.
        ppp = QBratingYDS / QBratingCAR
        ' Yards per return picks the tier, and each band runs from just above the previous band's
        ' top up to and including its own top; the first band also takes negative values. For example,
        ' 30 yards on 4 returns gives 7.5, which lands in the third band and rates 85 in SeaGreen.
        Select Case ppp
            Case Is <= 4.44444444
                QBrunratingRAT = "70"
                TempLabel.BackColor = Color.Crimson
            Case Is <= 7.44444444
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case Is <= 10.4444444
                QBrunratingRAT = "85"
                TempLabel.BackColor = Color.SeaGreen
            Case Is <= 13.4444444
                QBrunratingRAT = "90"
                TempLabel.BackColor = Color.DarkGreen
            ' Any ratio above 13.4444444 up to and including 111 rates 100 in Purple.
            Case Is <= 111
                QBrunratingRAT = "100"
                TempLabel.BackColor = Color.Purple
            ' A ratio above 111 does not stay at 100; it falls back to 80 in DarkGoldenrod.
            Case Else
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
        End Select
        ' A count below half the season length chosen in SeasonLength lowers the rating. With 16
        ' selected and 7 returns, 7/16 = 0.4375 is below 0.5, so a 90 becomes 80; with 8 returns
        ' the ratio is exactly 0.5 and the rating is left alone.
        If CInt(QBrunratingRAT) > 80 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 1 / 2 Then
            QBrunratingRAT = "80"
            TempLabel.BackColor = Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 70 And QBratingCAR / CInt(SeasonLength.SelectedItem) < 1 / 2 Then
            QBrunratingRAT = "70"
            TempLabel.BackColor = Color.Crimson
        Else
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for RB1. Here the zero check below is what keeps PRratingTest from
    ''' dividing yards by a count of zero.
    ''' </summary>
    Private Sub RB1pr_TextChanged(sender As Object, e As EventArgs) Handles RB1pr.TextChanged
        If RB1pr.Text <> "" And RB1pryds.Text <> "" Then
            ' The fields are stored before the zero check, so they already hold this pair even
            ' when PRratingTest is skipped.
            QBratingCAR = RB1pr.Text
            QBratingYDS = RB1pryds.Text
            If CInt(RB1pr.Text) = 0 Then
                RB1PRrating.Text = "70"
                RB1PRrating.BackColor = Color.Crimson
            Else
                ' A nonzero count reaches PRratingTest, whose band and season-length cap decide
                ' both the text and the color copied next.
                Call PRratingTest()
                RB1PRrating.Text = QBrunratingRAT
                RB1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' Either RB1 box empty shows 70 in Crimson, the same as a zero count.
            RB1PRrating.Text = "70"
            RB1PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for RB1, with the same body as the count-box handler, so editing either
    ''' box recomputes RB1PRrating.
    ''' </summary>
    Private Sub RB1pryds_TextChanged(sender As Object, e As EventArgs) Handles RB1pryds.TextChanged
        If RB1pr.Text <> "" And RB1pryds.Text <> "" Then
            QBratingCAR = RB1pr.Text
            QBratingYDS = RB1pryds.Text
            If CInt(RB1pr.Text) = 0 Then
                RB1PRrating.Text = "70"
                RB1PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB1PRrating.Text = QBrunratingRAT
                RB1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB1PRrating.Text = "70"
            RB1PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for RB2; it writes only RB2PRrating.
    ''' </summary>
    Private Sub RB2pr_TextChanged(sender As Object, e As EventArgs) Handles RB2pr.TextChanged
        If RB2pr.Text <> "" And RB2pryds.Text <> "" Then
            QBratingCAR = RB2pr.Text
            QBratingYDS = RB2pryds.Text
            If CInt(RB2pr.Text) = 0 Then
                RB2PRrating.Text = "70"
                RB2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB2PRrating.Text = QBrunratingRAT
                RB2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB2PRrating.Text = "70"
            RB2PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for RB2, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub RB2pryds_TextChanged(sender As Object, e As EventArgs) Handles RB2pryds.TextChanged
        If RB2pr.Text <> "" And RB2pryds.Text <> "" Then
            QBratingCAR = RB2pr.Text
            QBratingYDS = RB2pryds.Text
            If CInt(RB2pr.Text) = 0 Then
                RB2PRrating.Text = "70"
                RB2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB2PRrating.Text = QBrunratingRAT
                RB2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB2PRrating.Text = "70"
            RB2PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for RB3; it writes only RB3PRrating.
    ''' </summary>
    Private Sub RB3pr_TextChanged(sender As Object, e As EventArgs) Handles RB3pr.TextChanged
        If RB3pr.Text <> "" And RB3pryds.Text <> "" Then
            QBratingCAR = RB3pr.Text
            QBratingYDS = RB3pryds.Text
            If CInt(RB3pr.Text) = 0 Then
                RB3PRrating.Text = "70"
                RB3PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB3PRrating.Text = QBrunratingRAT
                RB3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB3PRrating.Text = "70"
            RB3PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for RB3, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub RB3pryds_TextChanged(sender As Object, e As EventArgs) Handles RB3pryds.TextChanged
        If RB3pr.Text <> "" And RB3pryds.Text <> "" Then
            QBratingCAR = RB3pr.Text
            QBratingYDS = RB3pryds.Text
            If CInt(RB3pr.Text) = 0 Then
                RB3PRrating.Text = "70"
                RB3PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB3PRrating.Text = QBrunratingRAT
                RB3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB3PRrating.Text = "70"
            RB3PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for RB4; it writes only RB4PRrating.
    ''' </summary>
    Private Sub RB4pr_TextChanged(sender As Object, e As EventArgs) Handles RB4pr.TextChanged
        If RB4pr.Text <> "" And RB4pryds.Text <> "" Then
            QBratingCAR = RB4pr.Text
            QBratingYDS = RB4pryds.Text
            If CInt(RB4pr.Text) = 0 Then
                RB4PRrating.Text = "70"
                RB4PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB4PRrating.Text = QBrunratingRAT
                RB4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB4PRrating.Text = "70"
            RB4PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for RB4, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub RB4pryds_TextChanged(sender As Object, e As EventArgs) Handles RB4pryds.TextChanged
        If RB4pr.Text <> "" And RB4pryds.Text <> "" Then
            QBratingCAR = RB4pr.Text
            QBratingYDS = RB4pryds.Text
            If CInt(RB4pr.Text) = 0 Then
                RB4PRrating.Text = "70"
                RB4PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB4PRrating.Text = QBrunratingRAT
                RB4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB4PRrating.Text = "70"
            RB4PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for RB5; it writes only RB5PRrating.
    ''' </summary>
    Private Sub RB5pr_TextChanged(sender As Object, e As EventArgs) Handles RB5pr.TextChanged
        If RB5pr.Text <> "" And RB5pryds.Text <> "" Then
            QBratingCAR = RB5pr.Text
            QBratingYDS = RB5pryds.Text
            If CInt(RB5pr.Text) = 0 Then
                RB5PRrating.Text = "70"
                RB5PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB5PRrating.Text = QBrunratingRAT
                RB5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB5PRrating.Text = "70"
            RB5PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for RB5, with the same body as the count-box handler above it.
    ''' </summary>
    Private Sub RB5pryds_TextChanged(sender As Object, e As EventArgs) Handles RB5pryds.TextChanged
        If RB5pr.Text <> "" And RB5pryds.Text <> "" Then
            QBratingCAR = RB5pr.Text
            QBratingYDS = RB5pryds.Text
            If CInt(RB5pr.Text) = 0 Then
                RB5PRrating.Text = "70"
                RB5PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                RB5PRrating.Text = QBrunratingRAT
                RB5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            RB5PRrating.Text = "70"
            RB5PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR1's pr pair. It is rated through PRratingTest, unlike the WR kr
    ''' pairs earlier in the file, which use KRratingTest.
    ''' </summary>
    Private Sub WR1pr_TextChanged(sender As Object, e As EventArgs) Handles WR1pr.TextChanged
        If WR1pr.Text <> "" And WR1pryds.Text <> "" Then
            QBratingCAR = WR1pr.Text
            QBratingYDS = WR1pryds.Text
            If CInt(WR1pr.Text) = 0 Then
                WR1PRrating.Text = "70"
                WR1PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                WR1PRrating.Text = QBrunratingRAT
                WR1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR1PRrating.Text = "70"
            WR1PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for WR1's pr pair; it writes only WR1PRrating.
    ''' </summary>
    Private Sub WR1pryds_TextChanged(sender As Object, e As EventArgs) Handles WR1pryds.TextChanged
        If WR1pr.Text <> "" And WR1pryds.Text <> "" Then
            QBratingCAR = WR1pr.Text
            QBratingYDS = WR1pryds.Text
            If CInt(WR1pr.Text) = 0 Then
                WR1PRrating.Text = "70"
                WR1PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                WR1PRrating.Text = QBrunratingRAT
                WR1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR1PRrating.Text = "70"
            WR1PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Count-box handler for WR2's pr pair; it writes only WR2PRrating.
    ''' </summary>
    Private Sub WR2pr_TextChanged(sender As Object, e As EventArgs) Handles WR2pr.TextChanged
        If WR2pr.Text <> "" And WR2pryds.Text <> "" Then
            QBratingCAR = WR2pr.Text
            QBratingYDS = WR2pryds.Text
            If CInt(WR2pr.Text) = 0 Then
                WR2PRrating.Text = "70"
                WR2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                WR2PRrating.Text = QBrunratingRAT
                WR2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR2PRrating.Text = "70"
            WR2PRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Yards-box handler for WR2's pr pair. Like every handler in this file, it reads only its own
    ''' two boxes and the shared results, and no other label changes.
    ''' </summary>
    Private Sub WR2pryds_TextChanged(sender As Object, e As EventArgs) Handles WR2pryds.TextChanged
        If WR2pr.Text <> "" And WR2pryds.Text <> "" Then
            QBratingCAR = WR2pr.Text
            QBratingYDS = WR2pryds.Text
            If CInt(WR2pr.Text) = 0 Then
                WR2PRrating.Text = "70"
                WR2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                WR2PRrating.Text = QBrunratingRAT
                WR2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            WR2PRrating.Text = "70"
            WR2PRrating.BackColor = Color.Crimson
        End If
    End Sub
End Class
