' Recomputes the rating labels on the team creation form whenever a TFL, SK or INT stat box is
' edited for a DL, DB or LB row. Each handler follows one pattern: when the stat box and the row's
' gp box both hold text, it loads gp into QBratingCAR, the stat into QBratingYDS and tkl into
' createTKL. It then calls TFLratingTest, SKratingTest or INTratingTest and copies QBrunratingRAT
' and TempLabel's back color onto the row's rating label. Every handler shares these fields, so
' the inputs must be set before the call and the outputs read right after it. Empty input or a
' zero gp skips the call and shows "70" on a Crimson background.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Runs only when DL4tfl changes. Editing DL4gp or DL4tkl on its own does not re-run it, so the
    ''' label reflects those boxes as they stood at the last tfl edit.
    ''' </summary>
    Private Sub DL4tfl_TextChanged(sender As Object, e As EventArgs) Handles DL4tfl.TextChanged
        ' Both boxes must be non-empty before any CInt call. VB's And evaluates both comparisons,
        ' but they are plain string tests, so nothing is converted for an empty box.
        If DL4tfl.Text <> "" And DL4gp.Text <> "" Then
            ' CInt throws InvalidCastException on non-numeric text such as "a". It rounds
            ' fractional text to the nearest even integer, so "2.5" becomes 2 and "3.5" becomes 4.
            QBratingCAR = CInt(DL4gp.Text)
            QBratingYDS = CInt(DL4tfl.Text)
            ' An empty tkl box counts as 0 rather than blocking the rating. For example, gp "12",
            ' tfl "5" and tkl "" give QBratingCAR 12, QBratingYDS 5 and createTKL 0.
            If DL4tkl.Text <> "" Then
                createTKL = CInt(DL4tkl.Text)
            Else
                createTKL = 0
            End If
            ' This check keeps TFLratingTest from ever running with QBratingCAR = 0. It parses the
            ' gp text again and gets the same value as QBratingCAR. With gp "0", any tfl value
            ' yields "70" on Crimson.
            If CInt(DL4gp.Text) = 0 Then
                DL4TFLrating.Text = "70"
                DL4TFLrating.BackColor = Color.Crimson
            Else
                ' The routine takes no arguments, so the three shared fields must already hold
                ' this row's values. Another handler may have left different values in them.
                TFLratingTest()
                ' The result is read right after the call, and the label gets whatever
                ' QBrunratingRAT holds, as text.
                DL4TFLrating.Text = QBrunratingRAT
                ' Copies TempLabel's back color, so this label matches the color TempLabel has
                ' once the routine returns.
                DL4TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' If either box is empty, the label gets the same default as a zero gp: "70" on
            ' Crimson. The shared fields are not touched.
            DL4TFLrating.Text = "70"
            DL4TFLrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the DL4 handler, bound to the DL5 row's tfl, gp and tkl boxes and written to
    ''' DL5TFLrating.
    ''' </summary>
    Private Sub DL5tfl_TextChanged(sender As Object, e As EventArgs) Handles DL5tfl.TextChanged
        If DL5tfl.Text <> "" And DL5gp.Text <> "" Then
            QBratingCAR = CInt(DL5gp.Text)
            QBratingYDS = CInt(DL5tfl.Text)
            If DL5tkl.Text <> "" Then
                createTKL = CInt(DL5tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL5gp.Text) = 0 Then
                DL5TFLrating.Text = "70"
                DL5TFLrating.BackColor = Color.Crimson
            Else
                ' With gp "8", tfl "3" and tkl "20", the fields hold QBratingCAR 8, QBratingYDS 3
                ' and createTKL 20 when TFLratingTest runs.
                TFLratingTest()
                DL5TFLrating.Text = QBrunratingRAT
                DL5TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL5TFLrating.Text = "70"
            DL5TFLrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' The handler name's capitalisation differs from DL6tfl's, which is fine because VB
    ''' identifiers are case-insensitive.
    ''' </summary>
    Private Sub DL6TFL_TextChanged(sender As Object, e As EventArgs) Handles DL6tfl.TextChanged
        If DL6tfl.Text <> "" And DL6gp.Text <> "" Then
            QBratingCAR = CInt(DL6gp.Text)
            QBratingYDS = CInt(DL6tfl.Text)
            If DL6tkl.Text <> "" Then
                createTKL = CInt(DL6tkl.Text)
            Else
                createTKL = 0
            End If
            ' Clearing DL6gp after a rating was shown does not reset DL6TFLrating here. Only the
            ' next DL6tfl edit re-evaluates the row.
            If CInt(DL6gp.Text) = 0 Then
                DL6TFLrating.Text = "70"
                DL6TFLrating.BackColor = Color.Crimson
            Else
                TFLratingTest()
                DL6TFLrating.Text = QBrunratingRAT
                DL6TFLrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL6TFLrating.Text = "70"
            DL6TFLrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' The sack handlers read the same gp and tkl boxes as the TFL ones, but they put the sk value
    ''' into QBratingYDS and call SKratingTest instead.
    ''' </summary>
    Private Sub DB1SK_TextChanged(sender As Object, e As EventArgs) Handles DB1sk.TextChanged
        If DB1sk.Text <> "" And DB1gp.Text <> "" Then
            QBratingCAR = CInt(DB1gp.Text)
            QBratingYDS = CInt(DB1sk.Text)
            If DB1tkl.Text <> "" Then
                createTKL = CInt(DB1tkl.Text)
            Else
                createTKL = 0
            End If
            ' With gp "0" and sk "2", the label shows "70" on Crimson and SKratingTest is not
            ' called.
            If CInt(DB1gp.Text) = 0 Then
                DB1SKrating.Text = "70"
                DB1SKrating.BackColor = Color.Crimson
            Else
                ' Reached only when QBratingCAR holds a nonzero gp for this row.
                SKratingTest()
                DB1SKrating.Text = QBrunratingRAT
                DB1SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1SKrating.Text = "70"
            DB1SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB2 row. It writes only DB2SKrating, and other rows' labels keep their values even though
    ''' the shared fields are overwritten.
    ''' </summary>
    Private Sub DB2SK_TextChanged(sender As Object, e As EventArgs) Handles DB2sk.TextChanged
        If DB2sk.Text <> "" And DB2gp.Text <> "" Then
            QBratingCAR = CInt(DB2gp.Text)
            QBratingYDS = CInt(DB2sk.Text)
            If DB2tkl.Text <> "" Then
                createTKL = CInt(DB2tkl.Text)
            Else
                createTKL = 0
            End If
            ' For example, gp "16", sk "1" and tkl "" give QBratingCAR 16, QBratingYDS 1 and
            ' createTKL 0 before SKratingTest runs.
            If CInt(DB2gp.Text) = 0 Then
                DB2SKrating.Text = "70"
                DB2SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DB2SKrating.Text = QBrunratingRAT
                DB2SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB2SKrating.Text = "70"
            DB2SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB3 row. Non-numeric DB3tkl text makes CInt throw before any label is changed, so
    ''' DB3SKrating keeps its previous value.
    ''' </summary>
    Private Sub DB3SK_TextChanged(sender As Object, e As EventArgs) Handles DB3sk.TextChanged
        If DB3sk.Text <> "" And DB3gp.Text <> "" Then
            QBratingCAR = CInt(DB3gp.Text)
            QBratingYDS = CInt(DB3sk.Text)
            If DB3tkl.Text <> "" Then
                createTKL = CInt(DB3tkl.Text)
            Else
                createTKL = 0
            End If
            ' Negative text such as "-1" converts fine and is not zero, so it still reaches
            ' SKratingTest. Only zero is filtered here.
            If CInt(DB3gp.Text) = 0 Then
                DB3SKrating.Text = "70"
                DB3SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DB3SKrating.Text = QBrunratingRAT
                DB3SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3SKrating.Text = "70"
            DB3SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB4 row, same pattern. The rating label is the only control this handler writes.
    ''' </summary>
    Private Sub DB4SK_TextChanged(sender As Object, e As EventArgs) Handles DB4sk.TextChanged
        If DB4sk.Text <> "" And DB4gp.Text <> "" Then
            QBratingCAR = CInt(DB4gp.Text)
            QBratingYDS = CInt(DB4sk.Text)
            If DB4tkl.Text <> "" Then
                createTKL = CInt(DB4tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DB4gp.Text) = 0 Then
                DB4SKrating.Text = "70"
                DB4SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DB4SKrating.Text = QBrunratingRAT
                DB4SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4SKrating.Text = "70"
            DB4SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB5 row. Whitespace-only text like " " is not "", so it passes the emptiness test, and CInt
    ''' then throws on it.
    ''' </summary>
    Private Sub DB5SK_TextChanged(sender As Object, e As EventArgs) Handles DB5sk.TextChanged
        If DB5sk.Text <> "" And DB5gp.Text <> "" Then
            QBratingCAR = CInt(DB5gp.Text)
            QBratingYDS = CInt(DB5sk.Text)
            If DB5tkl.Text <> "" Then
                createTKL = CInt(DB5tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DB5gp.Text) = 0 Then
                DB5SKrating.Text = "70"
                DB5SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DB5SKrating.Text = QBrunratingRAT
                DB5SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5SKrating.Text = "70"
            DB5SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DB6 row. The gp check happens after all three fields are assigned, so a zero gp still leaves
    ''' this row's values in the shared fields.
    ''' </summary>
    Private Sub DB6SK_TextChanged(sender As Object, e As EventArgs) Handles DB6sk.TextChanged
        If DB6sk.Text <> "" And DB6gp.Text <> "" Then
            QBratingCAR = CInt(DB6gp.Text)
            QBratingYDS = CInt(DB6sk.Text)
            If DB6tkl.Text <> "" Then
                createTKL = CInt(DB6tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DB6gp.Text) = 0 Then
                DB6SKrating.Text = "70"
                DB6SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DB6SKrating.Text = QBrunratingRAT
                DB6SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6SKrating.Text = "70"
            DB6SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' LB1 row, with the same sack flow as the DB rows.
    ''' </summary>
    Private Sub LB1SK_TextChanged(sender As Object, e As EventArgs) Handles LB1sk.TextChanged
        If LB1sk.Text <> "" And LB1gp.Text <> "" Then
            QBratingCAR = CInt(LB1gp.Text)
            QBratingYDS = CInt(LB1sk.Text)
            If LB1tkl.Text <> "" Then
                createTKL = CInt(LB1tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB1gp.Text) = 0 Then
                LB1SKrating.Text = "70"
                LB1SKrating.BackColor = Color.Crimson
            Else
                ' QBratingCAR, QBratingYDS and createTKL hold LB1's values at this point, which is
                ' what the parameterless routine depends on.
                SKratingTest()
                LB1SKrating.Text = QBrunratingRAT
                LB1SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB1SKrating.Text = "70"
            LB1SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' LB2 row. After it returns, QBrunratingRAT keeps this row's result until another handler runs
    ''' a rating routine.
    ''' </summary>
    Private Sub LB2SK_TextChanged(sender As Object, e As EventArgs) Handles LB2sk.TextChanged
        If LB2sk.Text <> "" And LB2gp.Text <> "" Then
            QBratingCAR = CInt(LB2gp.Text)
            QBratingYDS = CInt(LB2sk.Text)
            If LB2tkl.Text <> "" Then
                createTKL = CInt(LB2tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB2gp.Text) = 0 Then
                LB2SKrating.Text = "70"
                LB2SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                LB2SKrating.Text = QBrunratingRAT
                LB2SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB2SKrating.Text = "70"
            LB2SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' LB3 row, same pattern, writing only LB3SKrating.
    ''' </summary>
    Private Sub LB3SK_TextChanged(sender As Object, e As EventArgs) Handles LB3sk.TextChanged
        If LB3sk.Text <> "" And LB3gp.Text <> "" Then
            QBratingCAR = CInt(LB3gp.Text)
            QBratingYDS = CInt(LB3sk.Text)
            If LB3tkl.Text <> "" Then
                createTKL = CInt(LB3tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB3gp.Text) = 0 Then
                LB3SKrating.Text = "70"
                LB3SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                LB3SKrating.Text = QBrunratingRAT
                LB3SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB3SKrating.Text = "70"
            LB3SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' LB4 row. Leading or trailing spaces around a number, such as " 4 ", still convert through
    ''' CInt.
    ''' </summary>
    Private Sub LB4SK_TextChanged(sender As Object, e As EventArgs) Handles LB4sk.TextChanged
        If LB4sk.Text <> "" And LB4gp.Text <> "" Then
            QBratingCAR = CInt(LB4gp.Text)
            QBratingYDS = CInt(LB4sk.Text)
            If LB4tkl.Text <> "" Then
                createTKL = CInt(LB4tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB4gp.Text) = 0 Then
                LB4SKrating.Text = "70"
                LB4SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                LB4SKrating.Text = QBrunratingRAT
                LB4SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB4SKrating.Text = "70"
            LB4SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' LB5 row. An empty LB5sk or LB5gp falls straight to the "70" default.
    ''' </summary>
    Private Sub LB5SK_TextChanged(sender As Object, e As EventArgs) Handles LB5sk.TextChanged
        If LB5sk.Text <> "" And LB5gp.Text <> "" Then
            QBratingCAR = CInt(LB5gp.Text)
            QBratingYDS = CInt(LB5sk.Text)
            If LB5tkl.Text <> "" Then
                createTKL = CInt(LB5tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB5gp.Text) = 0 Then
                LB5SKrating.Text = "70"
                LB5SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                LB5SKrating.Text = QBrunratingRAT
                LB5SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB5SKrating.Text = "70"
            LB5SKrating.BackColor = Color.Crimson
        End If

    End Sub


    ''' <summary>
    ''' LB6 row, the last of the LB sack handlers, same pattern.
    ''' </summary>
    Private Sub LB6SK_TextChanged(sender As Object, e As EventArgs) Handles LB6sk.TextChanged
        If LB6sk.Text <> "" And LB6gp.Text <> "" Then
            QBratingCAR = CInt(LB6gp.Text)
            QBratingYDS = CInt(LB6sk.Text)
            If LB6tkl.Text <> "" Then
                createTKL = CInt(LB6tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(LB6gp.Text) = 0 Then
                LB6SKrating.Text = "70"
                LB6SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                LB6SKrating.Text = QBrunratingRAT
                LB6SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB6SKrating.Text = "70"
            LB6SKrating.BackColor = Color.Crimson
        End If

    End Sub


    ''' <summary>
    ''' DL1 sack row. The DL rows also have separate TFL handlers, and both kinds read the same gp
    ''' and tkl boxes.
    ''' </summary>
    Private Sub DL1SK_TextChanged(sender As Object, e As EventArgs) Handles DL1sk.TextChanged
        If DL1sk.Text <> "" And DL1gp.Text <> "" Then
            QBratingCAR = CInt(DL1gp.Text)
            QBratingYDS = CInt(DL1sk.Text)
            If DL1tkl.Text <> "" Then
                createTKL = CInt(DL1tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL1gp.Text) = 0 Then
                DL1SKrating.Text = "70"
                DL1SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL1SKrating.Text = QBrunratingRAT
                DL1SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL1SKrating.Text = "70"
            DL1SKrating.BackColor = Color.Crimson
        End If

    End Sub

    Private Sub DL2SK_TextChanged(sender As Object, e As EventArgs) Handles DL2sk.TextChanged
        If DL2sk.Text <> "" And DL2gp.Text <> "" Then
            QBratingCAR = CInt(DL2gp.Text)
            QBratingYDS = CInt(DL2sk.Text)
            ' DL2TKL and DL2tkl name the same control, because VB identifiers are
            ' case-insensitive.
            If DL2TKL.Text <> "" Then
                createTKL = CInt(DL2TKL.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL2gp.Text) = 0 Then
                DL2SKrating.Text = "70"
                DL2SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL2SKrating.Text = QBrunratingRAT
                DL2SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL2SKrating.Text = "70"
            DL2SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DL3 row, same sack pattern, writing DL3SKrating.
    ''' </summary>
    Private Sub DL3SK_TextChanged(sender As Object, e As EventArgs) Handles DL3sk.TextChanged
        If DL3sk.Text <> "" And DL3gp.Text <> "" Then
            QBratingCAR = CInt(DL3gp.Text)
            QBratingYDS = CInt(DL3sk.Text)
            If DL3tkl.Text <> "" Then
                createTKL = CInt(DL3tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL3gp.Text) = 0 Then
                DL3SKrating.Text = "70"
                DL3SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL3SKrating.Text = QBrunratingRAT
                DL3SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL3SKrating.Text = "70"
            DL3SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DL4 sack row. It shares DL4gp and DL4tkl with DL4tfl_TextChanged but writes DL4SKrating
    ''' instead of DL4TFLrating, so each label updates only from its own stat box.
    ''' </summary>
    Private Sub DL4SK_TextChanged(sender As Object, e As EventArgs) Handles DL4sk.TextChanged
        If DL4sk.Text <> "" And DL4gp.Text <> "" Then
            QBratingCAR = CInt(DL4gp.Text)
            QBratingYDS = CInt(DL4sk.Text)
            If DL4tkl.Text <> "" Then
                createTKL = CInt(DL4tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL4gp.Text) = 0 Then
                DL4SKrating.Text = "70"
                DL4SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL4SKrating.Text = QBrunratingRAT
                DL4SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL4SKrating.Text = "70"
            DL4SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DL5 sack row. Its inputs come from DL5sk, DL5gp and DL5tkl.
    ''' </summary>
    Private Sub DL5SK_TextChanged(sender As Object, e As EventArgs) Handles DL5sk.TextChanged
        If DL5sk.Text <> "" And DL5gp.Text <> "" Then
            QBratingCAR = CInt(DL5gp.Text)
            QBratingYDS = CInt(DL5sk.Text)
            If DL5tkl.Text <> "" Then
                createTKL = CInt(DL5tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL5gp.Text) = 0 Then
                DL5SKrating.Text = "70"
                DL5SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL5SKrating.Text = QBrunratingRAT
                DL5SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL5SKrating.Text = "70"
            DL5SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' DL6 sack row. Its structure matches DL6TFL_TextChanged apart from the stat box, routine and
    ''' label.
    ''' </summary>
    Private Sub DL6SK_TextChanged(sender As Object, e As EventArgs) Handles DL6sk.TextChanged
        If DL6sk.Text <> "" And DL6gp.Text <> "" Then
            QBratingCAR = CInt(DL6gp.Text)
            QBratingYDS = CInt(DL6sk.Text)
            If DL6tkl.Text <> "" Then
                createTKL = CInt(DL6tkl.Text)
            Else
                createTKL = 0
            End If
            If CInt(DL6gp.Text) = 0 Then
                DL6SKrating.Text = "70"
                DL6SKrating.BackColor = Color.Crimson
            Else
                SKratingTest()
                DL6SKrating.Text = QBrunratingRAT
                DL6SKrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL6SKrating.Text = "70"
            DL6SKrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' INT handler for DB1. It stores the int value in QBratingYDS and calls INTratingTest, and
    ''' otherwise follows the same flow. It shares DB1gp and DB1tkl with DB1SK_TextChanged.
    ''' </summary>
    Private Sub DB1INT_TextChanged(sender As Object, e As EventArgs) Handles DB1int.TextChanged
        If DB1int.Text <> "" And DB1gp.Text <> "" Then
            QBratingCAR = CInt(DB1gp.Text)
            QBratingYDS = CInt(DB1int.Text)
            If DB1tkl.Text <> "" Then
                createTKL = CInt(DB1tkl.Text)
            Else
                createTKL = 0
            End If
            ' With gp "0" and int "1", the label shows "70" on Crimson without calling
            ' INTratingTest.
            If CInt(DB1gp.Text) = 0 Then
                DB1INTrating.Text = "70"
                DB1INTrating.BackColor = Color.Crimson
            Else
                ' With gp "10", int "2" and tkl "30", the fields hold 10, 2 and 30 when
                ' INTratingTest runs.
                INTratingTest()
                DB1INTrating.Text = QBrunratingRAT
                DB1INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB1INTrating.Text = "70"
            DB1INTrating.BackColor = Color.Crimson
        End If

    End Sub

End Class
