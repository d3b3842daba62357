' Recomputes the interception rating shown beside each DB, LB and DL player row whenever that
' row's interceptions or games-played box changes. Each INT handler copies the row's games played,
' interceptions and tackles into the form-level fields qbratingCar, qbratingYds and createTKL. It
' then calls INTratingTest and reads the result back from qbrunratingRAT and the colour from
' TempLabel.BackColor. Because every row goes through the same fields, each handler must set all
' three before the call and read the result straight after. The gp handlers re-run a row's tfl,
' INT and sk handlers, so a change to games played refreshes every rating that depends on it.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry point for the DB2 row, called by the interceptions box event and directly by
    ''' DB2gp_TextChanged. Its only output is DB2INTrating's text and colour. It never reads sender
    ''' or e, so calling it with Nothing works.
    ''' </summary>
    Private Sub DB2INT_TextChanged(sender As Object, e As EventArgs) Handles DB2int.TextChanged
        ' Both boxes must be filled before any calculation. Otherwise the fallback branch shows 70
        ' on Crimson. The non-short-circuit And is harmless here because both operands are plain
        ' string comparisons.
        If DB2int.Text <> "" And DB2gp.Text <> "" Then
            ' Games played goes into qbratingCar and interceptions into qbratingYds. These are
            ' shared fields, so whichever row ran last decides what INTratingTest sees.
            qbratingCar = DB2gp.Text
            qbratingYds = DB2int.Text
            If DB2tkl.Text <> "" Then
                ' A filled tackles box is passed through as entered.
                createTKL = DB2tkl.Text
            Else
                ' A blank tackles box counts as zero tackles, so the calculation still runs with
                ' only games and interceptions filled.
                createTKL = 0
            End If
            ' CInt throws InvalidCastException on non-numeric text such as "abc". It rounds half
            ' to even, so "0.4" and "0.5" both become 0 and take this branch.
            If CInt(DB2gp.Text) = 0 Then
                ' Zero games played skips INTratingTest and shows the same 70/Crimson fallback as
                ' blank input. The Integer 70 is converted to the text "70".
                DB2INTrating.Text = 70
                DB2INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                ' The three fields above must already hold this row's values. qbrunratingRAT must
                ' be read only after this call returns.
                INTratingTest()
                DB2INTrating.Text = qbrunratingRAT
                ' Copying TempLabel's colour gives this label the colour from the same calculation
                ' that produced the number.
                DB2INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            ' Example: DB2gp = "16" with DB2int cleared to "" lands here and shows 70 on Crimson,
            ' whatever the tackles box holds.
            DB2INTrating.Text = 70
            DB2INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the DB2 handler, reading the DB3 boxes and writing DB3INTrating.
    ''' </summary>
    Private Sub DB3INT_TextChanged(sender As Object, e As EventArgs) Handles DB3int.TextChanged
        If DB3int.Text <> "" And DB3gp.Text <> "" Then
            qbratingCar = DB3gp.Text
            qbratingYds = DB3int.Text
            If DB3tkl.Text <> "" Then
                createTKL = DB3tkl.Text
            Else
                createTKL = 0
            End If
            ' Example: DB3gp = "12", DB3int = "2", DB3tkl = "" gives qbratingCar from "12",
            ' qbratingYds from "2" and createTKL = 0. CInt("12") is 12, not 0, so INTratingTest
            ' runs.
            If CInt(DB3gp.Text) = 0 Then
                DB3INTrating.Text = 70
                DB3INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                ' This must follow the call directly. Another row's handler running in between
                ' would overwrite qbrunratingRAT.
                DB3INTrating.Text = qbrunratingRAT
                DB3INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB3INTrating.Text = 70
            DB3INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DB4 version of the same calculation, writing DB4INTrating.
    ''' </summary>
    Private Sub DB4INT_TextChanged(sender As Object, e As EventArgs) Handles DB4int.TextChanged
        If DB4int.Text <> "" And DB4gp.Text <> "" Then
            qbratingCar = DB4gp.Text
            qbratingYds = DB4int.Text
            If DB4tkl.Text <> "" Then
                createTKL = DB4tkl.Text
            Else
                ' A zero here still lets the rating be calculated from games played and
                ' interceptions alone.
                createTKL = 0
            End If
            If CInt(DB4gp.Text) = 0 Then
                DB4INTrating.Text = 70
                DB4INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DB4INTrating.Text = qbrunratingRAT
                DB4INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB4INTrating.Text = 70
            DB4INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DB5 version of the same calculation, writing DB5INTrating.
    ''' </summary>
    Private Sub DB5INT_TextChanged(sender As Object, e As EventArgs) Handles DB5int.TextChanged
        If DB5int.Text <> "" And DB5gp.Text <> "" Then
            qbratingCar = DB5gp.Text
            qbratingYds = DB5int.Text
            If DB5tkl.Text <> "" Then
                createTKL = DB5tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DB5gp.Text) = 0 Then
                DB5INTrating.Text = 70
                DB5INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                ' Runs only when games played is a number that CInt does not turn into 0.
                INTratingTest()
                DB5INTrating.Text = qbrunratingRAT
                DB5INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB5INTrating.Text = 70
            DB5INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DB6 version of the same calculation, writing DB6INTrating.
    ''' </summary>
    Private Sub DB6INT_TextChanged(sender As Object, e As EventArgs) Handles DB6int.TextChanged
        If DB6int.Text <> "" And DB6gp.Text <> "" Then
            qbratingCar = DB6gp.Text
            qbratingYds = DB6int.Text
            If DB6tkl.Text <> "" Then
                createTKL = DB6tkl.Text
            Else
                createTKL = 0
            End If
            ' "0" and "00" both convert to 0 and produce the 70/Crimson result instead of a
            ' calculated one.
            If CInt(DB6gp.Text) = 0 Then
                DB6INTrating.Text = 70
                DB6INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DB6INTrating.Text = qbrunratingRAT
                DB6INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DB6INTrating.Text = 70
            DB6INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Linebacker rows follow the same sequence and share the same fields as the defensive back
    ''' rows.
    ''' </summary>
    Private Sub LB1INT_TextChanged(sender As Object, e As EventArgs) Handles LB1int.TextChanged
        If LB1int.Text <> "" And LB1gp.Text <> "" Then
            qbratingCar = LB1gp.Text
            qbratingYds = LB1int.Text
            If LB1tkl.Text <> "" Then
                createTKL = LB1tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB1gp.Text) = 0 Then
                LB1INTrating.Text = 70
                LB1INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                ' The LB1 values set just above are what the shared calculation sees.
                INTratingTest()
                LB1INTrating.Text = qbrunratingRAT
                LB1INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB1INTrating.Text = 70
            LB1INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' LB2 version of the same calculation, writing LB2INTrating.
    ''' </summary>
    Private Sub LB2INT_TextChanged(sender As Object, e As EventArgs) Handles LB2int.TextChanged
        If LB2int.Text <> "" And LB2gp.Text <> "" Then
            qbratingCar = LB2gp.Text
            qbratingYds = LB2int.Text
            If LB2tkl.Text <> "" Then
                createTKL = LB2tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB2gp.Text) = 0 Then
                LB2INTrating.Text = 70
                LB2INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                LB2INTrating.Text = qbrunratingRAT
                LB2INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB2INTrating.Text = 70
            LB2INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' LB3 version of the same calculation, writing LB3INTrating.
    ''' </summary>
    Private Sub LB3INT_TextChanged(sender As Object, e As EventArgs) Handles LB3int.TextChanged
        If LB3int.Text <> "" And LB3gp.Text <> "" Then
            qbratingCar = LB3gp.Text
            qbratingYds = LB3int.Text
            If LB3tkl.Text <> "" Then
                createTKL = LB3tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB3gp.Text) = 0 Then
                LB3INTrating.Text = 70
                LB3INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                LB3INTrating.Text = qbrunratingRAT
                LB3INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB3INTrating.Text = 70
            LB3INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' LB4 version of the same calculation, writing LB4INTrating.
    ''' </summary>
    Private Sub LB4INT_TextChanged(sender As Object, e As EventArgs) Handles LB4int.TextChanged
        If LB4int.Text <> "" And LB4gp.Text <> "" Then
            qbratingCar = LB4gp.Text
            qbratingYds = LB4int.Text
            If LB4tkl.Text <> "" Then
                createTKL = LB4tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB4gp.Text) = 0 Then
                LB4INTrating.Text = 70
                LB4INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                LB4INTrating.Text = qbrunratingRAT
                LB4INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB4INTrating.Text = 70
            LB4INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' LB5 version of the same calculation, writing LB5INTrating.
    ''' </summary>
    Private Sub LB5INT_TextChanged(sender As Object, e As EventArgs) Handles LB5int.TextChanged
        If LB5int.Text <> "" And LB5gp.Text <> "" Then
            qbratingCar = LB5gp.Text
            qbratingYds = LB5int.Text
            If LB5tkl.Text <> "" Then
                createTKL = LB5tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB5gp.Text) = 0 Then
                LB5INTrating.Text = 70
                LB5INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                LB5INTrating.Text = qbrunratingRAT
                LB5INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB5INTrating.Text = 70
            LB5INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' LB6 version of the same calculation, writing LB6INTrating.
    ''' </summary>
    Private Sub LB6INT_TextChanged(sender As Object, e As EventArgs) Handles LB6int.TextChanged
        If LB6int.Text <> "" And LB6gp.Text <> "" Then
            qbratingCar = LB6gp.Text
            qbratingYds = LB6int.Text
            If LB6tkl.Text <> "" Then
                createTKL = LB6tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(LB6gp.Text) = 0 Then
                LB6INTrating.Text = 70
                LB6INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                LB6INTrating.Text = qbrunratingRAT
                LB6INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            LB6INTrating.Text = 70
            LB6INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Defensive line rows use the same shared fields and fallback values as the DB and LB rows.
    ''' </summary>
    Private Sub DL1INT_TextChanged(sender As Object, e As EventArgs) Handles DL1int.TextChanged
        If DL1int.Text <> "" And DL1gp.Text <> "" Then
            qbratingCar = DL1gp.Text
            qbratingYds = DL1int.Text
            If DL1tkl.Text <> "" Then
                createTKL = DL1tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL1gp.Text) = 0 Then
                DL1INTrating.Text = 70
                DL1INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL1INTrating.Text = qbrunratingRAT
                DL1INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL1INTrating.Text = 70
            DL1INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' VB identifiers are case-insensitive, so DL2TKL below is the same identifier as DL2tkl.
    ''' </summary>
    Private Sub DL2INT_TextChanged(sender As Object, e As EventArgs) Handles DL2int.TextChanged
        If DL2int.Text <> "" And DL2gp.Text <> "" Then
            qbratingCar = DL2gp.Text
            qbratingYds = DL2int.Text
            If DL2TKL.Text <> "" Then
                createTKL = DL2TKL.Text
            Else
                createTKL = 0
            End If
            If CInt(DL2gp.Text) = 0 Then
                DL2INTrating.Text = 70
                DL2INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL2INTrating.Text = qbrunratingRAT
                DL2INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL2INTrating.Text = 70
            DL2INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DL3 version of the same calculation, writing DL3INTrating.
    ''' </summary>
    Private Sub DL3INT_TextChanged(sender As Object, e As EventArgs) Handles DL3int.TextChanged
        If DL3int.Text <> "" And DL3gp.Text <> "" Then
            qbratingCar = DL3gp.Text
            qbratingYds = DL3int.Text
            If DL3tkl.Text <> "" Then
                createTKL = DL3tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL3gp.Text) = 0 Then
                DL3INTrating.Text = 70
                DL3INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL3INTrating.Text = qbrunratingRAT
                DL3INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL3INTrating.Text = 70
            DL3INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DL4 version of the same calculation, writing DL4INTrating.
    ''' </summary>
    Private Sub DL4INT_TextChanged(sender As Object, e As EventArgs) Handles DL4int.TextChanged
        If DL4int.Text <> "" And DL4gp.Text <> "" Then
            qbratingCar = DL4gp.Text
            qbratingYds = DL4int.Text
            If DL4tkl.Text <> "" Then
                createTKL = DL4tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL4gp.Text) = 0 Then
                DL4INTrating.Text = 70
                DL4INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL4INTrating.Text = qbrunratingRAT
                DL4INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL4INTrating.Text = 70
            DL4INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DL5 version of the same calculation, writing DL5INTrating.
    ''' </summary>
    Private Sub DL5INT_TextChanged(sender As Object, e As EventArgs) Handles DL5int.TextChanged
        If DL5int.Text <> "" And DL5gp.Text <> "" Then
            qbratingCar = DL5gp.Text
            qbratingYds = DL5int.Text
            If DL5tkl.Text <> "" Then
                createTKL = DL5tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL5gp.Text) = 0 Then
                DL5INTrating.Text = 70
                DL5INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL5INTrating.Text = qbrunratingRAT
                DL5INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL5INTrating.Text = 70
            DL5INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' DL6 version of the same calculation, writing DL6INTrating.
    ''' </summary>
    Private Sub DL6INT_TextChanged(sender As Object, e As EventArgs) Handles DL6int.TextChanged
        If DL6int.Text <> "" And DL6gp.Text <> "" Then
            qbratingCar = DL6gp.Text
            qbratingYds = DL6int.Text
            If DL6tkl.Text <> "" Then
                createTKL = DL6tkl.Text
            Else
                createTKL = 0
            End If
            If CInt(DL6gp.Text) = 0 Then
                DL6INTrating.Text = 70
                DL6INTrating.BackColor = System.Drawing.Color.Crimson
            Else
                INTratingTest()
                DL6INTrating.Text = qbrunratingRAT
                DL6INTrating.BackColor = TempLabel.BackColor
            End If
        Else
            DL6INTrating.Text = 70
            DL6INTrating.BackColor = System.Drawing.Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Games played feeds the tfl, INT and sk calculations, so a change here re-runs the ones whose
    ''' own box is filled. It calls them directly with Nothing for sender and e.
    ''' </summary>
    Private Sub DB1gp_TextChanged(sender As Object, e As EventArgs) Handles DB1gp.TextChanged
        ' Clearing games played re-runs nothing, so existing ratings keep their last values until
        ' another box changes.
        If DB1gp.Text <> "" Then
            If DB1tfl.Text <> "" Then
                ' Each dependent handler runs only when its own box has text. An empty stat box is
                ' never recalculated from here.
                DB1tfl_TextChanged(Nothing, Nothing)
            End If
            If DB1int.Text <> "" Then
                ' The INT handler checks games played again itself, so a zero still gives the
                ' 70/Crimson result.
                DB1INT_TextChanged(Nothing, Nothing)
            End If
            If DB1sk.Text <> "" Then
                DB1SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' DB2 version: re-runs the DB2 tfl, INT and sk handlers in that order.
    ''' </summary>
    Private Sub DB2gp_TextChanged(sender As Object, e As EventArgs) Handles DB2gp.TextChanged
        If DB2gp.Text <> "" Then
            If DB2tfl.Text <> "" Then
                DB2tfl_TextChanged(Nothing, Nothing)
            End If
            If DB2int.Text <> "" Then
                DB2INT_TextChanged(Nothing, Nothing)
            End If
            If DB2sk.Text <> "" Then
                DB2SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub DB3gp_TextChanged(sender As Object, e As EventArgs) Handles DB3gp.TextChanged
        If DB3gp.Text <> "" Then
            If DB3tfl.Text <> "" Then
                DB3tfl_TextChanged(Nothing, Nothing)
            End If
            If DB3int.Text <> "" Then
                DB3INT_TextChanged(Nothing, Nothing)
            End If
            If DB3sk.Text <> "" Then
                DB3SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Because the three recalculations run one after another through shared fields, each finishes
    ''' writing its own label before the next starts.
    ''' </summary>
    Private Sub DB4gp_TextChanged(sender As Object, e As EventArgs) Handles DB4gp.TextChanged
        If DB4gp.Text <> "" Then
            If DB4tfl.Text <> "" Then
                DB4tfl_TextChanged(Nothing, Nothing)
            End If
            If DB4int.Text <> "" Then
                DB4INT_TextChanged(Nothing, Nothing)
            End If
            If DB4sk.Text <> "" Then
                DB4SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub DB5gp_TextChanged(sender As Object, e As EventArgs) Handles DB5gp.TextChanged
        If DB5gp.Text <> "" Then
            If DB5tfl.Text <> "" Then
                DB5tfl_TextChanged(Nothing, Nothing)
            End If
            If DB5int.Text <> "" Then
                DB5INT_TextChanged(Nothing, Nothing)
            End If
            If DB5sk.Text <> "" Then
                DB5SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub DB6gp_TextChanged(sender As Object, e As EventArgs) Handles DB6gp.TextChanged
        If DB6gp.Text <> "" Then
            If DB6tfl.Text <> "" Then
                DB6tfl_TextChanged(Nothing, Nothing)
            End If
            If DB6int.Text <> "" Then
                DB6INT_TextChanged(Nothing, Nothing)
            End If
            If DB6sk.Text <> "" Then
                DB6SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Linebacker rows are refreshed in the same order as the defensive back rows.
    ''' </summary>
    Private Sub LB1gp_TextChanged(sender As Object, e As EventArgs) Handles LB1gp.TextChanged
        If LB1gp.Text <> "" Then
            If LB1tfl.Text <> "" Then
                LB1tfl_TextChanged(Nothing, Nothing)
            End If
            If LB1int.Text <> "" Then
                LB1INT_TextChanged(Nothing, Nothing)
            End If
            If LB1sk.Text <> "" Then
                LB1SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub LB2gp_TextChanged(sender As Object, e As EventArgs) Handles LB2gp.TextChanged
        If LB2gp.Text <> "" Then
            If LB2tfl.Text <> "" Then
                LB2tfl_TextChanged(Nothing, Nothing)
            End If
            If LB2int.Text <> "" Then
                LB2INT_TextChanged(Nothing, Nothing)
            End If
            If LB2sk.Text <> "" Then
                LB2SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub LB3gp_TextChanged(sender As Object, e As EventArgs) Handles LB3gp.TextChanged
        If LB3gp.Text <> "" Then
            If LB3tfl.Text <> "" Then
                LB3tfl_TextChanged(Nothing, Nothing)
            End If
            If LB3int.Text <> "" Then
                LB3INT_TextChanged(Nothing, Nothing)
            End If
            If LB3sk.Text <> "" Then
                LB3SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub LB4gp_TextChanged(sender As Object, e As EventArgs) Handles LB4gp.TextChanged
        If LB4gp.Text <> "" Then
            If LB4tfl.Text <> "" Then
                LB4tfl_TextChanged(Nothing, Nothing)
            End If
            If LB4int.Text <> "" Then
                LB4INT_TextChanged(Nothing, Nothing)
            End If
            If LB4sk.Text <> "" Then
                LB4SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' LB5 version: a change to LB5gp recalculates whichever of the LB5 tfl, INT and sk ratings
    ''' have input.
    ''' </summary>
    Private Sub LB5gp_TextChanged(sender As Object, e As EventArgs) Handles LB5gp.TextChanged
        If LB5gp.Text <> "" Then
            If LB5tfl.Text <> "" Then
                LB5tfl_TextChanged(Nothing, Nothing)
            End If
            If LB5int.Text <> "" Then
                LB5INT_TextChanged(Nothing, Nothing)
            End If
            If LB5sk.Text <> "" Then
                LB5SK_TextChanged(Nothing, Nothing)
            End If
        End If
    End Sub

End Class
