' Fills the offensive stat boxes on the TeamCreator form for every player slot whose check box is
' ticked, and toggles all the defensive slot check boxes from a label. For each ticked slot, the
' handler calls that position's generator (QBstatcreate, RBstatcreate or WRstatcreate), which
' leaves its results in shared class-level create fields. It then copies those fields into that
' slot's controls before the next slot's call overwrites them. Because the fields are shared, each
' copy must follow its own generator call directly. A combined button runs the name handler first
' and then the stat handler.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slots are visited in a fixed order: quarterbacks 1 to 4, running backs 1 to 5, then
    ''' receivers 1 to 8. A slot whose check box is clear is skipped and keeps the text it already
    ''' shows. For example, ticking only QBcheck1 and QBcheck3 runs QBstatcreate twice and leaves
    ''' QB2 and QB4 unchanged. The handler never reads sender or e, which is why the combined button
    ''' can call it with Nothing.
    ''' </summary>
    Private Sub OStats_Click(sender As System.Object, e As System.EventArgs) Handles OStats.Click

        Dim f = 0

        ' Each quarterback slot gets its own QBstatcreate call, so two ticked slots receive
        ' separate results rather than one shared set; the create values are assigned straight to
        ' Text, relying on implicit conversion where they are not strings.
        If QBcheck1.Checked = True Then
            QBstatcreate()
            QB1att.Text = createATT
            QB1comp.Text = createCOM
            QB1td.Text = createTD
            QB1int.Text = createINT
            ' The mobility flag is taken from CheckBox4 instead of from a create field, so each
            ' checked quarterback gets whatever state CheckBox4 holds after QBstatcreate has run.
            QB1mob.Checked = CheckBox4.Checked
            QB1car.Text = createCAR
            QB1caryds.Text = createCARYDS
            QB1exp.Text = createEXP
        End If
        If QBcheck2.Checked = True Then
            QBstatcreate()
            QB2att.Text = createATT
            QB2comp.Text = createCOM
            QB2td.Text = createTD
            QB2int.Text = createINT
            QB2mob.Checked = CheckBox4.Checked
            QB2car.Text = createCAR
            QB2caryds.Text = createCARYDS
            QB2exp.Text = createEXP
        End If
        If QBcheck3.Checked = True Then
            QBstatcreate()
            QB3att.Text = createATT
            QB3comp.Text = createCOM
            QB3td.Text = createTD
            QB3int.Text = createINT
            QB3mob.Checked = CheckBox4.Checked
            QB3car.Text = createCAR
            QB3caryds.Text = createCARYDS
            QB3exp.Text = createEXP
        End If
        If QBcheck4.Checked = True Then
            QBstatcreate()
            QB4att.Text = createATT
            QB4comp.Text = createCOM
            QB4td.Text = createTD
            QB4int.Text = createINT
            QB4mob.Checked = CheckBox4.Checked
            QB4car.Text = createCAR
            QB4caryds.Text = createCARYDS
            QB4exp.Text = createEXP
        End If

        ' Running back slots reuse the same shared create fields with a different mapping:
        ' createATT goes to the car box, createCOM to yds and createTD to fml, so a field's name
        ' does not match the box it feeds here.
        If RBcheck1.Checked = True Then
            RBstatcreate()
            RB1car.Text = createATT
            RB1yds.Text = createCOM
            RB1fml.Text = createTD
            ' SelectedIndex must be -1 or a valid item index of the style combo box; a createSTYLE
            ' value outside that range makes this assignment throw ArgumentOutOfRangeException.
            RB1style.SelectedIndex = createSTYLE
            ' createREC is tested as a Boolean, so a value that converts to False, such as zero,
            ' takes the Else branch; the receptions box then reads "0" while the yards box is
            ' blanked.
            If createREC Then
                RB1rec.Text = createREC
                RB1ryds.Text = createRECYDS
            Else
                RB1rec.Text = "0"
                RB1ryds.Text = ""
            End If
            ' Punt and kick returns follow the same pattern, but when their count converts to
            ' False both boxes are left empty rather than showing "0".
            If createPR Then
                RB1pr.Text = createPR
                RB1pryds.Text = createPRYDS
            Else
                RB1pr.Text = ""
                RB1pryds.Text = ""
            End If
            If createKR Then
                RB1kr.Text = createKR
                RB1kryds.Text = createKRYDS
            Else
                RB1kr.Text = ""
                RB1kryds.Text = ""
            End If
            ' createEXP is written last and unconditionally, so every checked running back gets it
            ' even when all three optional groups were blanked.
            RB1exp.Text = createEXP
        End If
        ' Slots 2 to 5 repeat slot 1 exactly with their own controls; a change to the mapping has
        ' to be made in all five blocks to keep the slots consistent.
        If RBcheck2.Checked = True Then
            RBstatcreate()
            RB2car.Text = createATT
            RB2yds.Text = createCOM
            RB2fml.Text = createTD
            RB2style.SelectedIndex = createSTYLE
            If createREC Then
                RB2rec.Text = createREC
                RB2ryds.Text = createRECYDS
            Else
                RB2rec.Text = "0"
                RB2ryds.Text = ""
            End If
            If createPR Then
                RB2pr.Text = createPR
                RB2pryds.Text = createPRYDS
            Else
                RB2pr.Text = ""
                RB2pryds.Text = ""
            End If
            If createKR Then
                RB2kr.Text = createKR
                RB2kryds.Text = createKRYDS
            Else
                RB2kr.Text = ""
                RB2kryds.Text = ""
            End If
            RB2exp.Text = createEXP
        End If
        If RBcheck3.Checked = True Then
            RBstatcreate()
            RB3car.Text = createATT
            RB3yds.Text = createCOM
            RB3fml.Text = createTD
            RB3style.SelectedIndex = createSTYLE
            If createREC Then
                RB3rec.Text = createREC
                RB3ryds.Text = createRECYDS
            Else
                RB3rec.Text = "0"
                RB3ryds.Text = ""
            End If
            If createPR Then
                RB3pr.Text = createPR
                RB3pryds.Text = createPRYDS
            Else
                RB3pr.Text = ""
                RB3pryds.Text = ""
            End If
            If createKR Then
                RB3kr.Text = createKR
                RB3kryds.Text = createKRYDS
            Else
                RB3kr.Text = ""
                RB3kryds.Text = ""
            End If
            RB3exp.Text = createEXP
        End If
        If RBcheck4.Checked = True Then
            RBstatcreate()
            RB4car.Text = createATT
            RB4yds.Text = createCOM
            RB4fml.Text = createTD
            RB4style.SelectedIndex = createSTYLE
            If createREC Then
                RB4rec.Text = createREC
                RB4ryds.Text = createRECYDS
            Else
                RB4rec.Text = "0"
                RB4ryds.Text = ""
            End If
            If createPR Then
                RB4pr.Text = createPR
                RB4pryds.Text = createPRYDS
            Else
                RB4pr.Text = ""
                RB4pryds.Text = ""
            End If
            If createKR Then
                RB4kr.Text = createKR
                RB4kryds.Text = createKRYDS
            Else
                RB4kr.Text = ""
                RB4kryds.Text = ""
            End If
            RB4exp.Text = createEXP
        End If
        If RBcheck5.Checked = True Then
            RBstatcreate()
            RB5car.Text = createATT
            RB5yds.Text = createCOM
            RB5fml.Text = createTD
            RB5style.SelectedIndex = createSTYLE
            If createREC Then
                RB5rec.Text = createREC
                RB5ryds.Text = createRECYDS
            Else
                RB5rec.Text = "0"
                RB5ryds.Text = ""
            End If
            If createPR Then
                RB5pr.Text = createPR
                RB5pryds.Text = createPRYDS
            Else
                RB5pr.Text = ""
                RB5pryds.Text = ""
            End If
            If createKR Then
                RB5kr.Text = createKR
                RB5kryds.Text = createKRYDS
            Else
                RB5kr.Text = ""
                RB5kryds.Text = ""
            End If
            RB5exp.Text = createEXP
        End If

        ' Receiver slots use WRstatcreate and the same shared fields, but here the carry group is
        ' the optional one: createATT and createCOM feed car and caryds only when createATT
        ' converts to True; otherwise car shows "0" and caryds is blank.
        If WRcheck1.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR1car.Text = createATT
                WR1caryds.Text = createCOM
            Else
                WR1car.Text = "0"
                WR1caryds.Text = ""
            End If
            ' Unlike the running back path, receptions and receiving yards are copied without a
            ' test, so createREC and createRECYDS land in rec and yds even when they are zero.
            WR1fml.Text = createTD
            WR1style.SelectedIndex = createSTYLE
            WR1rec.Text = createREC
            WR1yds.Text = createRECYDS
            ' Punt and kick return boxes are blanked together when their counts convert to False,
            ' matching the running back handling.
            If createPR Then
                WR1pr.Text = createPR
                WR1pryds.Text = createPRYDS
            Else
                WR1pr.Text = ""
                WR1pryds.Text = ""
            End If
            If createKR Then
                WR1kr.Text = createKR
                WR1kryds.Text = createKRYDS
            Else
                WR1kr.Text = ""
                WR1kryds.Text = ""
            End If
            WR1exp.Text = createEXP
        End If
        ' Receivers 2 to 8 repeat slot 1 with their own controls, and each calls WRstatcreate
        ' again. For example, ticking all eight runs it eight times in order, and each slot keeps
        ' only its own call's results.
        If WRcheck2.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR2car.Text = createATT
                WR2caryds.Text = createCOM
            Else
                WR2car.Text = "0"
                WR2caryds.Text = ""
            End If
            WR2fml.Text = createTD
            WR2style.SelectedIndex = createSTYLE
            WR2rec.Text = createREC
            WR2yds.Text = createRECYDS
            If createPR Then
                WR2pr.Text = createPR
                WR2pryds.Text = createPRYDS
            Else
                WR2pr.Text = ""
                WR2pryds.Text = ""
            End If
            If createKR Then
                WR2kr.Text = createKR
                WR2kryds.Text = createKRYDS
            Else
                WR2kr.Text = ""
                WR2kryds.Text = ""
            End If
            WR2exp.Text = createEXP
        End If
        If WRcheck3.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR3car.Text = createATT
                WR3caryds.Text = createCOM
            Else
                WR3car.Text = "0"
                WR3caryds.Text = ""
            End If
            WR3fml.Text = createTD
            WR3style.SelectedIndex = createSTYLE
            WR3rec.Text = createREC
            WR3yds.Text = createRECYDS
            If createPR Then
                WR3pr.Text = createPR
                WR3pryds.Text = createPRYDS
            Else
                WR3pr.Text = ""
                WR3pryds.Text = ""
            End If
            If createKR Then
                WR3kr.Text = createKR
                WR3kryds.Text = createKRYDS
            Else
                WR3kr.Text = ""
                WR3kryds.Text = ""
            End If
            WR3exp.Text = createEXP
        End If
        If WRcheck4.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR4car.Text = createATT
                WR4caryds.Text = createCOM
            Else
                WR4car.Text = "0"
                WR4caryds.Text = ""
            End If
            WR4fml.Text = createTD
            WR4style.SelectedIndex = createSTYLE
            WR4rec.Text = createREC
            WR4yds.Text = createRECYDS
            If createPR Then
                WR4pr.Text = createPR
                WR4pryds.Text = createPRYDS
            Else
                WR4pr.Text = ""
                WR4pryds.Text = ""
            End If
            If createKR Then
                WR4kr.Text = createKR
                WR4kryds.Text = createKRYDS
            Else
                WR4kr.Text = ""
                WR4kryds.Text = ""
            End If
            WR4exp.Text = createEXP
        End If
        If WRcheck5.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR5car.Text = createATT
                WR5caryds.Text = createCOM
            Else
                WR5car.Text = "0"
                WR5caryds.Text = ""
            End If
            WR5fml.Text = createTD
            WR5style.SelectedIndex = createSTYLE
            WR5rec.Text = createREC
            WR5yds.Text = createRECYDS
            If createPR Then
                WR5pr.Text = createPR
                WR5pryds.Text = createPRYDS
            Else
                WR5pr.Text = ""
                WR5pryds.Text = ""
            End If
            If createKR Then
                WR5kr.Text = createKR
                WR5kryds.Text = createKRYDS
            Else
                WR5kr.Text = ""
                WR5kryds.Text = ""
            End If
            WR5exp.Text = createEXP
        End If
        If WRcheck6.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR6car.Text = createATT
                WR6caryds.Text = createCOM
            Else
                WR6car.Text = "0"
                WR6caryds.Text = ""
            End If
            WR6fml.Text = createTD
            WR6style.SelectedIndex = createSTYLE
            WR6rec.Text = createREC
            WR6yds.Text = createRECYDS
            If createPR Then
                WR6pr.Text = createPR
                WR6pryds.Text = createPRYDS
            Else
                WR6pr.Text = ""
                WR6pryds.Text = ""
            End If
            If createKR Then
                WR6kr.Text = createKR
                WR6kryds.Text = createKRYDS
            Else
                WR6kr.Text = ""
                WR6kryds.Text = ""
            End If
            WR6exp.Text = createEXP
        End If
        If WRcheck7.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR7car.Text = createATT
                WR7caryds.Text = createCOM
            Else
                WR7car.Text = "0"
                WR7caryds.Text = ""
            End If
            WR7fml.Text = createTD
            WR7style.SelectedIndex = createSTYLE
            WR7rec.Text = createREC
            WR7yds.Text = createRECYDS
            If createPR Then
                WR7pr.Text = createPR
                WR7pryds.Text = createPRYDS
            Else
                WR7pr.Text = ""
                WR7pryds.Text = ""
            End If
            If createKR Then
                WR7kr.Text = createKR
                WR7kryds.Text = createKRYDS
            Else
                WR7kr.Text = ""
                WR7kryds.Text = ""
            End If
            WR7exp.Text = createEXP
        End If
        ' The last receiver slot ends the pass; nothing later in this handler reads the create
        ' fields, so they are left holding the values from the final generator call that ran.
        If WRcheck8.Checked = True Then
            WRstatcreate()
            If createATT Then
                WR8car.Text = createATT
                WR8caryds.Text = createCOM
            Else
                WR8car.Text = "0"
                WR8caryds.Text = ""
            End If
            WR8fml.Text = createTD
            WR8style.SelectedIndex = createSTYLE
            WR8rec.Text = createREC
            WR8yds.Text = createRECYDS
            If createPR Then
                WR8pr.Text = createPR
                WR8pryds.Text = createPRYDS
            Else
                WR8pr.Text = ""
                WR8pryds.Text = ""
            End If
            If createKR Then
                WR8kr.Text = createKR
                WR8kryds.Text = createKRYDS
            Else
                WR8kr.Text = ""
                WR8kryds.Text = ""
            End If
            WR8exp.Text = createEXP
        End If

    End Sub

    ''' <summary>
    ''' Runs the name filler and then the stat filler, passing Nothing for both arguments;
    ''' OStats_Click does not use them.
    ''' </summary>
    Private Sub ONamesandStats_Click(sender As System.Object, e As System.EventArgs) Handles ONamesandStats.Click

        ONames_Click(Nothing, Nothing)
        OStats_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Clicking the label flips Dcreatechecked and sets all eighteen defensive slot check boxes
    ''' (six each of DB, LB and DL) to the new state.
    ''' </summary>
    Private Sub Label110_Click(sender As System.Object, e As System.EventArgs) Handles Label110.Click

        ' The direction comes from the flag, not from the boxes. If the user has ticked some boxes
        ' by hand while the flag is False, the next click ticks all of them, and the click after
        ' that clears all of them.
        If Dcreatechecked = False Then
            Dcreatechecked = True
            ' Each assignment that changes a box's state raises that box's CheckedChanged event,
            ' so any handlers on those boxes run during this sequence of assignments.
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
            ' Clearing mirrors the ticking branch box for box; a new defensive slot box would need
            ' adding to both branches to stay in step with the flag.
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

End Class
