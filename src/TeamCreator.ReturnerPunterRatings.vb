' Recomputes the rating label beside each pair of count and yards text boxes on this form whenever
' either box of the pair changes. Every handler loads both boxes into the shared fields
' QBratingCAR and QBratingYDS, calls KRratingTest, PRratingTest or PratingTest, and copies the
' result from QBrunratingRAT and TempLabel.BackColor onto its own label. An empty box or a zero
' count skips the test and shows 70 on Crimson. Because the values pass through shared fields, the
' load, call and read must stay in that order inside one handler. PratingTest bands yards per
' count into a rating, then lowers it when the count is small against the selected season length.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes KR1KRrating when the count box changes. The KR1kryds handler below repeats the
    ''' same body, so editing either box re-reads both and gives the same result.
    ''' </summary>
    Private Sub KR1kr_TextChanged(sender As Object, e As EventArgs) Handles KR1kr.TextChanged
        ' Both boxes must hold text before anything is parsed. While the user is still filling the
        ' pair in, the label falls back to 70 on Crimson instead of throwing on an empty string.
        If KR1kr.Text <> "" And KR1kryds.Text <> "" Then
            ' The test method reads these shared fields, not the boxes, so they must be set before
            ' the call. CInt throws on text it cannot convert, so non-numeric input raises here
            ' rather than falling back to 70.
            QBratingCAR = CInt(KR1kr.Text)
            QBratingYDS = CInt(KR1kryds.Text)
            ' A zero count never reaches the test method, which keeps QBratingCAR nonzero whenever
            ' a rating test runs. The label then shows the same 70 on Crimson as the empty case.
            If CInt(KR1kr.Text) = 0 Then
                KR1KRrating.Text = "70"
                KR1KRrating.BackColor = Color.Crimson
            Else
                ' KRratingTest leaves its answer in QBrunratingRAT and TempLabel.BackColor. Both
                ' are read at once, before any other handler can overwrite them.
                KRratingTest()
                KR1KRrating.Text = QBrunratingRAT
                ' TempLabel serves only to carry the chosen color from the test method to this
                ' label.
                KR1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR1KRrating.Text = "70"
            KR1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Mirror of KR1kr_TextChanged for the yards box. Both boxes of the pair are read again, so it
    ''' does not matter which one was edited last.
    ''' </summary>
    Private Sub KR1kryds_TextChanged(sender As Object, e As EventArgs) Handles KR1kryds.TextChanged
        If KR1kr.Text <> "" And KR1kryds.Text <> "" Then
            QBratingCAR = CInt(KR1kr.Text)
            QBratingYDS = CInt(KR1kryds.Text)
            If CInt(KR1kr.Text) = 0 Then
                KR1KRrating.Text = "70"
                KR1KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR1KRrating.Text = QBrunratingRAT
                KR1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR1KRrating.Text = "70"
            KR1KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Same flow for the KR2 pair. A change to the rules in one of these handlers has to be copied
    ''' to its siblings, or labels for different rows will disagree on the same numbers.
    ''' </summary>
    Private Sub KR2kr_TextChanged(sender As Object, e As EventArgs) Handles KR2kr.TextChanged
        If KR2kr.Text <> "" And KR2kryds.Text <> "" Then
            QBratingCAR = CInt(KR2kr.Text)
            QBratingYDS = CInt(KR2kryds.Text)
            If CInt(KR2kr.Text) = 0 Then
                KR2KRrating.Text = "70"
                KR2KRrating.BackColor = Color.Crimson
            Else
                ' The shared fields were loaded from the KR2 boxes just above, so the result
                ' belongs to this row only.
                KRratingTest()
                KR2KRrating.Text = QBrunratingRAT
                KR2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR2KRrating.Text = "70"
            KR2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Yards side of the KR2 pair; it uses the same guards and the same test as KR2kr_TextChanged.
    ''' </summary>
    Private Sub KR2kryds_TextChanged(sender As Object, e As EventArgs) Handles KR2kryds.TextChanged
        If KR2kr.Text <> "" And KR2kryds.Text <> "" Then
            QBratingCAR = CInt(KR2kr.Text)
            QBratingYDS = CInt(KR2kryds.Text)
            If CInt(KR2kr.Text) = 0 Then
                KR2KRrating.Text = "70"
                KR2KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR2KRrating.Text = QBrunratingRAT
                KR2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR2KRrating.Text = "70"
            KR2KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR3 pair, count box. Empty text, zero count and a normal value lead to the same three
    ''' outcomes as the KR1 handlers.
    ''' </summary>
    Private Sub KR3kr_TextChanged(sender As Object, e As EventArgs) Handles KR3kr.TextChanged
        If KR3kr.Text <> "" And KR3kryds.Text <> "" Then
            QBratingCAR = CInt(KR3kr.Text)
            QBratingYDS = CInt(KR3kryds.Text)
            If CInt(KR3kr.Text) = 0 Then
                KR3KRrating.Text = "70"
                KR3KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR3KRrating.Text = QBrunratingRAT
                KR3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR3KRrating.Text = "70"
            KR3KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR3 pair, yards box. The zero test still looks at the count box, since the count is what
    ''' must not be zero.
    ''' </summary>
    Private Sub KR3kryds_TextChanged(sender As Object, e As EventArgs) Handles KR3kryds.TextChanged
        If KR3kr.Text <> "" And KR3kryds.Text <> "" Then
            QBratingCAR = CInt(KR3kr.Text)
            QBratingYDS = CInt(KR3kryds.Text)
            If CInt(KR3kr.Text) = 0 Then
                KR3KRrating.Text = "70"
                KR3KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR3KRrating.Text = QBrunratingRAT
                KR3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR3KRrating.Text = "70"
            KR3KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR4 pair, count box, feeding KR4KRrating.
    ''' </summary>
    Private Sub KR4kr_TextChanged(sender As Object, e As EventArgs) Handles KR4kr.TextChanged
        If KR4kr.Text <> "" And KR4kryds.Text <> "" Then
            QBratingCAR = CInt(KR4kr.Text)
            QBratingYDS = CInt(KR4kryds.Text)
            If CInt(KR4kr.Text) = 0 Then
                KR4KRrating.Text = "70"
                KR4KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR4KRrating.Text = QBrunratingRAT
                KR4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR4KRrating.Text = "70"
            KR4KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR4 pair, yards box, also feeding KR4KRrating.
    ''' </summary>
    Private Sub KR4kryds_TextChanged(sender As Object, e As EventArgs) Handles KR4kryds.TextChanged
        If KR4kr.Text <> "" And KR4kryds.Text <> "" Then
            QBratingCAR = CInt(KR4kr.Text)
            QBratingYDS = CInt(KR4kryds.Text)
            If CInt(KR4kr.Text) = 0 Then
                KR4KRrating.Text = "70"
                KR4KRrating.BackColor = Color.Crimson
            Else
                KRratingTest()
                KR4KRrating.Text = QBrunratingRAT
                KR4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR4KRrating.Text = "70"
            KR4KRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' The pr pairs follow the same flow but call PRratingTest and write to the PRrating labels.
    ''' They still use QBratingCAR, QBratingYDS and QBrunratingRAT, so they share those fields with
    ''' every other handler here.
    ''' </summary>
    Private Sub KR1PR_TextChanged(sender As Object, e As EventArgs) Handles KR1pr.TextChanged
        If KR1pr.Text <> "" And KR1pryds.Text <> "" Then
            QBratingCAR = CInt(KR1pr.Text)
            QBratingYDS = CInt(KR1pryds.Text)
            If CInt(KR1pr.Text) = 0 Then
                KR1PRrating.Text = "70"
                KR1PRrating.BackColor = Color.Crimson
            Else
                ' PRratingTest reports through the same QBrunratingRAT and TempLabel pair that
                ' KRratingTest uses.
                PRratingTest()
                KR1PRrating.Text = QBrunratingRAT
                KR1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR1PRrating.Text = "70"
            KR1PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Yards side of the KR1 pr pair. Its guard and zero check match KR1PR_TextChanged exactly.
    ''' </summary>
    Private Sub KR1PRyds_TextChanged(sender As Object, e As EventArgs) Handles KR1pryds.TextChanged
        If KR1pr.Text <> "" And KR1pryds.Text <> "" Then
            QBratingCAR = CInt(KR1pr.Text)
            QBratingYDS = CInt(KR1pryds.Text)
            If CInt(KR1pr.Text) = 0 Then
                KR1PRrating.Text = "70"
                KR1PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR1PRrating.Text = QBrunratingRAT
                KR1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR1PRrating.Text = "70"
            KR1PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR2 pr pair, count box, writing KR2PRrating.
    ''' </summary>
    Private Sub KR2PR_TextChanged(sender As Object, e As EventArgs) Handles KR2pr.TextChanged
        If KR2pr.Text <> "" And KR2pryds.Text <> "" Then
            QBratingCAR = CInt(KR2pr.Text)
            QBratingYDS = CInt(KR2pryds.Text)
            If CInt(KR2pr.Text) = 0 Then
                KR2PRrating.Text = "70"
                KR2PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR2PRrating.Text = QBrunratingRAT
                KR2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR2PRrating.Text = "70"
            KR2PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR2 pr pair, yards box, writing KR2PRrating.
    ''' </summary>
    Private Sub KR2PRyds_TextChanged(sender As Object, e As EventArgs) Handles KR2pryds.TextChanged
        If KR2pr.Text <> "" And KR2pryds.Text <> "" Then
            QBratingCAR = CInt(KR2pr.Text)
            QBratingYDS = CInt(KR2pryds.Text)
            If CInt(KR2pr.Text) = 0 Then
                KR2PRrating.Text = "70"
                KR2PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR2PRrating.Text = QBrunratingRAT
                KR2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR2PRrating.Text = "70"
            KR2PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR3 pr pair, count box. An empty yards box alone is enough to reset the label to 70.
    ''' </summary>
    Private Sub KR3PR_TextChanged(sender As Object, e As EventArgs) Handles KR3pr.TextChanged
        If KR3pr.Text <> "" And KR3pryds.Text <> "" Then
            QBratingCAR = CInt(KR3pr.Text)
            QBratingYDS = CInt(KR3pryds.Text)
            If CInt(KR3pr.Text) = 0 Then
                KR3PRrating.Text = "70"
                KR3PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR3PRrating.Text = QBrunratingRAT
                KR3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR3PRrating.Text = "70"
            KR3PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR3 pr pair, yards box, writing KR3PRrating.
    ''' </summary>
    Private Sub KR3PRyds_TextChanged(sender As Object, e As EventArgs) Handles KR3pryds.TextChanged
        If KR3pr.Text <> "" And KR3pryds.Text <> "" Then
            QBratingCAR = CInt(KR3pr.Text)
            QBratingYDS = CInt(KR3pryds.Text)
            If CInt(KR3pr.Text) = 0 Then
                KR3PRrating.Text = "70"
                KR3PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR3PRrating.Text = QBrunratingRAT
                KR3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR3PRrating.Text = "70"
            KR3PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR4 pr pair, count box, writing KR4PRrating.
    ''' </summary>
    Private Sub KR4PR_TextChanged(sender As Object, e As EventArgs) Handles KR4pr.TextChanged
        If KR4pr.Text <> "" And KR4pryds.Text <> "" Then
            QBratingCAR = CInt(KR4pr.Text)
            QBratingYDS = CInt(KR4pryds.Text)
            If CInt(KR4pr.Text) = 0 Then
                KR4PRrating.Text = "70"
                KR4PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR4PRrating.Text = QBrunratingRAT
                KR4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR4PRrating.Text = "70"
            KR4PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' KR4 pr pair, yards box, writing KR4PRrating.
    ''' </summary>
    Private Sub KR4PRyds_TextChanged(sender As Object, e As EventArgs) Handles KR4pryds.TextChanged
        If KR4pr.Text <> "" And KR4pryds.Text <> "" Then
            QBratingCAR = CInt(KR4pr.Text)
            QBratingYDS = CInt(KR4pryds.Text)
            If CInt(KR4pr.Text) = 0 Then
                KR4PRrating.Text = "70"
                KR4PRrating.BackColor = Color.Crimson
            Else
                PRratingTest()
                KR4PRrating.Text = QBrunratingRAT
                KR4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            KR4PRrating.Text = "70"
            KR4PRrating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Turns the loaded yards and count into a rating string and color, left in QBrunratingRAT and
    ''' TempLabel.BackColor for the caller. Callers must set QBratingCAR and QBratingYDS first and
    ''' rule out a zero count. The result also depends on SeasonLength.SelectedItem as read at the
    ''' moment of the call.
    ''' </summary>
    Sub PratingTest()
        ' Yards per count. For example, 450 yards over 10 gives 45.
        Dim puntAverage As Decimal = QBratingYDS / QBratingCAR
        ' Bands run upward from a lower bound just above the previous upper bound. The 45 from the
        ' example falls in 44.0000001 To 46 and gives "85" on SeaGreen.
        Select Case puntAverage
            Case 0 To 42
                QBrunratingRAT = "70"
                TempLabel.BackColor = Color.Crimson
            Case 42.0000001 To 44
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
            Case 44.0000001 To 46
                QBrunratingRAT = "85"
                TempLabel.BackColor = Color.SeaGreen
            Case 46.0000001 To 48
                QBrunratingRAT = "90"
                TempLabel.BackColor = Color.DarkGreen
            ' Averages above 48 and up to 75 get the top rating of 100.
            Case 48.0000001 To 75
                QBrunratingRAT = "100"
                TempLabel.BackColor = Color.Purple
            ' Reached by negative averages and by averages above 75. For example, 800 over 10
            ' gives 80, which lands here as "80" on DarkGoldenrod.
            Case Else
                QBrunratingRAT = "80"
                TempLabel.BackColor = Color.DarkGoldenrod
        End Select
        ' The count is compared with the selected season length, and a ratio below 0.5 lowers the
        ' rating. The first branch pulls 85, 90 and 100 down to 80. Example: 6 over a length of 16
        ' is 0.375, so a banded 85 becomes 80, while 10 over 16 is 0.625 and keeps 85.
        If CInt(QBrunratingRAT) > 80 And (QBratingCAR / CInt(SeasonLength.SelectedItem)) < 0.5 Then
            QBrunratingRAT = "80"
            TempLabel.BackColor = Color.DarkGoldenrod
        ElseIf CInt(QBrunratingRAT) > 70 And (QBratingCAR / CInt(SeasonLength.SelectedItem)) < 0.5 Then
            ' Only a rating of exactly 80 can reach this branch, because higher ones were taken
            ' above. So with a low ratio, 258 over 6 (average 43, banded 80) ends at 70, and a 70
            ' stays unchanged.
            QBrunratingRAT = "70"
            TempLabel.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' The K pairs use PratingTest and write to the Prating labels. Their empty and zero guards
    ''' match the pairs above.
    ''' </summary>
    Private Sub K1p_TextChanged(sender As Object, e As EventArgs) Handles K1p.TextChanged
        If K1p.Text <> "" And K1pyds.Text <> "" Then
            QBratingCAR = CInt(K1p.Text)
            QBratingYDS = CInt(K1pyds.Text)
            If CInt(K1p.Text) = 0 Then
                K1Prating.Text = "70"
                K1Prating.BackColor = Color.Crimson
            Else
                ' Besides the two boxes, PratingTest reads SeasonLength.SelectedItem, so the same
                ' entries can give a different rating after the season length changes and a box is
                ' edited again.
                PratingTest()
                K1Prating.Text = QBrunratingRAT
                K1Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K1Prating.Text = "70"
            K1Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Yards side of the K1 pair; it recomputes K1Prating from both boxes.
    ''' </summary>
    Private Sub K1pyds_TextChanged(sender As Object, e As EventArgs) Handles K1pyds.TextChanged
        If K1p.Text <> "" And K1pyds.Text <> "" Then
            QBratingCAR = CInt(K1p.Text)
            QBratingYDS = CInt(K1pyds.Text)
            If CInt(K1p.Text) = 0 Then
                K1Prating.Text = "70"
                K1Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K1Prating.Text = QBrunratingRAT
                K1Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K1Prating.Text = "70"
            K1Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K2 pair, count box, writing K2Prating.
    ''' </summary>
    Private Sub K2p_TextChanged(sender As Object, e As EventArgs) Handles K2p.TextChanged
        If K2p.Text <> "" And K2pyds.Text <> "" Then
            QBratingCAR = CInt(K2p.Text)
            QBratingYDS = CInt(K2pyds.Text)
            If CInt(K2p.Text) = 0 Then
                K2Prating.Text = "70"
                K2Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K2Prating.Text = QBrunratingRAT
                K2Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K2Prating.Text = "70"
            K2Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K2 pair, yards box, writing K2Prating.
    ''' </summary>
    Private Sub K2pyds_TextChanged(sender As Object, e As EventArgs) Handles K2pyds.TextChanged
        If K2p.Text <> "" And K2pyds.Text <> "" Then
            QBratingCAR = CInt(K2p.Text)
            QBratingYDS = CInt(K2pyds.Text)
            If CInt(K2p.Text) = 0 Then
                K2Prating.Text = "70"
                K2Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K2Prating.Text = QBrunratingRAT
                K2Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K2Prating.Text = "70"
            K2Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K3 pair, count box, writing K3Prating.
    ''' </summary>
    Private Sub K3p_TextChanged(sender As Object, e As EventArgs) Handles K3p.TextChanged
        If K3p.Text <> "" And K3pyds.Text <> "" Then
            QBratingCAR = CInt(K3p.Text)
            QBratingYDS = CInt(K3pyds.Text)
            If CInt(K3p.Text) = 0 Then
                K3Prating.Text = "70"
                K3Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K3Prating.Text = QBrunratingRAT
                K3Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K3Prating.Text = "70"
            K3Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K3 pair, yards box, writing K3Prating.
    ''' </summary>
    Private Sub K3pyds_TextChanged(sender As Object, e As EventArgs) Handles K3pyds.TextChanged
        If K3p.Text <> "" And K3pyds.Text <> "" Then
            QBratingCAR = CInt(K3p.Text)
            QBratingYDS = CInt(K3pyds.Text)
            If CInt(K3p.Text) = 0 Then
                K3Prating.Text = "70"
                K3Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K3Prating.Text = QBrunratingRAT
                K3Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K3Prating.Text = "70"
            K3Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K4 pair, count box, writing K4Prating.
    ''' </summary>
    Private Sub K4p_TextChanged(sender As Object, e As EventArgs) Handles K4p.TextChanged
        If K4p.Text <> "" And K4pyds.Text <> "" Then
            QBratingCAR = CInt(K4p.Text)
            QBratingYDS = CInt(K4pyds.Text)
            If CInt(K4p.Text) = 0 Then
                K4Prating.Text = "70"
                K4Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K4Prating.Text = QBrunratingRAT
                K4Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K4Prating.Text = "70"
            K4Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K4 pair, yards box, writing K4Prating.
    ''' </summary>
    Private Sub K4pyds_TextChanged(sender As Object, e As EventArgs) Handles K4pyds.TextChanged
        If K4p.Text <> "" And K4pyds.Text <> "" Then
            QBratingCAR = CInt(K4p.Text)
            QBratingYDS = CInt(K4pyds.Text)
            If CInt(K4p.Text) = 0 Then
                K4Prating.Text = "70"
                K4Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K4Prating.Text = QBrunratingRAT
                K4Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K4Prating.Text = "70"
            K4Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K5 pair, count box, writing K5Prating.
    ''' </summary>
    Private Sub K5p_TextChanged(sender As Object, e As EventArgs) Handles K5p.TextChanged
        If K5p.Text <> "" And K5pyds.Text <> "" Then
            QBratingCAR = CInt(K5p.Text)
            QBratingYDS = CInt(K5pyds.Text)
            If CInt(K5p.Text) = 0 Then
                K5Prating.Text = "70"
                K5Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K5Prating.Text = QBrunratingRAT
                K5Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K5Prating.Text = "70"
            K5Prating.BackColor = Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' K5 pair, yards box. Like every handler here, it leaves its count and yards in the shared
    ''' fields afterward, and the next handler to run overwrites them.
    ''' </summary>
    Private Sub K5pyds_TextChanged(sender As Object, e As EventArgs) Handles K5pyds.TextChanged
        If K5p.Text <> "" And K5pyds.Text <> "" Then
            QBratingCAR = CInt(K5p.Text)
            QBratingYDS = CInt(K5pyds.Text)
            If CInt(K5p.Text) = 0 Then
                K5Prating.Text = "70"
                K5Prating.BackColor = Color.Crimson
            Else
                PratingTest()
                K5Prating.Text = QBrunratingRAT
                K5Prating.BackColor = TempLabel.BackColor
            End If
        Else
            K5Prating.Text = "70"
            K5Prating.BackColor = Color.Crimson
        End If
    End Sub
End Class
