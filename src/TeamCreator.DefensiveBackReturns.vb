' Keeps the rating boxes on the TeamCreator form in step with the numbers typed into them. Each gp
' handler runs once its box holds text, and then replays the tfl, int and sk handlers of the same
' row for each of those boxes that is already filled. The KR and PR handlers come in pairs for
' each DB row: the count box and the yards box run the same body, so editing either one recomputes
' that row's rating. Both paths pass data through shared form state. The count and yards are
' written into QBratingCAR and QBratingYDS, then KRratingTest or PRratingTest is called, and
' QBrunratingRAT and TempLabel.BackColor are read back afterwards, so those three steps must stay
' in that order.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row's other handlers read this gp box, so a change here re-runs them to refresh their
    ''' output instead of waiting for the user to edit those boxes again.
    ''' </summary>
    Private Sub LB6gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB6gp.TextChanged
        ' An emptied gp box triggers nothing, so whatever the tfl, int and sk handlers last
        ' produced stays on screen until one of them runs again.
        If LB6gp.Text <> "" Then
            ' Each dependent handler is called directly with Nothing for sender and e. It only
            ' runs when its own box already has text, so a row with, for example, only sk filled
            ' re-runs just the sk handler.
            If LB6tfl.Text <> "" Then LB6tfl_TextChanged(Nothing, Nothing)
            If LB6int.Text <> "" Then LB6INT_TextChanged(Nothing, Nothing)
            If LB6sk.Text <> "" Then LB6SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern as the LB6 row, applied to DL1: when gp gets text, each filled tfl, int
    ''' and sk box of row 1 is recomputed in that order.
    ''' </summary>
    Private Sub DL1gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL1gp.TextChanged
        If DL1gp.Text <> "" Then
            If DL1tfl.Text <> "" Then DL1tfl_TextChanged(Nothing, Nothing)
            If DL1int.Text <> "" Then DL1INT_TextChanged(Nothing, Nothing)
            If DL1sk.Text <> "" Then DL1SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern for the DL2 row.
    ''' </summary>
    Private Sub DL2gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL2gp.TextChanged
        If DL2gp.Text <> "" Then
            If DL2tfl.Text <> "" Then DL2tfl_TextChanged(Nothing, Nothing)
            If DL2int.Text <> "" Then DL2INT_TextChanged(Nothing, Nothing)
            If DL2sk.Text <> "" Then DL2SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern for the DL3 row.
    ''' </summary>
    Private Sub DL3gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL3gp.TextChanged
        If DL3gp.Text <> "" Then
            If DL3tfl.Text <> "" Then DL3tfl_TextChanged(Nothing, Nothing)
            If DL3int.Text <> "" Then DL3INT_TextChanged(Nothing, Nothing)
            If DL3sk.Text <> "" Then DL3SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern for the DL4 row.
    ''' </summary>
    Private Sub DL4gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL4gp.TextChanged
        If DL4gp.Text <> "" Then
            If DL4tfl.Text <> "" Then DL4tfl_TextChanged(Nothing, Nothing)
            If DL4int.Text <> "" Then DL4INT_TextChanged(Nothing, Nothing)
            If DL4sk.Text <> "" Then DL4SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern for the DL5 row.
    ''' </summary>
    Private Sub DL5gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL5gp.TextChanged
        If DL5gp.Text <> "" Then
            If DL5tfl.Text <> "" Then DL5tfl_TextChanged(Nothing, Nothing)
            If DL5int.Text <> "" Then DL5INT_TextChanged(Nothing, Nothing)
            If DL5sk.Text <> "" Then DL5SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same replay pattern for the DL6 row. VB identifiers ignore case, so the DL6TFL_TextChanged
    ''' call below binds to the same method whatever casing it was declared with.
    ''' </summary>
    Private Sub DL6gp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL6gp.TextChanged
        If DL6gp.Text <> "" Then
            If DL6tfl.Text <> "" Then DL6TFL_TextChanged(Nothing, Nothing)
            If DL6int.Text <> "" Then DL6INT_TextChanged(Nothing, Nothing)
            If DL6sk.Text <> "" Then DL6SK_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Recomputes DB1's KR rating when the count box changes. DB1kryds_TextChanged has an identical
    ''' body, so the rating is rebuilt from both boxes whichever one the user edits, and those two
    ''' bodies must be changed together.
    ''' </summary>
    Private Sub DB1kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB1kr.TextChanged

        ' And does not short-circuit, so both Text comparisons always run; that is harmless here
        ' because they only compare strings. Only when both boxes are non-empty does the code
        ' convert anything.
        If DB1kr.Text <> "" And DB1kryds.Text <> "" Then
            ' The shared fields are filled before any test call because KRratingTest takes its
            ' inputs from them. CInt turns "12" into 12 and rounds "2.5" to 2; text that is not
            ' numeric makes CInt throw InvalidCastException, and nothing in this handler catches
            ' it.
            QBratingCAR = CInt(DB1kr.Text)
            QBratingYDS = CInt(DB1kryds.Text)
            ' A zero count skips the test entirely. For example, count "0" with yards "15" still
            ' sets QBratingCAR to 0 and QBratingYDS to 15, but the box shows "70" on Crimson.
            If CInt(DB1kr.Text) = 0 Then
                DB1KRrating.Text = "70"
                DB1KRrating.BackColor = Color.Crimson
            Else
                ' QBrunratingRAT and TempLabel.BackColor are read straight after this call, so
                ' whatever values they hold at that moment are copied into the row's rating box.
                Call KRratingTest()
                DB1KRrating.Text = QBrunratingRAT
                DB1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' A blank count or yards box shows the same "70" on Crimson as a zero count, so a row
            ' that is not filled in looks the same as one with no returns.
            DB1KRrating.Text = "70"
            DB1KRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Mirror of DB1kr_TextChanged, so typing the yards after the count also produces the rating.
    ''' </summary>
    Private Sub DB1kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB1kryds.TextChanged

        If DB1kr.Text <> "" And DB1kryds.Text <> "" Then
            QBratingCAR = CInt(DB1kr.Text)
            QBratingYDS = CInt(DB1kryds.Text)
            If CInt(DB1kr.Text) = 0 Then
                DB1KRrating.Text = "70"
                DB1KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB1KRrating.Text = QBrunratingRAT
                DB1KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1KRrating.Text = "70"
            DB1KRrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DB2's KR pair, using the same rule as DB1: both boxes filled and a non-zero count run
    ''' KRratingTest; otherwise "70" on Crimson.
    ''' </summary>
    Private Sub DB2kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB2kr.TextChanged

        If DB2kr.Text <> "" And DB2kryds.Text <> "" Then
            QBratingCAR = CInt(DB2kr.Text)
            QBratingYDS = CInt(DB2kryds.Text)
            ' For example, count "3" with yards "40" stores 3 and 40 in the shared fields and then
            ' shows whatever KRratingTest leaves in QBrunratingRAT.
            If CInt(DB2kr.Text) = 0 Then
                DB2KRrating.Text = "70"
                DB2KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB2KRrating.Text = QBrunratingRAT
                DB2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2KRrating.Text = "70"
            DB2KRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Yards side of DB2's KR pair, identical to the count side.
    ''' </summary>
    Private Sub DB2kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB2kryds.TextChanged

        If DB2kr.Text <> "" And DB2kryds.Text <> "" Then
            QBratingCAR = CInt(DB2kr.Text)
            QBratingYDS = CInt(DB2kryds.Text)
            If CInt(DB2kr.Text) = 0 Then
                DB2KRrating.Text = "70"
                DB2KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB2KRrating.Text = QBrunratingRAT
                DB2KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2KRrating.Text = "70"
            DB2KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB3's KR count handler. Its results go only into DB3KRrating, even though the inputs pass
    ''' through fields every row shares.
    ''' </summary>
    Private Sub DB3kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB3kr.TextChanged

        If DB3kr.Text <> "" And DB3kryds.Text <> "" Then
            QBratingCAR = CInt(DB3kr.Text)
            QBratingYDS = CInt(DB3kryds.Text)
            If CInt(DB3kr.Text) = 0 Then
                DB3KRrating.Text = "70"
                DB3KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB3KRrating.Text = QBrunratingRAT
                DB3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3KRrating.Text = "70"
            DB3KRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Yards side of DB3's KR pair.
    ''' </summary>
    Private Sub DB3kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB3kryds.TextChanged

        If DB3kr.Text <> "" And DB3kryds.Text <> "" Then
            QBratingCAR = CInt(DB3kr.Text)
            QBratingYDS = CInt(DB3kryds.Text)
            If CInt(DB3kr.Text) = 0 Then
                DB3KRrating.Text = "70"
                DB3KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB3KRrating.Text = QBrunratingRAT
                DB3KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3KRrating.Text = "70"
            DB3KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB4's KR count handler, same body as the other rows with DB4 boxes.
    ''' </summary>
    Private Sub DB4kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB4kr.TextChanged

        If DB4kr.Text <> "" And DB4kryds.Text <> "" Then
            QBratingCAR = CInt(DB4kr.Text)
            QBratingYDS = CInt(DB4kryds.Text)
            If CInt(DB4kr.Text) = 0 Then
                DB4KRrating.Text = "70"
                DB4KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB4KRrating.Text = QBrunratingRAT
                DB4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4KRrating.Text = "70"
            DB4KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB4's KR pair.
    ''' </summary>
    Private Sub DB4kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB4kryds.TextChanged

        If DB4kr.Text <> "" And DB4kryds.Text <> "" Then
            QBratingCAR = CInt(DB4kr.Text)
            QBratingYDS = CInt(DB4kryds.Text)
            If CInt(DB4kr.Text) = 0 Then
                DB4KRrating.Text = "70"
                DB4KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB4KRrating.Text = QBrunratingRAT
                DB4KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4KRrating.Text = "70"
            DB4KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB5's KR count handler.
    ''' </summary>
    Private Sub DB5kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB5kr.TextChanged

        If DB5kr.Text <> "" And DB5kryds.Text <> "" Then
            QBratingCAR = CInt(DB5kr.Text)
            QBratingYDS = CInt(DB5kryds.Text)
            If CInt(DB5kr.Text) = 0 Then
                DB5KRrating.Text = "70"
                DB5KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB5KRrating.Text = QBrunratingRAT
                DB5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5KRrating.Text = "70"
            DB5KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB5's KR pair.
    ''' </summary>
    Private Sub DB5kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB5kryds.TextChanged

        If DB5kr.Text <> "" And DB5kryds.Text <> "" Then
            QBratingCAR = CInt(DB5kr.Text)
            QBratingYDS = CInt(DB5kryds.Text)
            If CInt(DB5kr.Text) = 0 Then
                DB5KRrating.Text = "70"
                DB5KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB5KRrating.Text = QBrunratingRAT
                DB5KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5KRrating.Text = "70"
            DB5KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB6's KR count handler, the last KR row.
    ''' </summary>
    Private Sub DB6kr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB6kr.TextChanged

        If DB6kr.Text <> "" And DB6kryds.Text <> "" Then
            QBratingCAR = CInt(DB6kr.Text)
            QBratingYDS = CInt(DB6kryds.Text)
            If CInt(DB6kr.Text) = 0 Then
                DB6KRrating.Text = "70"
                DB6KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB6KRrating.Text = QBrunratingRAT
                DB6KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6KRrating.Text = "70"
            DB6KRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB6's KR pair.
    ''' </summary>
    Private Sub DB6kryds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB6kryds.TextChanged

        If DB6kr.Text <> "" And DB6kryds.Text <> "" Then
            QBratingCAR = CInt(DB6kr.Text)
            QBratingYDS = CInt(DB6kryds.Text)
            If CInt(DB6kr.Text) = 0 Then
                DB6KRrating.Text = "70"
                DB6KRrating.BackColor = Color.Crimson
            Else
                Call KRratingTest()
                DB6KRrating.Text = QBrunratingRAT
                DB6KRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6KRrating.Text = "70"
            DB6KRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Same flow as the KR handlers, but for the PR boxes: it calls PRratingTest and writes
    ''' DB1PRrating. DB1PRyds_TextChanged repeats this body, so either box refreshes the rating.
    ''' </summary>
    Private Sub DB1PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB1pr.TextChanged


        If DB1pr.Text <> "" And DB1pryds.Text <> "" Then
            ' These PR inputs overwrite the same QBratingCAR and QBratingYDS fields the KR
            ' handlers use. Each handler therefore sets both fields immediately before its own
            ' test call rather than relying on values left by an earlier handler.
            QBratingCAR = CInt(DB1pr.Text)
            QBratingYDS = CInt(DB1pryds.Text)
            ' A zero PR count gives "70" on Crimson without calling PRratingTest, matching the
            ' blank-input branch below.
            If CInt(DB1pr.Text) = 0 Then
                DB1PRrating.Text = "70"
                DB1PRrating.BackColor = Color.Crimson
            Else
                ' The rating text and color come from QBrunratingRAT and TempLabel as they stand
                ' after this call returns.
                Call PRratingTest()
                DB1PRrating.Text = QBrunratingRAT
                DB1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1PRrating.Text = "70"
            DB1PRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Yards side of DB1's PR pair, identical to DB1PR_TextChanged.
    ''' </summary>
    Private Sub DB1PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB1pryds.TextChanged

        If DB1pr.Text <> "" And DB1pryds.Text <> "" Then
            QBratingCAR = CInt(DB1pr.Text)
            QBratingYDS = CInt(DB1pryds.Text)
            If CInt(DB1pr.Text) = 0 Then
                DB1PRrating.Text = "70"
                DB1PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB1PRrating.Text = QBrunratingRAT
                DB1PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1PRrating.Text = "70"
            DB1PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB2's PR count handler.
    ''' </summary>
    Private Sub DB2PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB2pr.TextChanged


        ' For example, count "2" with yards "" falls to the Else branch and shows "70" on Crimson
        ' without converting either box.
        If DB2pr.Text <> "" And DB2pryds.Text <> "" Then
            QBratingCAR = CInt(DB2pr.Text)
            QBratingYDS = CInt(DB2pryds.Text)
            If CInt(DB2pr.Text) = 0 Then
                DB2PRrating.Text = "70"
                DB2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB2PRrating.Text = QBrunratingRAT
                DB2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2PRrating.Text = "70"
            DB2PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB2's PR pair.
    ''' </summary>
    Private Sub DB2PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB2pryds.TextChanged


        If DB2pr.Text <> "" And DB2pryds.Text <> "" Then
            QBratingCAR = CInt(DB2pr.Text)
            QBratingYDS = CInt(DB2pryds.Text)
            If CInt(DB2pr.Text) = 0 Then
                DB2PRrating.Text = "70"
                DB2PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB2PRrating.Text = QBrunratingRAT
                DB2PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2PRrating.Text = "70"
            DB2PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB3's PR count handler.
    ''' </summary>
    Private Sub DB3PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB3pr.TextChanged


        If DB3pr.Text <> "" And DB3pryds.Text <> "" Then
            QBratingCAR = CInt(DB3pr.Text)
            QBratingYDS = CInt(DB3pryds.Text)
            If CInt(DB3pr.Text) = 0 Then
                DB3PRrating.Text = "70"
                DB3PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB3PRrating.Text = QBrunratingRAT
                DB3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3PRrating.Text = "70"
            DB3PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB3's PR pair.
    ''' </summary>
    Private Sub DB3PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB3pryds.TextChanged


        If DB3pr.Text <> "" And DB3pryds.Text <> "" Then
            QBratingCAR = CInt(DB3pr.Text)
            QBratingYDS = CInt(DB3pryds.Text)
            If CInt(DB3pr.Text) = 0 Then
                DB3PRrating.Text = "70"
                DB3PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB3PRrating.Text = QBrunratingRAT
                DB3PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3PRrating.Text = "70"
            DB3PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB4's PR count handler.
    ''' </summary>
    Private Sub DB4PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB4pr.TextChanged


        If DB4pr.Text <> "" And DB4pryds.Text <> "" Then
            QBratingCAR = CInt(DB4pr.Text)
            QBratingYDS = CInt(DB4pryds.Text)
            If CInt(DB4pr.Text) = 0 Then
                DB4PRrating.Text = "70"
                DB4PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB4PRrating.Text = QBrunratingRAT
                DB4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4PRrating.Text = "70"
            DB4PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB4's PR pair.
    ''' </summary>
    Private Sub DB4PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB4pryds.TextChanged


        If DB4pr.Text <> "" And DB4pryds.Text <> "" Then
            QBratingCAR = CInt(DB4pr.Text)
            QBratingYDS = CInt(DB4pryds.Text)
            If CInt(DB4pr.Text) = 0 Then
                DB4PRrating.Text = "70"
                DB4PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB4PRrating.Text = QBrunratingRAT
                DB4PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4PRrating.Text = "70"
            DB4PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB5's PR count handler.
    ''' </summary>
    Private Sub DB5PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB5pr.TextChanged


        If DB5pr.Text <> "" And DB5pryds.Text <> "" Then
            QBratingCAR = CInt(DB5pr.Text)
            QBratingYDS = CInt(DB5pryds.Text)
            If CInt(DB5pr.Text) = 0 Then
                DB5PRrating.Text = "70"
                DB5PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB5PRrating.Text = QBrunratingRAT
                DB5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5PRrating.Text = "70"
            DB5PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Yards side of DB5's PR pair.
    ''' </summary>
    Private Sub DB5PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB5pryds.TextChanged


        If DB5pr.Text <> "" And DB5pryds.Text <> "" Then
            QBratingCAR = CInt(DB5pr.Text)
            QBratingYDS = CInt(DB5pryds.Text)
            If CInt(DB5pr.Text) = 0 Then
                DB5PRrating.Text = "70"
                DB5PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB5PRrating.Text = QBrunratingRAT
                DB5PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5PRrating.Text = "70"
            DB5PRrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB6's PR count handler, the last PR row.
    ''' </summary>
    Private Sub DB6PR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB6pr.TextChanged


        If DB6pr.Text <> "" And DB6pryds.Text <> "" Then
            QBratingCAR = CInt(DB6pr.Text)
            QBratingYDS = CInt(DB6pryds.Text)
            If CInt(DB6pr.Text) = 0 Then
                DB6PRrating.Text = "70"
                DB6PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB6PRrating.Text = QBrunratingRAT
                DB6PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6PRrating.Text = "70"
            DB6PRrating.BackColor = Color.Crimson
        End If

    End Sub
    ''' <summary>
    ''' Yards side of DB6's PR pair. Any change to the PR rule must be repeated in all twelve PR
    ''' handlers, because each one holds its own copy of the logic.
    ''' </summary>
    Private Sub DB6PRyds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB6pryds.TextChanged


        If DB6pr.Text <> "" And DB6pryds.Text <> "" Then
            QBratingCAR = CInt(DB6pr.Text)
            QBratingYDS = CInt(DB6pryds.Text)
            If CInt(DB6pr.Text) = 0 Then
                DB6PRrating.Text = "70"
                DB6PRrating.BackColor = Color.Crimson
            Else
                Call PRratingTest()
                DB6PRrating.Text = QBrunratingRAT
                DB6PRrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6PRrating.Text = "70"
            DB6PRrating.BackColor = Color.Crimson
        End If

    End Sub

End Class
