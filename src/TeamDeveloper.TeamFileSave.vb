Imports System.IO


Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the roster shown on the form to a team file. Blank numeric boxes are filled with "0"
    ''' first, then the hraw header blocks and the per-position player rows are written in one fixed
    ''' field order.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles savebutton.Click
        ' Carry, reception and tackle counts are zeroed whether or not the slot has a player. This
        ' happens before the dialog, so the form keeps the zeros even if the save is cancelled.
        If QB1car.Text = "" Then QB1car.Text = "0"
        ' QB2 through QB4 follow the same rule as QB1. The carry box is the fifth field of a QB
        ' row, so a saved quarterback never has an empty carry count.
        If QB2car.Text = "" Then QB2car.Text = "0"
        If QB3car.Text = "" Then QB3car.Text = "0"
        If QB4car.Text = "" Then QB4car.Text = "0"
        ' Running back carry boxes fill the fifth field of an RB row and the reception boxes fill
        ' the seventh, so both sets are defaulted before any row is built.
        If RB1car.Text = "" Then RB1car.Text = "0"
        If RB2car.Text = "" Then RB2car.Text = "0"
        If RB3car.Text = "" Then RB3car.Text = "0"
        If RB4car.Text = "" Then RB4car.Text = "0"
        If RB5car.Text = "" Then RB5car.Text = "0"
        ' RB reception counts get the same unconditional zero as the carry counts above, whether
        ' or not a name is entered.
        If RB1rec.Text = "" Then RB1rec.Text = "0"
        If RB2rec.Text = "" Then RB2rec.Text = "0"
        If RB3rec.Text = "" Then RB3rec.Text = "0"
        If RB4rec.Text = "" Then RB4rec.Text = "0"
        If RB5rec.Text = "" Then RB5rec.Text = "0"
        ' Receiver carry counts go in the fifth field of a WR row, which uses the same
        ' eleven-field layout as an RB row.
        If WR1car.Text = "" Then WR1car.Text = "0"
        If WR2car.Text = "" Then WR2car.Text = "0"
        If WR3car.Text = "" Then WR3car.Text = "0"
        If WR4car.Text = "" Then WR4car.Text = "0"
        If WR5car.Text = "" Then WR5car.Text = "0"
        ' The WR reception boxes are zeroed here. Each value is written as the seventh field of
        ' its WR row.
        If WR1rec.Text = "" Then WR1rec.Text = "0"
        If WR2rec.Text = "" Then WR2rec.Text = "0"
        If WR3rec.Text = "" Then WR3rec.Text = "0"
        If WR4rec.Text = "" Then WR4rec.Text = "0"
        If WR5rec.Text = "" Then WR5rec.Text = "0"
        If WR6rec.Text = "" Then WR6rec.Text = "0"
        If WR7rec.Text = "" Then WR7rec.Text = "0"
        If WR8rec.Text = "" Then WR8rec.Text = "0"

        ' A single space is treated as empty too, because the penalty division below converts this
        ' text with CInt and needs a number.
        If Penaltycount.Text = "" Or Penaltycount.Text = " " Then Penaltycount.Text = "0"

        ' Experience is only defaulted when a name is present, since rows with a name under two
        ' characters are written blank anyway. A one-character name still gets the default here,
        ' but its row is not saved.
        If QB1name.Text <> "" And QB1exp.Text = "" Then QB1exp.Text = "0"
        ' Experience is the eighth and last field of a QB row, so a named quarterback with nothing
        ' entered saves "0" there rather than an empty field.
        If QB2name.Text <> "" And QB2exp.Text = "" Then QB2exp.Text = "0"
        If QB3name.Text <> "" And QB3exp.Text = "" Then QB3exp.Text = "0"
        If QB4name.Text <> "" And QB4exp.Text = "" Then QB4exp.Text = "0"
        ' Running backs and receivers also carry the fml field, which their rows write, so it is
        ' defaulted together with experience.
        If RB1name.Text <> "" Then
            ' Experience is the eleventh and final field of an RB row.
            If RB1exp.Text = "" Then RB1exp.Text = "0"
            ' The fml box is the third field of an RB row, between the run rating and the style
            ' selection.
            If RB1fml.Text = "" Then RB1fml.Text = "0"
        End If

        If RB2name.Text <> "" Then
            If RB2exp.Text = "" Then RB2exp.Text = "0"
            If RB2fml.Text = "" Then RB2fml.Text = "0"
        End If

        ' An RB slot with a blank name keeps empty exp and fml boxes. Its row is written as empty
        ' fields anyway, so nothing from those boxes reaches the file.
        If RB3name.Text <> "" Then
            If RB3exp.Text = "" Then RB3exp.Text = "0"
            If RB3fml.Text = "" Then RB3fml.Text = "0"
        End If
        If RB4name.Text <> "" Then
            If RB4exp.Text = "" Then RB4exp.Text = "0"
            If RB4fml.Text = "" Then RB4fml.Text = "0"
        End If
        If RB5name.Text <> "" Then
            If RB5exp.Text = "" Then RB5exp.Text = "0"
            If RB5fml.Text = "" Then RB5fml.Text = "0"
        End If


        ' Receivers are nested the same way as the running backs, because a WR row writes fml
        ' third and experience eleventh, just like an RB row.
        If WR1name.Text <> "" Then

            If WR1exp.Text = "" Then WR1exp.Text = "0"
            If WR1fml.Text = "" Then WR1fml.Text = "0"
        End If

        If WR2name.Text <> "" Then
            If WR2exp.Text = "" Then WR2exp.Text = "0"
            If WR2fml.Text = "" Then WR2fml.Text = "0"
        End If

        If WR3name.Text <> "" Then
            If WR3exp.Text = "" Then WR3exp.Text = "0"
            If WR3fml.Text = "" Then WR3fml.Text = "0"
        End If

        If WR4name.Text <> "" Then
            If WR4exp.Text = "" Then WR4exp.Text = "0"
            If WR4fml.Text = "" Then WR4fml.Text = "0"
        End If

        If WR5name.Text <> "" Then
            If WR5exp.Text = "" Then WR5exp.Text = "0"
            If WR5fml.Text = "" Then WR5fml.Text = "0"
        End If

        If WR6name.Text <> "" Then
            If WR6exp.Text = "" Then WR6exp.Text = "0"
            If WR6fml.Text = "" Then WR6fml.Text = "0"
        End If

        If WR7name.Text <> "" Then

            If WR7exp.Text = "" Then WR7exp.Text = "0"
            If WR7fml.Text = "" Then WR7fml.Text = "0"
        End If

        If WR8name.Text <> "" Then
            If WR8exp.Text = "" Then WR8exp.Text = "0"
            If WR8fml.Text = "" Then WR8fml.Text = "0"
        End If


        ' Offensive line experience is the fifth field of an OL row. The test here is against an
        ' empty name, while the row itself is skipped for names under two characters.
        If OL1name.Text <> "" And OL1exp.Text = "" Then OL1exp.Text = "0"
        If OL2name.Text <> "" And OL2exp.Text = "" Then OL2exp.Text = "0"
        If OL3name.Text <> "" And OL3exp.Text = "" Then OL3exp.Text = "0"
        If OL4name.Text <> "" And OL4exp.Text = "" Then OL4exp.Text = "0"
        If OL5name.Text <> "" And OL5exp.Text = "" Then OL5exp.Text = "0"
        If OL6name.Text <> "" And OL6exp.Text = "" Then OL6exp.Text = "0"
        If OL7name.Text <> "" And OL7exp.Text = "" Then OL7exp.Text = "0"
        If OL8name.Text <> "" And OL8exp.Text = "" Then OL8exp.Text = "0"
        ' DB experience is the ninth and last field of a DB row.
        If DB1name.Text <> "" And DB1exp.Text = "" Then DB1exp.Text = "0"
        If DB2name.Text <> "" And DB2exp.Text = "" Then DB2exp.Text = "0"
        If DB3name.Text <> "" And DB3exp.Text = "" Then DB3exp.Text = "0"
        If DB4name.Text <> "" And DB4exp.Text = "" Then DB4exp.Text = "0"
        If DB5name.Text <> "" And DB5exp.Text = "" Then DB5exp.Text = "0"
        If DB6name.Text <> "" And DB6exp.Text = "" Then DB6exp.Text = "0"
        ' LB experience is the seventh field of an LB row, after the notes.
        If LB1name.Text <> "" And LB1exp.Text = "" Then LB1exp.Text = "0"
        If LB2name.Text <> "" And LB2exp.Text = "" Then LB2exp.Text = "0"
        If LB3name.Text <> "" And LB3exp.Text = "" Then LB3exp.Text = "0"
        If LB4name.Text <> "" And LB4exp.Text = "" Then LB4exp.Text = "0"
        If LB5name.Text <> "" And LB5exp.Text = "" Then LB5exp.Text = "0"
        If LB6name.Text <> "" And LB6exp.Text = "" Then LB6exp.Text = "0"
        ' DL rows share the LB layout, so experience is again the seventh field.
        If DL1name.Text <> "" And DL1exp.Text = "" Then DL1exp.Text = "0"
        If DL2name.Text <> "" And DL2exp.Text = "" Then DL2exp.Text = "0"
        If DL3name.Text <> "" And DL3exp.Text = "" Then DL3exp.Text = "0"
        If DL4name.Text <> "" And DL4exp.Text = "" Then DL4exp.Text = "0"
        If DL5name.Text <> "" And DL5exp.Text = "" Then DL5exp.Text = "0"
        If DL6name.Text <> "" And DL6exp.Text = "" Then DL6exp.Text = "0"
        ' KR experience is the fifth and last field of a KR row.
        If KR1name.Text <> "" And KR1exp.Text = "" Then KR1exp.Text = "0"
        If KR2name.Text <> "" And KR2exp.Text = "" Then KR2exp.Text = "0"
        If KR3name.Text <> "" And KR3exp.Text = "" Then KR3exp.Text = "0"
        If KR4name.Text <> "" And KR4exp.Text = "" Then KR4exp.Text = "0"
        ' Kicker experience is the ninth and last field of a K row, after the notes.
        If K1name.Text <> "" And K1exp.Text = "" Then K1exp.Text = "0"
        If K2name.Text <> "" And K2exp.Text = "" Then K2exp.Text = "0"
        If K3name.Text <> "" And K3exp.Text = "" Then K3exp.Text = "0"
        If K4name.Text <> "" And K4exp.Text = "" Then K4exp.Text = "0"
        If K5name.Text <> "" And K5exp.Text = "" Then K5exp.Text = "0"


        ' Tackle counts are written for every named defender, so they are zeroed for all slots
        ' regardless of name.
        If DB1tkl.Text = "" Then DB1tkl.Text = "0"
        ' Each DB tackle count is the fifth field of its DB row, after the INT, TFL and SK
        ' ratings.
        If DB2tkl.Text = "" Then DB2tkl.Text = "0"
        If DB3tkl.Text = "" Then DB3tkl.Text = "0"
        If DB4tkl.Text = "" Then DB4tkl.Text = "0"
        If DB5tkl.Text = "" Then DB5tkl.Text = "0"
        If DB6tkl.Text = "" Then DB6tkl.Text = "0"
        ' Linebacker tackle counts sit in the fifth field of the LB row.
        If LB1tkl.Text = "" Then LB1tkl.Text = "0"
        If LB2tkl.Text = "" Then LB2tkl.Text = "0"
        If LB3tkl.Text = "" Then LB3tkl.Text = "0"
        If LB4tkl.Text = "" Then LB4tkl.Text = "0"
        If LB5tkl.Text = "" Then LB5tkl.Text = "0"
        If LB6tkl.Text = "" Then LB6tkl.Text = "0"
        ' Defensive line tackle counts also sit fifth, matching the LB layout.
        If DL1tkl.Text = "" Then DL1tkl.Text = "0"
        If DL2TKL.Text = "" Then DL2TKL.Text = "0"
        If DL3tkl.Text = "" Then DL3tkl.Text = "0"
        If DL4tkl.Text = "" Then DL4tkl.Text = "0"
        If DL5tkl.Text = "" Then DL5tkl.Text = "0"
        If DL6tkl.Text = "" Then DL6tkl.Text = "0"

        Dim dummy As String
        dummy = Path.GetFileName(OpenFileDialog1.FileName)


        ' Holds the ratio of penalties to season length, rounded to a whole number. Further down
        ' it is clamped and written in place of hraw(464).
        Dim dummy8 As Integer
        ' Penaltycount divided by SeasonLength uses floating division, and Math.Round
        ' defaults to banker's rounding. For example, 30 over 16 gives 1.875, which rounds
        ' to 2; 25 over 10 gives 2.5, which rounds to 2; 35 over 10 gives 3.5, which
        ' rounds to 4. Both boxes must hold integers and the season length must be
        ' nonzero. It is computed before the save dialog, so a bad value stops the save
        ' before any file is opened.
        Try
            ' With no season length selected, SelectedItem is Nothing and CInt turns it into 0.
            ' The division then gives infinity, or NaN when penalties are also 0, and the outer
            ' CInt raises OverflowException. Non-numeric penalty text raises InvalidCastException
            ' from the inner CInt. Both are caught below.
            dummy8 = CInt(Math.Round(CInt(Penaltycount.Text) / CInt(SeasonLength.SelectedItem)))
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            ' Only the message is shown before returning. The zeros already put into empty boxes
            ' above stay on the form.
            System.Windows.Forms.MessageBox.Show("Enter a whole number of penalties and select a season length before saving.")
            Exit Sub
        End Try

        ' A new dialog is built on every click, so the settings below are applied fresh each time
        ' and nothing carries over between saves through this object.
        Dim SaveFileDialogTwo As New SaveFileDialog

        ' This filter string holds a single description and pattern pair, so the dialog lists only
        ' the .pelnorix type.
        SaveFileDialogTwo.Filter = "PELNORIX Team files (*.pelnorix)|*.pelnorix"

        ' The first header field is offered as the file name, and it is also the first field
        ' written.
        SaveFileDialogTwo.FileName = hraw(0)
        SaveFileDialogTwo.FilterIndex = 2
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not move relative paths used elsewhere.
        SaveFileDialogTwo.RestoreDirectory = True
        Dim dummy1 As String
        dummy1 = Path.GetFileName(OpenFileDialog1.FileName)
        Dim dummy2 As String
        dummy2 = Path.GetFileName(OpenFileDialog2.FileName)


        ' Only an OK result writes anything. On cancel, the comma replacement is skipped too, so
        ' name and notes boxes keep any commas they hold.
        If SaveFileDialogTwo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Commas separate the fields, so they are turned into spaces in name and notes boxes.
            ReplaceCommas(Me)

            ' False overwrites an existing file rather than appending, so a failed write leaves
            ' only the lines written so far.
            Using filewriter As New System.IO.StreamWriter(SaveFileDialogTwo.FileName, False)
                ' The header passes hraw(0) through hraw(27) unchanged as 28 fields across five
                ' lines (7, 6, 6, 6, 3).
                filewriter.WriteLine(hraw(0) & "," & hraw(1) & "," & hraw(2) & "," & hraw(3) & "," & hraw(4) & "," & hraw(5) & "," & hraw(6) & ",")

                ' Every line ends with a comma because the load handler joins lines with nothing
                ' between them. The trailing comma keeps one line's last field apart from the next
                ' line's first, so positions in the file match hraw indices on the next load.
                filewriter.WriteLine(hraw(7) & "," & hraw(8) & "," & hraw(9) & "," & hraw(10) & "," & hraw(11) & "," & hraw(
                   12) & ",")

                ' Third header line, hraw(13) to hraw(18), written back exactly as loaded.
                filewriter.WriteLine(hraw(13) & "," & hraw(14) & "," & hraw(15) & "," & hraw(16) & "," & hraw(17) & "," & hraw(
                   18) & ",")

                filewriter.WriteLine(hraw(19) & "," & hraw(20) & "," & hraw(21) & "," & hraw(22) & "," & hraw(23) & "," & hraw(
                   24) & ",")
                ' This line closes the leading header with hraw(27), so the first QB row that
                ' follows starts at position 28.
                filewriter.WriteLine(hraw(25) & "," & hraw(26) & "," & hraw(27) & ",")
                ' A name shorter than two characters counts as no player. The whole row is written
                ' as empty fields, dropping any ratings typed for that slot.
                If QB1name.Text.Length < 2 Then
                    ' Every field ends with a comma, so this blank row must hold exactly as many
                    ' commas as a filled QB row has fields (8). That keeps all later fields in
                    ' position.
                    filewriter.WriteLine(",,,,,,,,")
                Else
                    ' The QB row order is name, pass rating, aud, run rating, car, mob flag,
                    ' notes, exp.
                    If QB1mob.Checked = True Then
                        ' The mob checkbox is stored as 1 or 0 in the sixth field. The rest of the
                        ' row is identical in both branches.
                        filewriter.WriteLine(QB1name.Text & "," & QB1passrating.Text & "," & QB1aud.Text & "," & QB1runrating.Text & "," & QB1car.Text & "," & "1" & "," & QB1notes.Text & "," & QB1exp.Text & ",")
                    Else
                        filewriter.WriteLine(QB1name.Text & "," & QB1passrating.Text & "," & QB1aud.Text & "," & QB1runrating.Text & "," & QB1car.Text & "," & "0" & "," & QB1notes.Text & "," & QB1exp.Text & ",")
                    End If
                End If

                ' QB2 to QB4 repeat the QB1 layout. Each slot writes exactly one line, filled or
                ' blank, so the four QB lines take positions 28 to 59.
                If QB2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,")
                Else
                    If QB2mob.Checked = True Then
                        filewriter.WriteLine(QB2name.Text & "," & QB2passrating.Text & "," & QB2aud.Text & "," & QB2runrating.Text & "," & QB2car.Text & "," & "1" & "," & QB2notes.Text & "," & QB2exp.Text & ",")
                    Else
                        filewriter.WriteLine(QB2name.Text & "," & QB2passrating.Text & "," & QB2aud.Text & "," & QB2runrating.Text & "," & QB2car.Text & "," & "0" & "," & QB2notes.Text & "," & QB2exp.Text & ",")
                    End If
                End If
                If QB3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,")
                Else
                    If QB3mob.Checked = True Then
                        filewriter.WriteLine(QB3name.Text & "," & QB3passrating.Text & "," & QB3aud.Text & "," & QB3runrating.Text & "," & QB3car.Text & "," & "1" & "," & QB3notes.Text & "," & QB3exp.Text & ",")
                    Else
                        filewriter.WriteLine(QB3name.Text & "," & QB3passrating.Text & "," & QB3aud.Text & "," & QB3runrating.Text & "," & QB3car.Text & "," & "0" & "," & QB3notes.Text & "," & QB3exp.Text & ",")
                    End If
                End If
                If QB4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,")
                Else
                    If QB4mob.Checked = True Then
                        filewriter.WriteLine(QB4name.Text & "," & QB4passrating.Text & "," & QB4aud.Text & "," & QB4runrating.Text & "," & QB4car.Text & "," & "1" & "," & QB4notes.Text & "," & QB4exp.Text & ",")

                    Else
                        filewriter.WriteLine(QB4name.Text & "," & QB4passrating.Text & "," & QB4aud.Text & "," & QB4runrating.Text & "," & QB4car.Text & "," & "0" & "," & QB4notes.Text & "," & QB4exp.Text & ",")
                    End If
                End If

                ' The RB row order is name, run rating, fml, style, car, rec rating, rec, KR
                ' rating, PR rating, notes, exp. The five RB lines take positions 60 to 114.
                If RB1name.Text.Length < 2 Then
                    ' Eleven commas match the eleven fields of a filled RB or WR row.
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    ' Concatenating SelectedItem with & turns no selection into an empty field
                    ' rather than an error.
                    filewriter.WriteLine(RB1name.Text & "," & RB1runrating.Text & "," & RB1fml.Text & "," & RB1style.SelectedItem & "," & RB1car.Text & "," & RB1recrating.Text & "," & RB1rec.Text & "," & RB1KRrating.Text & "," & RB1PRrating.Text & "," & RB1notes.Text & "," & RB1exp.Text & ",")


                End If

                ' Rating boxes get no default, so an empty rating is saved as an empty field
                ' inside an otherwise filled row.
                If RB2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(RB2name.Text & "," & RB2runrating.Text & "," & RB2fml.Text & "," & RB2style.SelectedItem & "," & RB2car.Text & "," & RB2recrating.Text & "," & RB2rec.Text & "," & RB2KRrating.Text & "," & RB2PRrating.Text & "," & RB2notes.Text & "," & RB2exp.Text & ",")
                End If
                If RB3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(RB3name.Text & "," & RB3runrating.Text & "," & RB3fml.Text & "," & RB3style.SelectedItem & "," & RB3car.Text & "," & RB3recrating.Text & "," & RB3rec.Text & "," & RB3KRrating.Text & "," & RB3PRrating.Text & "," & RB3notes.Text & "," & RB3exp.Text & ",")
                End If
                If RB4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(RB4name.Text & "," & RB4runrating.Text & "," & RB4fml.Text & "," & RB4style.SelectedItem & "," & RB4car.Text & "," & RB4recrating.Text & "," & RB4rec.Text & "," & RB4KRrating.Text & "," & RB4PRrating.Text & "," & RB4notes.Text & "," & RB4exp.Text & ",")
                End If
                If RB5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(RB5name.Text & "," & RB5runrating.Text & "," & RB5fml.Text & "," & RB5style.SelectedItem & "," & RB5car.Text & "," & RB5recrating.Text & "," & RB5rec.Text & "," & RB5KRrating.Text & "," & RB5PRrating.Text & "," & RB5notes.Text & "," & RB5exp.Text & ",")
                End If


                ' WR slots reuse the RB row layout. The eight WR lines take positions 115 to 202.
                If WR1name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(WR1name.Text & "," & WR1runrating.Text & "," & WR1fml.Text & "," & WR1style.SelectedItem & "," & WR1car.Text & "," & WR1recrating.Text & "," & WR1rec.Text & "," & WR1KRrating.Text & "," & WR1PRrating.Text & "," & WR1notes.Text & "," & WR1exp.Text & ",")
                End If
                If WR2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(WR2name.Text & "," & WR2runrating.Text & "," & WR2fml.Text & "," & WR2style.SelectedItem & "," & WR2car.Text & "," & WR2recrating.Text & "," & WR2rec.Text & "," & WR2KRrating.Text & "," & WR2PRrating.Text & "," & WR2notes.Text & "," & WR2exp.Text & ",")
                End If
                If WR3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(WR3name.Text & "," & WR3runrating.Text & "," & WR3fml.Text & "," & WR3style.SelectedItem & "," & WR3car.Text & "," & WR3recrating.Text & "," & WR3rec.Text & "," & WR3KRrating.Text & "," & WR3PRrating.Text & "," & WR3notes.Text & "," & WR3exp.Text & ",")
                End If
                If WR4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(WR4name.Text & "," & WR4runrating.Text & "," & WR4fml.Text & "," & WR4style.SelectedItem & "," & WR4car.Text & "," & WR4recrating.Text & "," & WR4rec.Text & "," & WR4KRrating.Text & "," & WR4PRrating.Text & "," & WR4notes.Text & "," & WR4exp.Text & ",")
                End If
                If WR5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")
                Else
                    filewriter.WriteLine(WR5name.Text & "," & WR5runrating.Text & "," & WR5fml.Text & "," & WR5style.SelectedItem & "," & WR5car.Text & "," & WR5recrating.Text & "," & WR5rec.Text & "," & WR5KRrating.Text & "," & WR5PRrating.Text & "," & WR5notes.Text & "," & WR5exp.Text & ",")

                End If
                If WR6name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")
                Else
                    filewriter.WriteLine(WR6name.Text & "," & WR6runrating.Text & "," & WR6fml.Text & "," & WR6style.SelectedItem & "," & WR6car.Text & "," & WR6recrating.Text & "," & WR6rec.Text & "," & WR6KRrating.Text & "," & WR6PRrating.Text & "," & WR6notes.Text & "," & WR6exp.Text & ",")
                End If
                If WR7name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")
                Else
                    filewriter.WriteLine(WR7name.Text & "," & WR7runrating.Text & "," & WR7fml.Text & "," & WR7style.SelectedItem & "," & WR7car.Text & "," & WR7recrating.Text & "," & WR7rec.Text & "," & WR7KRrating.Text & "," & WR7PRrating.Text & "," & WR7notes.Text & "," & WR7exp.Text & ",")

                End If
                If WR8name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,,,")

                Else
                    filewriter.WriteLine(WR8name.Text & "," & WR8runrating.Text & "," & WR8fml.Text & "," & WR8style.SelectedItem & "," & WR8car.Text & "," & WR8recrating.Text & "," & WR8rec.Text & "," & WR8KRrating.Text & "," & WR8PRrating.Text & "," & WR8notes.Text & "," & WR8exp.Text & ",")
                End If


                ' The KR row order is name, KR rating, PR rating, notes, exp. The four KR lines
                ' take positions 203 to 222.
                If KR1name.Text.Length < 2 Then
                    ' Five commas match the five fields of a filled KR row.
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(KR1name.Text & "," & KR1KRrating.Text & "," & KR1PRrating.Text & "," & KR1notes.Text & "," & KR1exp.Text & ",")
                End If
                If KR2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(KR2name.Text & "," & KR2KRrating.Text & "," & KR2PRrating.Text & "," & KR2notes.Text & "," & KR2exp.Text & ",")
                End If
                If KR3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(KR3name.Text & "," & KR3KRrating.Text & "," & KR3PRrating.Text & "," & KR3notes.Text & "," & KR3exp.Text & ",")
                End If
                If KR4name.Text.Length < 2 Then
                    ' The KR rows only write their own ratings. RB, WR and DB slots carry separate
                    ' KR and PR ratings in their own rows.
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(KR4name.Text & "," & KR4KRrating.Text & "," & KR4PRrating.Text & "," & KR4notes.Text & "," & KR4exp.Text & ",")
                End If

                ' The kicker row order is name, P rating, short, mid, long, lg, tb, notes, exp.
                ' The five K lines take positions 223 to 267.
                If K1name.Text.Length < 2 Then
                    ' Nine commas match the nine fields of a filled kicker row.
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    ' The lg and tb boxes get no default before saving, unlike experience, so they
                    ' are written exactly as typed.
                    filewriter.WriteLine(K1name.Text & "," & K1Prating.Text & "," & K1shortrating.Text & "," & K1midrating.Text & "," & K1longrating.Text & "," & K1lg.Text & "," & K1tb.Text & "," & K1notes.Text & "," & K1exp.Text & ",")

                End If
                If K2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(K2name.Text & "," & K2Prating.Text & "," & K2shortrating.Text & "," & K2midrating.Text & "," & K2longrating.Text & "," & K2lg.Text & "," & K2tb.Text & "," & K2notes.Text & "," & K2exp.Text & ",")

                End If
                If K3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(K3name.Text & "," & K3Prating.Text & "," & K3shortrating.Text & "," & K3midrating.Text & "," & K3longrating.Text & "," & K3lg.Text & "," & K3tb.Text & "," & K3notes.Text & "," & K3exp.Text & ",")

                End If
                If K4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")
                Else
                    filewriter.WriteLine(K4name.Text & "," & K4Prating.Text & "," & K4shortrating.Text & "," & K4midrating.Text & "," & K4longrating.Text & "," & K4lg.Text & "," & K4tb.Text & "," & K4notes.Text & "," & K4exp.Text & ",")

                End If
                If K5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")
                Else
                    filewriter.WriteLine(K5name.Text & "," & K5Prating.Text & "," & K5shortrating.Text & "," & K5midrating.Text & "," & K5longrating.Text & "," & K5lg.Text & "," & K5tb.Text & "," & K5notes.Text & "," & K5exp.Text & ",")
                End If



                ' The DB row order is name, INT, TFL and SK ratings, tkl, KR rating, PR rating,
                ' notes, exp. The six DB lines take positions 268 to 321.
                If DB1name.Text.Length < 2 Then
                    ' Nine commas match the nine fields of a filled DB row. The LB and DL rows
                    ' below have seven fields, not nine.
                    filewriter.WriteLine(",,,,,,,,,")
                Else
                    ' The tkl box here is never empty, because every DB tackle box was zeroed
                    ' before the dialog.
                    filewriter.WriteLine(DB1name.Text & "," & DB1INTrating.Text & "," & DB1TFLrating.Text & "," & DB1SKrating.Text & "," & DB1tkl.Text & "," & DB1KRrating.Text & "," & DB1PRrating.Text & "," & DB1notes.Text & "," & DB1exp.Text & ",")

                End If
                If DB2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(DB2name.Text & "," & DB2INTrating.Text & "," & DB2TFLrating.Text & "," & DB2SKrating.Text & "," & DB2tkl.Text & "," & DB2KRrating.Text & "," & DB2PRrating.Text & "," & DB2notes.Text & "," & DB2exp.Text & ",")

                End If
                If DB3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(DB3name.Text & "," & DB3INTrating.Text & "," & DB3TFLrating.Text & "," & DB3SKrating.Text & "," & DB3tkl.Text & "," & DB3KRrating.Text & "," & DB3PRrating.Text & "," & DB3notes.Text & "," & DB3exp.Text & ",")

                End If
                If DB4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(DB4name.Text & "," & DB4INTrating.Text & "," & DB4TFLrating.Text & "," & DB4SKrating.Text & "," & DB4tkl.Text & "," & DB4KRrating.Text & "," & DB4PRrating.Text & "," & DB4notes.Text & "," & DB4exp.Text & ",")
                End If
                If DB5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")

                Else
                    filewriter.WriteLine(DB5name.Text & "," & DB5INTrating.Text & "," & DB5TFLrating.Text & "," & DB5SKrating.Text & "," & DB5tkl.Text & "," & DB5KRrating.Text & "," & DB5PRrating.Text & "," & DB5notes.Text & "," & DB5exp.Text & ",")

                End If
                If DB6name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,,,")
                Else
                    filewriter.WriteLine(DB6name.Text & "," & DB6INTrating.Text & "," & DB6TFLrating.Text & "," & DB6SKrating.Text & "," & DB6tkl.Text & "," & DB6KRrating.Text & "," & DB6PRrating.Text & "," & DB6notes.Text & "," & DB6exp.Text & ",")
                End If
                ' The LB row order is name, INT, TFL and SK ratings, tkl, notes, exp. The six LB
                ' lines take positions 322 to 363.
                If LB1name.Text.Length < 2 Then
                    ' Seven commas match the seven fields of a filled LB or DL row. These rows
                    ' have no KR or PR ratings, unlike DB.
                    filewriter.WriteLine(",,,,,,,")

                Else
                    filewriter.WriteLine(LB1name.Text & "," & LB1INTrating.Text & "," & LB1TFLrating.Text & "," & LB1SKrating.Text & "," & LB1tkl.Text & "," & LB1notes.Text & "," & LB1exp.Text & ",")

                End If
                If LB2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(LB2name.Text & "," & LB2INTrating.Text & "," & LB2TFLrating.Text & "," & LB2SKrating.Text & "," & LB2tkl.Text & "," & LB2notes.Text & "," & LB2exp.Text & ",")

                End If
                If LB3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(LB3name.Text & "," & LB3INTrating.Text & "," & LB3TFLrating.Text & "," & LB3SKrating.Text & "," & LB3tkl.Text & "," & LB3notes.Text & "," & LB3exp.Text & ",")

                End If
                If LB4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(LB4name.Text & "," & LB4INTrating.Text & "," & LB4TFLrating.Text & "," & LB4SKrating.Text & "," & LB4tkl.Text & "," & LB4notes.Text & "," & LB4exp.Text & ",")
                End If
                If LB5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(LB5name.Text & "," & LB5INTrating.Text & "," & LB5TFLrating.Text & "," & LB5SKrating.Text & "," & LB5tkl.Text & "," & LB5notes.Text & "," & LB5exp.Text & ",")

                End If
                If LB6name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(LB6name.Text & "," & LB6INTrating.Text & "," & LB6TFLrating.Text & "," & LB6SKrating.Text & "," & LB6tkl.Text & "," & LB6notes.Text & "," & LB6exp.Text & ",")
                End If
                ' DL rows repeat the LB layout and take positions 364 to 405. These are the last
                ' row fields before the header resumes.
                If DL1name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL1name.Text & "," & DL1INTrating.Text & "," & DL1TFLrating.Text & "," & DL1SKrating.Text & "," & DL1tkl.Text & "," & DL1notes.Text & "," & DL1exp.Text & ",")

                End If
                If DL2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL2name.Text & "," & DL2INTrating.Text & "," & DL2TFLrating.Text & "," & DL2SKrating.Text & "," & DL2TKL.Text & "," & DL2notes.Text & "," & DL2exp.Text & ",")

                End If
                If DL3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL3name.Text & "," & DL3INTrating.Text & "," & DL3TFLrating.Text & "," & DL3SKrating.Text & "," & DL3tkl.Text & "," & DL3notes.Text & "," & DL3exp.Text & ",")
                End If
                If DL4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL4name.Text & "," & DL4INTrating.Text & "," & DL4TFLrating.Text & "," & DL4SKrating.Text & "," & DL4tkl.Text & "," & DL4notes.Text & "," & DL4exp.Text & ",")

                End If
                If DL5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL5name.Text & "," & DL5INTrating.Text & "," & DL5TFLrating.Text & "," & DL5SKrating.Text & "," & DL5tkl.Text & "," & DL5notes.Text & "," & DL5exp.Text & ",")
                End If
                If DL6name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,,,")
                Else
                    filewriter.WriteLine(DL6name.Text & "," & DL6INTrating.Text & "," & DL6TFLrating.Text & "," & DL6SKrating.Text & "," & DL6tkl.Text & "," & DL6notes.Text & "," & DL6exp.Text & ",")
                End If


                ' The rows written from the form span 378 fields: QB 4x8, RB 5x11, WR 8x11, KR
                ' 4x5, K 5x9, DB 6x9, LB 6x7 and DL 6x7. Starting at 28, they fill positions 28 to
                ' 405, so the header resumes at hraw(406). Any change to a row's field count
                ' shifts every field after it.
                filewriter.WriteLine(hraw(406) & "," & hraw(407) & "," & hraw(408) & "," & hraw(409) & ",")
                ' Line lengths in this trailing block vary (4, 6, 7, 11, 4, 12, 12), but each
                ' index from hraw(406) to hraw(461) appears exactly once, in order, so the
                ' sequence has no gap.
                filewriter.WriteLine(hraw(410) & "," & hraw(411) & "," & hraw(412) & "," & hraw(413) & "," & hraw(414) & "," & hraw(
                                     415) & ",")
                ' Seven fields, hraw(416) to hraw(422).
                filewriter.WriteLine(hraw(416) & "," & hraw(417) & "," & hraw(418) & "," & hraw(419) & "," & hraw(420) & "," & hraw(
                                     421) & "," & hraw(422) & ",")
                ' Eleven fields, hraw(423) to hraw(433), written back as loaded.
                filewriter.WriteLine(hraw(423) & "," & hraw(424) & "," & hraw(425) & "," & hraw(426) & "," & hraw(427) & "," & hraw(
                                     428) & "," & hraw(429) & "," & hraw(430) & "," & hraw(431) & "," & hraw(432) & "," & hraw(433) & ",")
                filewriter.WriteLine(hraw(434) & "," & hraw(435) & "," & hraw(436) & "," & hraw(437) & ",")
                ' Twelve fields, hraw(438) to hraw(449).
                filewriter.WriteLine(hraw(438) & "," & hraw(439) & "," & hraw(440) & "," & hraw(441) & "," & hraw(442) & "," & hraw(
                                     443) & "," & hraw(444) & "," & hraw(445) & "," & hraw(446) & "," & hraw(447) & "," & hraw(448) & "," & hraw(449) & ",")

                ' Twelve fields, hraw(450) to hraw(461). The next line begins with hraw(462).
                filewriter.WriteLine(hraw(450) & "," & hraw(451) & "," & hraw(452) & "," & hraw(453) & "," & hraw(454) & "," & hraw(
                                     455) & "," & hraw(456) & "," & hraw(457) & "," & hraw(458) & "," & hraw(459) & "," & hraw(460) & "," & hraw(461) & ",")
                ' Zero penalties, or a rate that rounds to zero, is still written as 1, so the
                ' stored value never drops below 1.
                If dummy8 < 1 Then dummy8 = 1
                ' Caps the stored value at 14 however many penalties are entered.
                If dummy8 > 14 Then dummy8 = 14
                ' The computed value takes the slot of hraw(464); the other fields on this line
                ' pass hraw through unchanged.
                filewriter.WriteLine(hraw(462) & "," & hraw(463) & "," & dummy8 & "," & hraw(465) & ",")
                ' This closes the block at hraw(468). Across the whole file, hraw(464), replaced
                ' on the line above, is the only header field written with a value other than the
                ' one loaded.
                filewriter.WriteLine(hraw(466) & "," & hraw(467) & "," & hraw(468) & ",")

                ' The eight line rows hold 5 fields each, 40 in total, filling positions 469 to
                ' 508, which is why the header resumes at hraw(509).
                If OL1name.Text.Length < 2 Then
                    ' Five commas match the five fields of a filled line row.
                    filewriter.WriteLine(",,,,,")
                Else
                    ' Maps the combo index to the stored value as (index - 1) * -1. Index 0 writes
                    ' 1, index 1 writes 0, index 2 writes -1, and no selection (-1) writes 2.
                    ' Reordering the combo items changes every saved value.
                    filewriter.WriteLine(OL1name.Text & "," & (OL1run.SelectedIndex - 1) * -1 & "," & (OL1pass.SelectedIndex - 1) * -1 & "," & OL1notes.Text & "," & OL1exp.Text & ",")
                End If

                ' OL2 to OL8 repeat the OL1 row: name, run value, pass value, notes, exp.
                If OL2name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL2name.Text & "," & (OL2run.SelectedIndex - 1) * -1 & "," & (OL2pass.SelectedIndex - 1) * -1 & "," & OL2notes.Text & "," & OL2exp.Text & ",")

                End If
                If OL3name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL3name.Text & "," & (OL3run.SelectedIndex - 1) * -1 & "," & (OL3pass.SelectedIndex - 1) * -1 & "," & OL3notes.Text & "," & OL3exp.Text & ",")

                End If
                If OL4name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL4name.Text & "," & (OL4run.SelectedIndex - 1) * -1 & "," & (OL4pass.SelectedIndex - 1) * -1 & "," & OL4notes.Text & "," & OL4exp.Text & ",")
                End If
                If OL5name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL5name.Text & "," & (OL5run.SelectedIndex - 1) * -1 & "," & (OL5pass.SelectedIndex - 1) * -1 & "," & OL5notes.Text & "," & OL5exp.Text & ",")
                End If
                If OL6name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL6name.Text & "," & (OL6run.SelectedIndex - 1) * -1 & "," & (OL6pass.SelectedIndex - 1) * -1 & "," & OL6notes.Text & "," & OL6exp.Text & ",")
                End If
                If OL7name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL7name.Text & "," & (OL7run.SelectedIndex - 1) * -1 & "," & (OL7pass.SelectedIndex - 1) * -1 & "," & OL7notes.Text & "," & OL7exp.Text & ",")
                End If
                If OL8name.Text.Length < 2 Then
                    filewriter.WriteLine(",,,,,")
                Else
                    filewriter.WriteLine(OL8name.Text & "," & (OL8run.SelectedIndex - 1) * -1 & "," & (OL8pass.SelectedIndex - 1) * -1 & "," & OL8notes.Text & "," & OL8exp.Text & ",")
                End If


                ' The last line reads hraw(515), so hraw must hold at least 516 entries, indices 0
                ' to 515. A team file that splits into fewer fields fails partway through this
                ' save.
                filewriter.WriteLine(hraw(509) & "," & hraw(510) & "," & hraw(511) & "," & hraw(512) & "," & hraw(513) & ",")
                ' Only hraw(514) and hraw(515) carry values here; the rest of the line is empty
                ' trailing fields.
                filewriter.WriteLine(hraw(514) & "," & hraw(515) & ",,,,,,,,,,,")
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Walks the control tree so that boxes nested inside panels or group boxes are reached as well
    ''' as those placed directly on the form.
    ''' </summary>
    Private Sub ReplaceCommas(parent As System.Windows.Forms.Control)
        ' parent.Controls lists only direct children. Deeper levels are reached by the recursive
        ' call at the end of the loop.
        For Each c As System.Windows.Forms.Control In parent.Controls
            ' A control must be a TextBoxBase and have a name ending in "name" or "notes",
            ' ignoring case. So QB1name and WR3notes qualify, while rating boxes and controls read
            ' through SelectedItem, such as RB1style, are left unchanged.
            If TypeOf c Is System.Windows.Forms.TextBoxBase AndAlso (c.Name.EndsWith("name", StringComparison.OrdinalIgnoreCase) OrElse c.Name.EndsWith("notes", StringComparison.OrdinalIgnoreCase)) Then
                ' Each comma becomes one space, so "a, b" turns into "a  b" with two spaces. The
                ' change shows on the form itself, not only in the saved file.
                c.Text = c.Text.Replace(",", " ")
            End If
            ' Recursion runs for every child, matched or not. A text box usually has no children,
            ' so the call returns straight away.
            ReplaceCommas(c)
        Next
    End Sub

End Class
