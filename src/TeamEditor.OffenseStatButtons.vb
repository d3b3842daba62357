' Fills the team editor's offense and defense player rows with generated values, touching only the
' rows whose checkbox is ticked. OStats_Click handles the QB, RB and WR rows. For each ticked row
' it calls that position's generator and at once copies the shared create* fields into the row's
' text boxes, combo boxes and checkbox. Because every row reads those same fields, each row's
' values come from the generator call just before it. Dnames_Click gives each ticked defense row a
' random name drawn from the firstname and lastname arrays with Dice. Label110 ticks or clears all
' defense checkboxes at once, and the two combined buttons run the names handler first and then
' the stats handler.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles four QB rows, five RB rows and eight WR rows, in that order. A row whose checkbox is
    ''' clear keeps its current values. The create* fields are shared by all rows, so each row's
    ''' values must be read straight after its own generator call. If a later row's call ran before
    ''' an earlier row was read, the earlier row would receive the later row's values.
    ''' </summary>
    Private Sub OStats_Click(sender As Object, e As EventArgs) Handles OStats.Click
        Dim f As Integer = 0
        If QBcheck1.Checked = True Then
            ' Each ticked QB row makes its own QBstatcreate call, so two ticked rows normally get
            ' different values, not copies of one draw.
            QBstatcreate()
            ' The mobility box is not generated: it copies whatever CheckBox4 currently shows, so
            ' every ticked QB row gets the same mobility state in one click.
            QB1mob.Checked = CheckBox4.Checked
            QB1car.Text = createCAR
            QB1exp.Text = createEXP
            ' SelectedItem is matched against the combo box's items, so the list must contain the
            ' value's string form, for example "3" when createTD is 3.
            QB1run.SelectedItem = createTD.ToString
            ' Maps createATT to a letter grade: 0 gives "C" and 1 gives "B". Every other value,
            ' including 2, larger numbers and negatives, falls to Case Else and gives "A".
            Select Case createATT
                Case 0
                    QB1Aud.SelectedItem = "C"
                Case 1
                    QB1Aud.SelectedItem = "B"
                Case Else
                    QB1Aud.SelectedItem = "A"
            End Select
            QB1pass.SelectedItem = createCOM.ToString
            ' Notes are cleared because any text left in them described the player before
            ' regeneration.
            QB1notes.Text = ""
        End If
        ' Same steps as the first QB row, with a fresh generator call so this row's values don't
        ' depend on whether row 1 was ticked.
        If QBcheck2.Checked = True Then
            QBstatcreate()
            QB2mob.Checked = CheckBox4.Checked
            QB2car.Text = createCAR
            QB2exp.Text = createEXP
            QB2run.SelectedItem = createTD.ToString
            Select Case createATT
                Case 0
                    QB2Aud.SelectedItem = "C"
                Case 1
                    QB2Aud.SelectedItem = "B"
                Case Else
                    QB2Aud.SelectedItem = "A"
            End Select
            QB2pass.SelectedItem = createCOM.ToString
            QB2notes.Text = ""
        End If
        If QBcheck3.Checked = True Then
            QBstatcreate()
            QB3mob.Checked = CheckBox4.Checked
            QB3car.Text = createCAR
            QB3exp.Text = createEXP
            QB3run.SelectedItem = createTD.ToString
            Select Case createATT
                Case 0
                    QB3Aud.SelectedItem = "C"
                Case 1
                    QB3Aud.SelectedItem = "B"
                Case Else
                    QB3Aud.SelectedItem = "A"
            End Select
            QB3pass.SelectedItem = createCOM.ToString
            QB3notes.Text = ""
        End If
        If QBcheck4.Checked = True Then
            QBstatcreate()
            QB4mob.Checked = CheckBox4.Checked
            QB4car.Text = createCAR
            QB4exp.Text = createEXP
            QB4run.SelectedItem = createTD.ToString
            Select Case createATT
                Case 0
                    QB4Aud.SelectedItem = "C"
                Case 1
                    QB4Aud.SelectedItem = "B"
                Case Else
                    QB4Aud.SelectedItem = "A"
            End Select
            QB4pass.SelectedItem = createCOM.ToString
            QB4notes.Text = ""
        End If

        If RBcheck1.Checked = True Then
            ' RBstatcreate fills the same shared fields with a different meaning: here createATT
            ' goes to the car box and createTD to the fml box. The field names don't describe what
            ' they hold for this position.
            RBstatcreate()
            RB1car.Text = createATT
            RB1fml.Text = createTD
            ' SelectedIndex must be -1 or a valid item index for the style list; any other value
            ' makes the combo box throw ArgumentOutOfRangeException.
            RB1style.SelectedIndex = createSTYLE
            ' A zero createREC is written as the literal text "0"; any other value is assigned to
            ' Text as it stands.
            If createREC <> 0 Then
                RB1rec.Text = createREC
            Else
                RB1rec.Text = "0"
            End If

            ' The four lists below take string items, so each list must contain the ToString form
            ' of its generated value for the selection to change.
            RB1run.SelectedItem = createCOM.ToString
            RB1kr.SelectedItem = createKRYDS.ToString
            RB1pr.SelectedItem = createPRYDS.ToString
            RB1recrat.SelectedItem = createRECYDS.ToString
            RB1exp.Text = createEXP
            RB1notes.Text = ""
        End If
        ' Second RB row; its own RBstatcreate call overwrites the shared fields that row 1 has
        ' already read.
        If RBcheck2.Checked = True Then
            RBstatcreate()
            RB2car.Text = createATT
            RB2fml.Text = createTD
            RB2style.SelectedIndex = createSTYLE
            If createREC <> 0 Then
                RB2rec.Text = createREC
            Else
                RB2rec.Text = "0"
            End If

            RB2run.SelectedItem = createCOM.ToString
            RB2kr.SelectedItem = createKRYDS.ToString
            RB2pr.SelectedItem = createPRYDS.ToString
            RB2recrat.SelectedItem = createRECYDS.ToString
            RB2exp.Text = createEXP
            RB2notes.Text = ""
        End If
        If RBcheck3.Checked = True Then
            RBstatcreate()
            RB3car.Text = createATT
            RB3fml.Text = createTD
            RB3style.SelectedIndex = createSTYLE
            If createREC <> 0 Then
                RB3rec.Text = createREC
            Else
                RB3rec.Text = "0"
            End If

            RB3run.SelectedItem = createCOM.ToString
            RB3kr.SelectedItem = createKRYDS.ToString
            RB3pr.SelectedItem = createPRYDS.ToString
            RB3recrat.SelectedItem = createRECYDS.ToString
            RB3exp.Text = createEXP
            RB3notes.Text = ""
        End If
        If RBcheck4.Checked = True Then
            RBstatcreate()
            RB4car.Text = createATT
            RB4fml.Text = createTD
            RB4style.SelectedIndex = createSTYLE
            If createREC <> 0 Then
                RB4rec.Text = createREC
            Else
                RB4rec.Text = "0"
            End If

            RB4run.SelectedItem = createCOM.ToString
            RB4kr.SelectedItem = createKRYDS.ToString
            RB4pr.SelectedItem = createPRYDS.ToString
            RB4recrat.SelectedItem = createRECYDS.ToString
            RB4exp.Text = createEXP
            RB4notes.Text = ""
        End If
        ' Fifth and last RB row; after this block the shared fields still hold RB values until
        ' WRstatcreate runs.
        If RBcheck5.Checked = True Then
            RBstatcreate()
            RB5car.Text = createATT
            RB5fml.Text = createTD
            RB5style.SelectedIndex = createSTYLE
            If createREC <> 0 Then
                RB5rec.Text = createREC
            Else
                RB5rec.Text = "0"
            End If

            RB5run.SelectedItem = createCOM.ToString
            RB5kr.SelectedItem = createKRYDS.ToString
            RB5pr.SelectedItem = createPRYDS.ToString
            RB5recrat.SelectedItem = createRECYDS.ToString
            RB5exp.Text = createEXP
            RB5notes.Text = ""
        End If

        If WRcheck1.Checked = True Then
            ' WRstatcreate reuses the shared fields for receivers, so the RB values left from the
            ' block above are replaced before any WR row is written.
            WRstatcreate()
            ' For receivers the zero check is on createATT, the car box, not on createREC as in
            ' the RB rows; createREC is written directly two lines below.
            If createATT <> 0 Then
                WR1car.Text = createATT
            Else
                WR1car.Text = "0"
            End If
            WR1fml.Text = createTD
            WR1style.SelectedIndex = createSTYLE
            ' No zero check here, unlike the RB rows; the value goes to Text directly.
            WR1rec.Text = createREC
            WR1exp.Text = createEXP
            WR1run.SelectedItem = createCOM.ToString
            WR1recrat.SelectedItem = createRECYDS.ToString
            WR1kr.SelectedItem = createKRYDS.ToString
            ' The receiving-rating, kick-return and punt-return lists use string items, like the
            ' RB rows, and the same string-match rule applies.
            WR1pr.SelectedItem = createPRYDS.ToString
            WR1notes.Text = ""
        End If
        ' Second WR row; the same steps repeat for rows 2 to 8 with only the control prefix
        ' changed.
        If WRcheck2.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR2car.Text = createATT
            Else
                WR2car.Text = "0"
            End If
            WR2fml.Text = createTD
            WR2style.SelectedIndex = createSTYLE
            WR2rec.Text = createREC
            WR2exp.Text = createEXP
            WR2run.SelectedItem = createCOM.ToString
            WR2recrat.SelectedItem = createRECYDS.ToString
            WR2kr.SelectedItem = createKRYDS.ToString
            WR2pr.SelectedItem = createPRYDS.ToString
            WR2notes.Text = ""
        End If
        If WRcheck3.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR3car.Text = createATT
            Else
                WR3car.Text = "0"
            End If
            WR3fml.Text = createTD
            WR3style.SelectedIndex = createSTYLE
            WR3rec.Text = createREC
            WR3exp.Text = createEXP
            WR3run.SelectedItem = createCOM.ToString
            WR3recrat.SelectedItem = createRECYDS.ToString
            WR3kr.SelectedItem = createKRYDS.ToString
            WR3pr.SelectedItem = createPRYDS.ToString
            WR3notes.Text = ""
        End If
        If WRcheck4.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR4car.Text = createATT
            Else
                WR4car.Text = "0"
            End If
            WR4fml.Text = createTD
            WR4style.SelectedIndex = createSTYLE
            WR4rec.Text = createREC
            WR4exp.Text = createEXP
            WR4run.SelectedItem = createCOM.ToString
            WR4recrat.SelectedItem = createRECYDS.ToString
            WR4kr.SelectedItem = createKRYDS.ToString
            WR4pr.SelectedItem = createPRYDS.ToString
            WR4notes.Text = ""
        End If
        If WRcheck5.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR5car.Text = createATT
            Else
                WR5car.Text = "0"
            End If
            WR5fml.Text = createTD
            WR5style.SelectedIndex = createSTYLE
            WR5rec.Text = createREC
            WR5exp.Text = createEXP
            WR5run.SelectedItem = createCOM.ToString
            WR5recrat.SelectedItem = createRECYDS.ToString
            WR5kr.SelectedItem = createKRYDS.ToString
            WR5pr.SelectedItem = createPRYDS.ToString
            WR5notes.Text = ""
        End If
        If WRcheck6.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR6car.Text = createATT
            Else
                WR6car.Text = "0"
            End If
            WR6fml.Text = createTD
            WR6style.SelectedIndex = createSTYLE
            WR6rec.Text = createREC
            WR6exp.Text = createEXP
            WR6run.SelectedItem = createCOM.ToString
            WR6recrat.SelectedItem = createRECYDS.ToString
            WR6kr.SelectedItem = createKRYDS.ToString
            WR6pr.SelectedItem = createPRYDS.ToString
            WR6notes.Text = ""
        End If
        If WRcheck7.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR7car.Text = createATT
            Else
                WR7car.Text = "0"
            End If
            WR7fml.Text = createTD
            WR7style.SelectedIndex = createSTYLE
            WR7rec.Text = createREC
            WR7exp.Text = createEXP
            WR7run.SelectedItem = createCOM.ToString
            WR7recrat.SelectedItem = createRECYDS.ToString
            WR7kr.SelectedItem = createKRYDS.ToString
            WR7pr.SelectedItem = createPRYDS.ToString
            WR7notes.Text = ""
        End If
        ' Eighth and last WR row. Rows are filled in a fixed order, so adding a row means adding a
        ' block whose read follows its own generator call.
        If WRcheck8.Checked = True Then
            WRstatcreate()
            If createATT <> 0 Then
                WR8car.Text = createATT
            Else
                WR8car.Text = "0"
            End If
            WR8fml.Text = createTD
            WR8style.SelectedIndex = createSTYLE
            WR8rec.Text = createREC
            WR8exp.Text = createEXP
            WR8run.SelectedItem = createCOM.ToString
            WR8recrat.SelectedItem = createRECYDS.ToString
            WR8kr.SelectedItem = createKRYDS.ToString
            WR8pr.SelectedItem = createPRYDS.ToString
            WR8notes.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs the names handler first and then the stats handler, passing Nothing for sender and e.
    ''' The stats handler shown above reads neither argument. Each handler checks its own row
    ''' checkboxes, so names and stats go to the same rows only when those boxes match.
    ''' </summary>
    Private Sub ONamesandStats_Click(sender As Object, e As EventArgs) Handles ONamesandStats.Click
        ONames_Click(Nothing, Nothing)
        OStats_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Toggles all eighteen defense checkboxes (six each of DB, LB and DL) as one group.
    ''' Dcreatechecked remembers what the last click did, not what the boxes show now. If the user
    ''' ticked a few boxes after a clear-all, the next click still ticks all of them.
    ''' </summary>
    Private Sub Label110_Click(sender As Object, e As EventArgs) Handles Label110.Click
        ' While the flag is False the click ticks every box and sets the flag, so the next click
        ' takes the Else branch and clears them all.
        If Dcreatechecked = False Then
            Dcreatechecked = True
            DBcheck1.Checked = True
            DBcheck2.Checked = True
            DBcheck3.Checked = True
            DBcheck4.Checked = True
            DBcheck5.Checked = True
            DBcheck6.Checked = True
            LBcheck1.Checked = True
            LBcheck2.Checked = True
            LBcheck3.Checked = True
            LBcheck4.Checked = True
            LBcheck5.Checked = True
            LBcheck6.Checked = True
            DLcheck1.Checked = True
            DLcheck2.Checked = True
            DLcheck3.Checked = True
            DLcheck4.Checked = True
            DLcheck5.Checked = True
            DLcheck6.Checked = True
        Else
            Dcreatechecked = False
            DBcheck1.Checked = False
            DBcheck2.Checked = False
            DBcheck3.Checked = False
            DBcheck4.Checked = False
            DBcheck5.Checked = False
            DBcheck6.Checked = False
            LBcheck1.Checked = False
            LBcheck2.Checked = False
            LBcheck3.Checked = False
            LBcheck4.Checked = False
            LBcheck5.Checked = False
            LBcheck6.Checked = False
            DLcheck1.Checked = False
            DLcheck2.Checked = False
            DLcheck3.Checked = False
            DLcheck4.Checked = False
            DLcheck5.Checked = False
            DLcheck6.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Gives each ticked defense row (six DB, six LB and six DL) a name built from a random first
    ''' name, a space and a random last name. Unticked rows keep their names. Rows and draws are
    ''' independent and nothing checks for repeats, so two rows can get the same name.
    ''' </summary>
    Private Sub Dnames_Click(sender As Object, e As EventArgs) Handles Dnames.Click
        If DBcheck1.Checked = True Then
            ' Random.Next excludes its upper bound and each list needs an entry to draw, so firstnameCount
            ' and LN must each be at least 1. The first and last names use separate draws.
            DB1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            ' Dice.Next(1, 51) returns 1 to 50, so matching 25 happens on average once in 50 rows
            ' (2%). When it does, " Jr" is appended after the last name.
            If Dice.Next(1, 51) = 25 Then
                DB1name.Text = DB1name.Text + " Jr"
            End If
        End If
        ' Same draw as the first DB row; each row uses three new Dice calls (first name, last
        ' name, suffix), so the sequence shifts with the number of ticked rows.
        If DBcheck2.Checked = True Then
            DB2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB2name.Text = DB2name.Text + " Jr"
            End If
        End If
        If DBcheck3.Checked = True Then
            DB3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB3name.Text = DB3name.Text + " Jr"
            End If
        End If
        If DBcheck4.Checked = True Then
            DB4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB4name.Text = DB4name.Text + " Jr"
            End If
        End If
        If DBcheck5.Checked = True Then
            DB5name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB5name.Text = DB5name.Text + " Jr"
            End If
        End If
        If DBcheck6.Checked = True Then
            DB6name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB6name.Text = DB6name.Text + " Jr"
            End If
        End If
        ' Linebacker rows use the same name arrays and the same 1-in-50 suffix chance as the DB
        ' rows.
        If LBcheck1.Checked = True Then
            LB1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB1name.Text = LB1name.Text + " Jr"
            End If
        End If
        If LBcheck2.Checked = True Then
            LB2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB2name.Text = LB2name.Text + " Jr"
            End If
        End If
        If LBcheck3.Checked = True Then
            LB3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB3name.Text = LB3name.Text + " Jr"
            End If
        End If
        If LBcheck4.Checked = True Then
            LB4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB4name.Text = LB4name.Text + " Jr"
            End If
        End If
        If LBcheck5.Checked = True Then
            LB5name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB5name.Text = LB5name.Text + " Jr"
            End If
        End If
        If LBcheck6.Checked = True Then
            LB6name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB6name.Text = LB6name.Text + " Jr"
            End If
        End If
        ' DL rows follow the same pattern; these six are the last of the eighteen controlled by
        ' the Label110 toggle.
        If DLcheck1.Checked = True Then
            DL1name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL1name.Text = DL1name.Text + " Jr"
            End If
        End If
        If DLcheck2.Checked = True Then
            DL2name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL2name.Text = DL2name.Text + " Jr"
            End If
        End If
        If DLcheck3.Checked = True Then
            DL3name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL3name.Text = DL3name.Text + " Jr"
            End If
        End If
        If DLcheck4.Checked = True Then
            DL4name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL4name.Text = DL4name.Text + " Jr"
            End If
        End If
        If DLcheck5.Checked = True Then
            DL5name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL5name.Text = DL5name.Text + " Jr"
            End If
        End If
        If DLcheck6.Checked = True Then
            DL6name.Text = firstname(Dice.Next(0, firstnameCount)) + " " + lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL6name.Text = DL6name.Text + " Jr"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Names are written before stats, in the same order as the offense combined button.
    ''' Dstats_Click is called with Nothing for sender and e, so it must not rely on them.
    ''' </summary>
    Private Sub Dnamesandstats_Click(sender As Object, e As EventArgs) Handles Dnamesandstats.Click
        Dnames_Click(Nothing, Nothing)
        Dstats_Click(Nothing, Nothing)
    End Sub
End Class
