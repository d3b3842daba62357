' Keeps commas out of the player notes boxes and keeps four quarterback rows' pass-rating and aud
' labels in step with each row's completions, attempts, touchdowns and interceptions boxes. Each
' stat handler copies its row's box values into the shared fields QBratingATT, QBratingCOM,
' QBratingTD and QBratingINT, calls QBratingTest or QBaudTest, then reads the result back from
' QBratingRAT or QBratingAUD and the color from TempLabel.BackColor. The four rows share those
' fields, so each handler loads every input a calculation uses right before calling it. Empty
' boxes skip the calculation and show a fixed fallback: 70 on crimson for the pass rating, B on
' sea green for aud.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ASCII code 44 is the comma. Setting Handled to True stops the text box from inserting the
    ''' typed character, and KeyChar is also cleared to the null character. Every other key passes
    ''' through untouched. Only typed keys raise KeyPress, so text pasted into the box is not
    ''' filtered here.
    ''' </summary>
    Private Sub DB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB4notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same comma filter for DB5notes. Each notes box gets its own copy of this handler, so a new
    ''' notes box needs its own handler or an extra entry in a Handles clause.
    ''' </summary>
    Private Sub DB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB5notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    Private Sub DB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB6notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    Private Sub LB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB5notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub LB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB6notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub DL5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL5notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub DL6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL6notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same comma filter. The LB and DL boxes numbered 1 to 4 follow the 5 and 6 handlers above,
    ''' but order in the file has no effect on wiring; only the Handles clause matters.
    ''' </summary>
    Private Sub LB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB1notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub


    Private Sub LB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB2notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub LB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB3notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub LB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB4notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub DL1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL1notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub


    Private Sub DL2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL2notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub DL3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL3notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub DL4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL4notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Despite the method name, the Handles clause wires this handler to K1notes.
    ''' </summary>
    Private Sub Knotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub K2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub K3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub K4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    Private Sub K5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub Pnotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The KR notes boxes get the same filter, one handler per box.
    ''' </summary>
    Private Sub KR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub KR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub KR3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub KR4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4notes.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Nothing
            e.Handled = True
        End If
    End Sub

    Private Sub QB1notes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB1notes.TextChanged

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    ''' <summary>
    ''' Recomputes only row 1's pass rating, because this handler does not refresh the aud label.
    ''' Both boxes must be non-empty, and CInt raises an uncaught exception on text that is not a
    ''' whole number. Example: completions 12 and attempts 20 load QBratingCOM = 12 and QBratingATT
    ''' = 20, then QBratingTest runs and QBratingRAT becomes the label text. With attempts 0 the
    ''' label shows 70 on crimson and QBratingTest is not called.
    ''' </summary>
    Private Sub QB1comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB1comp.TextChanged
        If QB1comp.Text <> "" And QB1att.Text <> "" Then
            QBratingATT = CInt(QB1att.Text)
            QBratingCOM = CInt(QB1comp.Text)
            ' Zero attempts never reaches QBratingTest and gets the same fallback as an empty box.
            If CInt(QB1att.Text) = 0 Then
                QB1passrating.Text = "70"
                QB1passrating.BackColor = Color.Crimson
            Else
                ' QBratingTest runs after the shared fields are set just above. Its text is then
                ' read from QBratingRAT and its color from TempLabel, so these three steps must
                ' stay in this order.
                QBratingTest()
                QB1passrating.Text = QBratingRAT
                QB1passrating.BackColor = TempLabel.BackColor
            End If
        Else
            QB1passrating.Text = "70"
            QB1passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Does the same pass-rating work as QB1comp_TextChanged, then also refreshes the aud label,
    ''' since QBaudTest takes attempts as an input. The aud refresh sits inside the outer check, so
    ''' it runs only while completions is non-empty too.
    ''' </summary>
    Private Sub QB1att_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB1att.TextChanged
        If QB1comp.Text <> "" And QB1att.Text <> "" Then
            QBratingATT = CInt(QB1att.Text)
            QBratingCOM = CInt(QB1comp.Text)
            If CInt(QB1att.Text) = 0 Then
                QB1passrating.Text = "70"
                QB1passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB1passrating.Text = QBratingRAT
                QB1passrating.BackColor = TempLabel.BackColor
            End If
            ' QBratingINT and QBratingTD are loaded here, just before QBaudTest, so it sees this
            ' row's values and not ones left by another row's handler.
            If QB1td.Text <> "" And QB1int.Text <> "" Then
                QBratingINT = CInt(QB1int.Text)
                QBratingTD = CInt(QB1td.Text)
                If QB1att.Text = "" Or QB1att.Text = " " Then QB1att.Text = "0"
                ' QBratingATT is loaded again after the blank check, so QBaudTest's attempts input
                ' matches what the box now holds.
                QBratingATT = CInt(QB1att.Text)
                QBaudTest()
                QB1aud.Text = QBratingAUD
                QB1aud.BackColor = TempLabel.BackColor
            Else
                ' With touchdowns or interceptions blank, the aud label is set directly to B on
                ' sea green and QBaudTest is not called.
                QB1aud.Text = "B"
                QB1aud.BackColor = Color.SeaGreen
            End If
        Else
            ' If completions or attempts is empty, only the pass rating resets. The aud label
            ' keeps whatever it last showed.
            QB1passrating.Text = "70"
            QB1passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Row 2 copy of QB1comp_TextChanged. Each row repeats this logic with its own boxes, so any
    ''' change to the rules has to be made in all four rows.
    ''' </summary>
    Private Sub QB2comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB2comp.TextChanged
        If QB2comp.Text <> "" And QB2att.Text <> "" Then
            QBratingATT = CInt(QB2att.Text)
            QBratingCOM = CInt(QB2comp.Text)
            If CInt(QB2att.Text) = 0 Then
                QB2passrating.Text = "70"
                QB2passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB2passrating.Text = QBratingRAT
                QB2passrating.BackColor = TempLabel.BackColor
            End If
        Else
            QB2passrating.Text = "70"
            QB2passrating.BackColor = Color.Crimson
        End If

    End Sub

    ''' <summary>
    ''' Row 2 copy of QB1att_TextChanged, reading only QB2 boxes and writing only QB2 labels.
    ''' </summary>
    Private Sub QB2att_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB2att.TextChanged
        If QB2comp.Text <> "" And QB2att.Text <> "" Then
            QBratingATT = CInt(QB2att.Text)
            QBratingCOM = CInt(QB2comp.Text)
            If CInt(QB2att.Text) = 0 Then
                QB2passrating.Text = "70"
                QB2passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB2passrating.Text = QBratingRAT
                QB2passrating.BackColor = TempLabel.BackColor
            End If
            If QB2td.Text <> "" And QB2int.Text <> "" Then
                QBratingINT = CInt(QB2int.Text)
                QBratingTD = CInt(QB2td.Text)
                If QB2att.Text = "" Or QB2att.Text = " " Then QB2att.Text = "0"
                QBratingATT = CInt(QB2att.Text)
                QBaudTest()
                QB2aud.Text = QBratingAUD
                QB2aud.BackColor = TempLabel.BackColor
            Else
                QB2aud.Text = "B"
                QB2aud.BackColor = Color.SeaGreen
            End If
        Else
            QB2passrating.Text = "70"
            QB2passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Row 3 copy of the completions handler.
    ''' </summary>
    Private Sub QB3comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB3comp.TextChanged
        If QB3comp.Text <> "" And QB3att.Text <> "" Then
            QBratingATT = CInt(QB3att.Text)
            QBratingCOM = CInt(QB3comp.Text)
            If CInt(QB3att.Text) = 0 Then
                QB3passrating.Text = "70"
                QB3passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB3passrating.Text = QBratingRAT
                QB3passrating.BackColor = TempLabel.BackColor
            End If
        Else
            QB3passrating.Text = "70"
            QB3passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Row 3 copy of the attempts handler. It includes the nested aud refresh that runs when
    ''' touchdowns and interceptions are both filled.
    ''' </summary>
    Private Sub QB3att_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB3att.TextChanged
        If QB3comp.Text <> "" And QB3att.Text <> "" Then
            QBratingATT = CInt(QB3att.Text)
            QBratingCOM = CInt(QB3comp.Text)
            If CInt(QB3att.Text) = 0 Then
                QB3passrating.Text = "70"
                QB3passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB3passrating.Text = QBratingRAT
                QB3passrating.BackColor = TempLabel.BackColor
            End If
            If QB3td.Text <> "" And QB3int.Text <> "" Then
                QBratingINT = CInt(QB3int.Text)
                QBratingTD = CInt(QB3td.Text)
                If QB3att.Text = "" Or QB3att.Text = " " Then QB3att.Text = "0"
                QBratingATT = CInt(QB3att.Text)
                QBaudTest()
                QB3aud.Text = QBratingAUD
                QB3aud.BackColor = TempLabel.BackColor
            Else
                QB3aud.Text = "B"
                QB3aud.BackColor = Color.SeaGreen
            End If
        Else
            QB3passrating.Text = "70"
            QB3passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Row 4 copy of the completions handler.
    ''' </summary>
    Private Sub QB4comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB4comp.TextChanged
        If QB4comp.Text <> "" And QB4att.Text <> "" Then
            QBratingATT = CInt(QB4att.Text)
            QBratingCOM = CInt(QB4comp.Text)
            If CInt(QB4att.Text) = 0 Then
                QB4passrating.Text = "70"
                QB4passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB4passrating.Text = QBratingRAT
                QB4passrating.BackColor = TempLabel.BackColor
            End If
        Else
            QB4passrating.Text = "70"
            QB4passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Row 4 copy of the attempts handler, with the same pass-rating and aud fallbacks as the other
    ''' rows.
    ''' </summary>
    Private Sub QB4att_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB4att.TextChanged
        If QB4comp.Text <> "" And QB4att.Text <> "" Then
            QBratingATT = CInt(QB4att.Text)
            QBratingCOM = CInt(QB4comp.Text)
            If CInt(QB4att.Text) = 0 Then
                QB4passrating.Text = "70"
                QB4passrating.BackColor = Color.Crimson
            Else
                QBratingTest()
                QB4passrating.Text = QBratingRAT
                QB4passrating.BackColor = TempLabel.BackColor
            End If
            If QB4td.Text <> "" And QB4int.Text <> "" Then
                QBratingINT = CInt(QB4int.Text)
                QBratingTD = CInt(QB4td.Text)
                If QB4att.Text = "" Or QB4att.Text = " " Then QB4att.Text = "0"
                QBratingATT = CInt(QB4att.Text)
                QBaudTest()
                QB4aud.Text = QBratingAUD
                QB4aud.BackColor = TempLabel.BackColor
            Else
                QB4aud.Text = "B"
                QB4aud.BackColor = Color.SeaGreen
            End If
        Else
            QB4passrating.Text = "70"
            QB4passrating.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Refreshes row 1's aud label when touchdowns change, taking attempts from QB1att. It does not
    ''' touch the pass rating. Both touchdowns and interceptions must be non-empty before anything
    ''' is parsed.
    ''' </summary>
    Private Sub QB1td_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB1td.TextChanged
        If QB1td.Text <> "" And QB1int.Text <> "" Then
            QBratingINT = CInt(QB1int.Text)
            QBratingTD = CInt(QB1td.Text)
            ' A blank or single-space attempts box is rewritten to 0 so CInt gets a number.
            ' Assigning Text raises QB1att_TextChanged first, and that handler reloads the shared
            ' fields from this same row, so QBaudTest here still sees row 1's values. Example:
            ' attempts blank, touchdowns 3, interceptions 1 gives QBratingATT = 0, QBratingTD = 3,
            ' QBratingINT = 1.
            If QB1att.Text = "" Or QB1att.Text = " " Then QB1att.Text = "0"
            QBratingATT = CInt(QB1att.Text)
            ' QBaudTest leaves its text in QBratingAUD and its color on TempLabel. Both are read
            ' back only after the call.
            QBaudTest()
            QB1aud.Text = QBratingAUD
            QB1aud.BackColor = TempLabel.BackColor
        Else
            ' With either box blank, only the shared QBratingAUD and TempLabel color are reset.
            ' QB1aud keeps the text and color it already shows, unlike the B fallback in the
            ' attempts handler.
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Mirror of QB1td_TextChanged, so editing either box of the pair triggers the same aud
    ''' refresh.
    ''' </summary>
    Private Sub QB1int_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB1int.TextChanged
        If QB1td.Text <> "" And QB1int.Text <> "" Then
            QBratingINT = CInt(QB1int.Text)
            QBratingTD = CInt(QB1td.Text)
            If QB1att.Text = "" Or QB1att.Text = " " Then QB1att.Text = "0"
            QBratingATT = CInt(QB1att.Text)
            QBaudTest()
            QB1aud.Text = QBratingAUD
            QB1aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 2 touchdowns handler. Blank attempts is normalised to 0 before parsing, which also fires
    ''' QB2att_TextChanged.
    ''' </summary>
    Private Sub QB2td_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB2td.TextChanged
        If QB2td.Text <> "" And QB2int.Text <> "" Then
            QBratingINT = CInt(QB2int.Text)
            QBratingTD = CInt(QB2td.Text)
            If QB2att.Text = "" Or QB2att.Text = " " Then QB2att.Text = "0"
            QBratingATT = CInt(QB2att.Text)
            QBaudTest()
            QB2aud.Text = QBratingAUD
            QB2aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 2 interceptions handler, identical to the touchdowns one.
    ''' </summary>
    Private Sub QB2int_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB2int.TextChanged
        If QB2td.Text <> "" And QB2int.Text <> "" Then
            QBratingINT = CInt(QB2int.Text)
            QBratingTD = CInt(QB2td.Text)
            If QB2att.Text = "" Or QB2att.Text = " " Then QB2att.Text = "0"
            QBratingATT = CInt(QB2att.Text)
            QBaudTest()
            QB2aud.Text = QBratingAUD
            QB2aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 3 touchdowns handler, using QB3att for attempts.
    ''' </summary>
    Private Sub QB3td_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB3td.TextChanged
        If QB3td.Text <> "" And QB3int.Text <> "" Then
            QBratingINT = CInt(QB3int.Text)
            QBratingTD = CInt(QB3td.Text)
            If QB3att.Text = "" Or QB3att.Text = " " Then QB3att.Text = "0"
            QBratingATT = CInt(QB3att.Text)
            QBaudTest()
            QB3aud.Text = QBratingAUD
            QB3aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 3 interceptions handler, mirroring the row 3 touchdowns handler.
    ''' </summary>
    Private Sub QB3int_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB3int.TextChanged
        If QB3td.Text <> "" And QB3int.Text <> "" Then
            QBratingINT = CInt(QB3int.Text)
            QBratingTD = CInt(QB3td.Text)
            If QB3att.Text = "" Or QB3att.Text = " " Then QB3att.Text = "0"
            QBratingATT = CInt(QB3att.Text)
            QBaudTest()
            QB3aud.Text = QBratingAUD
            QB3aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 4 touchdowns handler. Its else branch resets only the shared aud fields, as in the other
    ''' rows.
    ''' </summary>
    Private Sub QB4td_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB4td.TextChanged
        If QB4td.Text <> "" And QB4int.Text <> "" Then
            QBratingINT = CInt(QB4int.Text)
            QBratingTD = CInt(QB4td.Text)
            If QB4att.Text = "" Or QB4att.Text = " " Then QB4att.Text = "0"
            QBratingATT = CInt(QB4att.Text)
            QBaudTest()
            QB4aud.Text = QBratingAUD
            QB4aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub

    ''' <summary>
    ''' Row 4 interceptions handler. Like every aud handler here, it needs both touchdowns and
    ''' interceptions filled before QBaudTest runs.
    ''' </summary>
    Private Sub QB4int_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB4int.TextChanged
        If QB4td.Text <> "" And QB4int.Text <> "" Then
            QBratingINT = CInt(QB4int.Text)
            QBratingTD = CInt(QB4td.Text)
            If QB4att.Text = "" Or QB4att.Text = " " Then QB4att.Text = "0"
            QBratingATT = CInt(QB4att.Text)
            QBaudTest()
            QB4aud.Text = QBratingAUD
            QB4aud.BackColor = TempLabel.BackColor
        Else
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        End If
    End Sub
End Class
