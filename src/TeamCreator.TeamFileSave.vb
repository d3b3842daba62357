Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes this form instance to RandomNames, so that routine gets the form itself rather than
    ''' any single control or value.
    ''' </summary>
    Private Sub ONames_Click(sender As Object, e As EventArgs) Handles ONames.Click
        RandomNames(Me)
    End Sub

    ''' <summary>
    ''' Clicking this label passes the form to CheckAllOffense and does nothing else.
    ''' </summary>
    Private Sub Label109_Click(sender As Object, e As EventArgs) Handles Label109.Click
        CheckAllOffense(Me)
    End Sub

    ''' <summary>
    ''' One player row of the team file. A name shorter than two characters counts as no player,
    ''' and the row is written as "count" empty fields so every later field keeps its place.
    ''' </summary>
    Function TeamRow(ByVal name As String, ByVal count As Integer, ByVal ParamArray fields() As Object) As String
        ' An empty name and a one-character name both produce the blank row. For example, a count
        ' of 8 returns eight commas. In every call in the save routine below, count is one more
        ' than the number of values passed in fields, which is the name plus each field. A name of
        ' Nothing would throw on Length.
        If name.Length < 2 Then Return New String(","c, count)
        ' Commas inside a name become spaces, so the name stays a single field; for example,
        ' "Smith, Jr" becomes "Smith  Jr". The other fields go to TeamLine unchanged.
        Return name.Replace(",", " ") & "," & TeamLine(fields)
    End Function

    ''' <summary>
    ''' Saves the team in the comma-separated layout the framework loader reads back by index:
    ''' colours and helmets 0-27, player rows 28-405, coaching, starters, stadium and weather
    ''' 406-468, the line 469-508, line starters 509-513, level and season length 514-515.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFileDialog1.Filter = "PELNORIX Team files (*.pelnorix)|*.pelnorix"
        ' The dialog opens with the team name as the proposed file name, so the user only has to
        ' confirm or edit it.
        SaveFileDialog1.FileName = Teamname.Text
        ' Cancelling or closing the dialog returns before any file is opened, so an existing file
        ' is left as it was.
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' "flip" marks the side drawn as the mirror of the other (Flipper 1 mirrors the visitor,
        ' 0 the home helmet). Built-in helmets are stored as resource names, the home one with
        ' the "R" of its mirrored image; helmets from files by file name only.
        Dim vhelmet As String = "flip"
        Dim hhelmet As String = "flip"
        ' Flipper index 0 writes a visitor helmet name and leaves the home helmet as "flip". Index
        ' 1 does the reverse. Any other index, including -1 for no selection, writes both names
        ' and no "flip".
        If Flipper.SelectedIndex <> 1 Then
            ' Spaces are stripped from the chosen item, so an item "Blue Hawk" is stored as
            ' "My.Resources.BlueHawk". For a helmet loaded from disk, only the file name of
            ' vhelmetload is kept and its folder is dropped.
            If PreloadHelmet.Checked Then vhelmet = "My.Resources." & Replace(VhelmetPL.SelectedItem, " ", "") Else vhelmet = System.IO.Path.GetFileName(vhelmetload)
        End If
        If Flipper.SelectedIndex <> 0 Then
            ' The home side uses the same scheme with "R" appended after the space-free resource
            ' name, for example "My.Resources.BlueHawkR".
            If PreloadHelmet.Checked Then hhelmet = "My.Resources." & Replace(HhelmetPL.SelectedItem, " ", "") & "R" Else hhelmet = System.IO.Path.GetFileName(hhelmetload)
        End If
        ' The January temperature also carries the roof: 1000 for a dome, 2000 added for a
        ' retractable roof.
        Dim jan As String = JANTedit.Text
        ' A dome replaces the typed January temperature outright, so that value is not saved.
        If isadome.Checked Then jan = "1000"
        ' This test runs after the dome check, so when both boxes are ticked the retractable value
        ' wins. For example, 35 in the January box is saved as 2035. CInt throws on non-numeric
        ' text, and that happens before the file is opened.
        If isretractable.Checked Then jan = CStr(2000 + CInt(JANTedit.Text))
        ' False overwrites any existing file instead of appending to it. The Using block closes
        ' the writer when it is left, including when a later line throws, and the lines already
        ' written stay in the file.
        Using w As New System.IO.StreamWriter(SaveFileDialog1.FileName, False)
            ' The first written line holds the team name, then the red, green and blue of the name
            ' background and of the name foreground.
            w.WriteLine(TeamLine(Teamname.Text, namebackR.Text, namebackG.Text, namebackB.Text, nameforeR.Text, nameforeG.Text, nameforeB.Text))
            w.WriteLine(TeamLine(roadbackr.Text, roadbackg.Text, roadbackb.Text, roadforer.Text, roadforeg.Text, roadforeb.Text))
            w.WriteLine(TeamLine(Homebackr.Text, Homebackg.Text, Homebackb.Text, Homeforer.Text, Homeforeg.Text, Homeforeb.Text))
            ' "X" in place of the third back red means the team has no third colour.
            w.WriteLine(TeamLine(If(Check3rd.Checked, ThirdbackR.Text, "X"), ThirdbackG.Text, ThirdbackB.Text, thirdforer.Text, thirdforeG.Text, ThirdforeB.Text))
            ' The abbreviation follows the two helmet values. With this line, the first five lines
            ' hold 7 + 6 + 6 + 6 + 3 = 28 values, the indices 0-27 in the summary.
            w.WriteLine(TeamLine(vhelmet, hhelmet, Teamabb.Text))
            ' Player rows start at index 28. A QB row holds 8 values, an RB or WR row 11, a KR row
            ' 5, a K or DB row 9, and an LB or DL row 7. The 4 QB, 5 RB, 8 WR, 4 KR and 5 K rows,
            ' plus 6 rows each of DB, LB and DL, give 378 values, indices 28-405. The mobility box
            ' is written as 1 or 0.
            w.WriteLine(TeamRow(QB1name.Text, 8, QB1passrating.Text, QB1aud.Text, QB1runrating.Text, QB1car.Text, If(QB1mob.Checked, 1, 0), QB1notes.Text, QB1exp.Text))
            w.WriteLine(TeamRow(QB2name.Text, 8, QB2passrating.Text, QB2aud.Text, QB2runrating.Text, QB2car.Text, If(QB2mob.Checked, 1, 0), QB2notes.Text, QB2exp.Text))
            w.WriteLine(TeamRow(QB3name.Text, 8, QB3passrating.Text, QB3aud.Text, QB3runrating.Text, QB3car.Text, If(QB3mob.Checked, 1, 0), QB3notes.Text, QB3exp.Text))
            w.WriteLine(TeamRow(QB4name.Text, 8, QB4passrating.Text, QB4aud.Text, QB4runrating.Text, QB4car.Text, If(QB4mob.Checked, 1, 0), QB4notes.Text, QB4exp.Text))
            ' The style value is the combobox's SelectedItem object, so a box with no selection
            ' passes Nothing to TeamLine.
            w.WriteLine(TeamRow(RB1name.Text, 11, RB1runrating.Text, RB1fml.Text, RB1style.SelectedItem, RB1car.Text, RB1recrating.Text, RB1rec.Text, RB1KRrating.Text, RB1PRrating.Text, RB1notes.Text, RB1exp.Text))
            w.WriteLine(TeamRow(RB2name.Text, 11, RB2runrating.Text, RB2fml.Text, RB2style.SelectedItem, RB2car.Text, RB2recrating.Text, RB2rec.Text, RB2KRrating.Text, RB2PRrating.Text, RB2notes.Text, RB2exp.Text))
            w.WriteLine(TeamRow(RB3name.Text, 11, RB3runrating.Text, RB3fml.Text, RB3style.SelectedItem, RB3car.Text, RB3recrating.Text, RB3rec.Text, RB3KRrating.Text, RB3PRrating.Text, RB3notes.Text, RB3exp.Text))
            w.WriteLine(TeamRow(RB4name.Text, 11, RB4runrating.Text, RB4fml.Text, RB4style.SelectedItem, RB4car.Text, RB4recrating.Text, RB4rec.Text, RB4KRrating.Text, RB4PRrating.Text, RB4notes.Text, RB4exp.Text))
            w.WriteLine(TeamRow(RB5name.Text, 11, RB5runrating.Text, RB5fml.Text, RB5style.SelectedItem, RB5car.Text, RB5recrating.Text, RB5rec.Text, RB5KRrating.Text, RB5PRrating.Text, RB5notes.Text, RB5exp.Text))
            ' WR rows use exactly the RB layout, value for value, so both read back with the same
            ' offsets.
            w.WriteLine(TeamRow(WR1name.Text, 11, WR1runrating.Text, WR1fml.Text, WR1style.SelectedItem, WR1car.Text, WR1recrating.Text, WR1rec.Text, WR1KRrating.Text, WR1PRrating.Text, WR1notes.Text, WR1exp.Text))
            w.WriteLine(TeamRow(WR2name.Text, 11, WR2runrating.Text, WR2fml.Text, WR2style.SelectedItem, WR2car.Text, WR2recrating.Text, WR2rec.Text, WR2KRrating.Text, WR2PRrating.Text, WR2notes.Text, WR2exp.Text))
            w.WriteLine(TeamRow(WR3name.Text, 11, WR3runrating.Text, WR3fml.Text, WR3style.SelectedItem, WR3car.Text, WR3recrating.Text, WR3rec.Text, WR3KRrating.Text, WR3PRrating.Text, WR3notes.Text, WR3exp.Text))
            w.WriteLine(TeamRow(WR4name.Text, 11, WR4runrating.Text, WR4fml.Text, WR4style.SelectedItem, WR4car.Text, WR4recrating.Text, WR4rec.Text, WR4KRrating.Text, WR4PRrating.Text, WR4notes.Text, WR4exp.Text))
            w.WriteLine(TeamRow(WR5name.Text, 11, WR5runrating.Text, WR5fml.Text, WR5style.SelectedItem, WR5car.Text, WR5recrating.Text, WR5rec.Text, WR5KRrating.Text, WR5PRrating.Text, WR5notes.Text, WR5exp.Text))
            w.WriteLine(TeamRow(WR6name.Text, 11, WR6runrating.Text, WR6fml.Text, WR6style.SelectedItem, WR6car.Text, WR6recrating.Text, WR6rec.Text, WR6KRrating.Text, WR6PRrating.Text, WR6notes.Text, WR6exp.Text))
            w.WriteLine(TeamRow(WR7name.Text, 11, WR7runrating.Text, WR7fml.Text, WR7style.SelectedItem, WR7car.Text, WR7recrating.Text, WR7rec.Text, WR7KRrating.Text, WR7PRrating.Text, WR7notes.Text, WR7exp.Text))
            w.WriteLine(TeamRow(WR8name.Text, 11, WR8runrating.Text, WR8fml.Text, WR8style.SelectedItem, WR8car.Text, WR8recrating.Text, WR8rec.Text, WR8KRrating.Text, WR8PRrating.Text, WR8notes.Text, WR8exp.Text))
            w.WriteLine(TeamRow(KR1name.Text, 5, KR1KRrating.Text, KR1PRrating.Text, KR1notes.Text, KR1exp.Text))
            w.WriteLine(TeamRow(KR2name.Text, 5, KR2KRrating.Text, KR2PRrating.Text, KR2notes.Text, KR2exp.Text))
            w.WriteLine(TeamRow(KR3name.Text, 5, KR3KRrating.Text, KR3PRrating.Text, KR3notes.Text, KR3exp.Text))
            w.WriteLine(TeamRow(KR4name.Text, 5, KR4KRrating.Text, KR4PRrating.Text, KR4notes.Text, KR4exp.Text))
            w.WriteLine(TeamRow(K1name.Text, 9, K1Prating.Text, K1shortrating.Text, K1midrating.Text, K1longrating.Text, K1lg.Text, K1tb.Text, K1notes.Text, K1exp.Text))
            w.WriteLine(TeamRow(K2name.Text, 9, K2Prating.Text, K2shortrating.Text, K2midrating.Text, K2longrating.Text, K2lg.Text, K2tb.Text, K2notes.Text, K2exp.Text))
            w.WriteLine(TeamRow(K3name.Text, 9, K3Prating.Text, K3shortrating.Text, K3midrating.Text, K3longrating.Text, K3lg.Text, K3tb.Text, K3notes.Text, K3exp.Text))
            w.WriteLine(TeamRow(K4name.Text, 9, K4Prating.Text, K4shortrating.Text, K4midrating.Text, K4longrating.Text, K4lg.Text, K4tb.Text, K4notes.Text, K4exp.Text))
            w.WriteLine(TeamRow(K5name.Text, 9, K5Prating.Text, K5shortrating.Text, K5midrating.Text, K5longrating.Text, K5lg.Text, K5tb.Text, K5notes.Text, K5exp.Text))
            w.WriteLine(TeamRow(DB1name.Text, 9, DB1INTrating.Text, DB1TFLrating.Text, DB1SKrating.Text, DB1tkl.Text, DB1KRrating.Text, DB1PRrating.Text, DB1notes.Text, DB1exp.Text))
            w.WriteLine(TeamRow(DB2name.Text, 9, DB2INTrating.Text, DB2TFLrating.Text, DB2SKrating.Text, DB2tkl.Text, DB2KRrating.Text, DB2PRrating.Text, DB2notes.Text, DB2exp.Text))
            w.WriteLine(TeamRow(DB3name.Text, 9, DB3INTrating.Text, DB3TFLrating.Text, DB3SKrating.Text, DB3tkl.Text, DB3KRrating.Text, DB3PRrating.Text, DB3notes.Text, DB3exp.Text))
            w.WriteLine(TeamRow(DB4name.Text, 9, DB4INTrating.Text, DB4TFLrating.Text, DB4SKrating.Text, DB4tkl.Text, DB4KRrating.Text, DB4PRrating.Text, DB4notes.Text, DB4exp.Text))
            w.WriteLine(TeamRow(DB5name.Text, 9, DB5INTrating.Text, DB5TFLrating.Text, DB5SKrating.Text, DB5tkl.Text, DB5KRrating.Text, DB5PRrating.Text, DB5notes.Text, DB5exp.Text))
            w.WriteLine(TeamRow(DB6name.Text, 9, DB6INTrating.Text, DB6TFLrating.Text, DB6SKrating.Text, DB6tkl.Text, DB6KRrating.Text, DB6PRrating.Text, DB6notes.Text, DB6exp.Text))
            w.WriteLine(TeamRow(LB1name.Text, 7, LB1INTrating.Text, LB1TFLrating.Text, LB1SKrating.Text, LB1tkl.Text, LB1notes.Text, LB1exp.Text))
            w.WriteLine(TeamRow(LB2name.Text, 7, LB2INTrating.Text, LB2TFLrating.Text, LB2SKrating.Text, LB2tkl.Text, LB2notes.Text, LB2exp.Text))
            w.WriteLine(TeamRow(LB3name.Text, 7, LB3INTrating.Text, LB3TFLrating.Text, LB3SKrating.Text, LB3tkl.Text, LB3notes.Text, LB3exp.Text))
            w.WriteLine(TeamRow(LB4name.Text, 7, LB4INTrating.Text, LB4TFLrating.Text, LB4SKrating.Text, LB4tkl.Text, LB4notes.Text, LB4exp.Text))
            w.WriteLine(TeamRow(LB5name.Text, 7, LB5INTrating.Text, LB5TFLrating.Text, LB5SKrating.Text, LB5tkl.Text, LB5notes.Text, LB5exp.Text))
            w.WriteLine(TeamRow(LB6name.Text, 7, LB6INTrating.Text, LB6TFLrating.Text, LB6SKrating.Text, LB6tkl.Text, LB6notes.Text, LB6exp.Text))
            w.WriteLine(TeamRow(DL1name.Text, 7, DL1INTrating.Text, DL1TFLrating.Text, DL1SKrating.Text, DL1tkl.Text, DL1notes.Text, DL1exp.Text))
            w.WriteLine(TeamRow(DL2name.Text, 7, DL2INTrating.Text, DL2TFLrating.Text, DL2SKrating.Text, DL2TKL.Text, DL2notes.Text, DL2exp.Text))
            w.WriteLine(TeamRow(DL3name.Text, 7, DL3INTrating.Text, DL3TFLrating.Text, DL3SKrating.Text, DL3tkl.Text, DL3notes.Text, DL3exp.Text))
            w.WriteLine(TeamRow(DL4name.Text, 7, DL4INTrating.Text, DL4TFLrating.Text, DL4SKrating.Text, DL4tkl.Text, DL4notes.Text, DL4exp.Text))
            w.WriteLine(TeamRow(DL5name.Text, 7, DL5INTrating.Text, DL5TFLrating.Text, DL5SKrating.Text, DL5tkl.Text, DL5notes.Text, DL5exp.Text))
            w.WriteLine(TeamRow(DL6name.Text, 7, DL6INTrating.Text, DL6TFLrating.Text, DL6SKrating.Text, DL6tkl.Text, DL6notes.Text, DL6exp.Text))
            ' Offensive style 2 (run heavy) down to -2 (pass heavy); the fourth front-seven
            ' starter is a lineman in the 4-3 and a linebacker otherwise.
            w.WriteLine(TeamLine(Coachname.Text, 2 - offpstyle.SelectedIndex, defpstyle.SelectedItem, Choose(blitzstyle.SelectedIndex + 1, "High", "Mid", "Low")))
            w.WriteLine(TeamLine(QBstarter1.Text, RBstarter1.Text, RBstarter2.Text, WRstarter1.Text, WRstarter2.Text, WRstarter3.Text, Pstarter1.Text, Kstarter1.Text, KOSstarter1.Text, KRstarter1.Text, KRstarter2.Text, PRstarter1.Text, PRstarter2.Text))
            ' Index 1 of defpstyle writes DLstarter4 as the eleventh value. Every other index,
            ' including -1 for no selection, writes LBstarter4.
            w.WriteLine(TeamLine(DBstarter1.Text, DBstarter2.Text, DBstarter3.Text, DBstarter4.Text, LBstarter1.Text, LBstarter2.Text, LBstarter3.Text, DLstarter1.Text, DLstarter2.Text, DLstarter3.Text, If(defpstyle.SelectedIndex = 1, DLstarter4.Text, LBstarter4.Text)))
            w.WriteLine(TeamLine(citynameload.Text, Stadiumnameload.Text, Attendance.Text, Capacity.Text))
            ' The first monthly value is the adjusted January value worked out above, not the raw
            ' box text.
            w.WriteLine(TeamLine(jan, FEBTedit.Text, MARTedit.Text, APRTedit.Text, MAYTedit.Text, JUNTedit.Text, JULTedit.Text, AUGTedit.Text, SEPTedit.Text, OCTTedit.Text, NOVTedit.Text, DECTedit.Text))
            w.WriteLine(TeamLine(JANRedit.Text, FEBRedit.Text, MARRedit.Text, APRRedit.Text, MAYRedit.Text, JUNRedit.Text, JULRedit.Text, AUGRedit.Text, SEPRedit.Text, OCTRedit.Text, NOVRedit.Text, DECRedit.Text))
            ' The two check boxes are stored as 1 or 0, and PenPG contributes its selected item
            ' object.
            w.WriteLine(TeamLine(If(windy.Checked, 1, 0), If(CheckBox3.Checked, 1, 0), PenPG.SelectedItem, TextBox59.Text, accentR.Text, accentG.Text, accentB.Text))
            ' Line run and pass are stored as 1 (Positive), 0 (Neutral) or -1 (Negative).
            w.WriteLine(TeamRow(OL1name.Text, 5, (OL1run.SelectedIndex - 1) * -1, (OL1pass.SelectedIndex - 1) * -1, OL1notes.Text, OL1exp.Text))
            w.WriteLine(TeamRow(OL2name.Text, 5, (OL2run.SelectedIndex - 1) * -1, (OL2pass.SelectedIndex - 1) * -1, OL2notes.Text, OL2exp.Text))
            w.WriteLine(TeamRow(OL3name.Text, 5, (OL3run.SelectedIndex - 1) * -1, (OL3pass.SelectedIndex - 1) * -1, OL3notes.Text, OL3exp.Text))
            w.WriteLine(TeamRow(OL4name.Text, 5, (OL4run.SelectedIndex - 1) * -1, (OL4pass.SelectedIndex - 1) * -1, OL4notes.Text, OL4exp.Text))
            w.WriteLine(TeamRow(OL5name.Text, 5, (OL5run.SelectedIndex - 1) * -1, (OL5pass.SelectedIndex - 1) * -1, OL5notes.Text, OL5exp.Text))
            w.WriteLine(TeamRow(OL6name.Text, 5, (OL6run.SelectedIndex - 1) * -1, (OL6pass.SelectedIndex - 1) * -1, OL6notes.Text, OL6exp.Text))
            w.WriteLine(TeamRow(OL7name.Text, 5, (OL7run.SelectedIndex - 1) * -1, (OL7pass.SelectedIndex - 1) * -1, OL7notes.Text, OL7exp.Text))
            w.WriteLine(TeamRow(OL8name.Text, 5, (OL8run.SelectedIndex - 1) * -1, (OL8pass.SelectedIndex - 1) * -1, OL8notes.Text, OL8exp.Text))
            ' The five line starters fill indices 509-513. They follow the eight OL rows of 5
            ' values each, which fill 469-508.
            w.WriteLine(TeamLine(OLstarter1.Text, OLstarter2.Text, OLstarter3.Text, OLstarter4.Text, OLstarter5.Text))
            ' Level is stored by its index and season length by its item. The eleven trailing
            ' commas pad the line to 13 values. String.Join writes a missing SeasonLength item as
            ' an empty value.
            w.WriteLine(String.Join(",", Level.SelectedIndex, SeasonLength.SelectedItem) & ",,,,,,,,,,,")
        End Using
    End Sub

End Class
