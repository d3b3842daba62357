' Fills the defensive rows of the team creation form with generated season stats, and gives kicker
' and returner rows random names. Dstats_Click walks six DB rows, six LB rows and six DL rows in
' that order. For each checked row it calls that position's stat routine and then copies the
' class-level create* values into the row's text boxes, so each row shows whatever that call left
' behind. Snames_Click builds each checked name from the firstname and lastname arrays using Dice.
' Snamesandstats_Click runs the name step and then the stats step.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Only rows whose check box is ticked are rewritten; unchecked rows keep their old text. The
    ''' create* values are shared by every row, so a row must be filled right after its own stat
    ''' routine call and before the next row's call replaces them.
    ''' </summary>
    Private Sub Dstats_Click(sender As Object, e As EventArgs) Handles Dstats.Click
        ' DB rows are the only ones with punt-return and kick-return boxes, so this block is
        ' longer than the LB and DL blocks below it.
        If DBcheck1.Checked = True Then
            DBstatcreate()
            ' Games played is not generated here; every checked row in this handler gets the
            ' season length currently chosen in the SeasonLength list.
            DB1gp.Text = SeasonLength.SelectedItem
            DB1tkl.Text = createTACKLE
            DB1tfl.Text = createTFL
            DB1int.Text = createINTER
            DB1sk.Text = createSACK
            ' A return count of zero leaves both the count box and its yards box blank instead of
            ' showing 0. The yards value is not tested on its own, so the two boxes are always
            ' both blank or both filled.
            If createPR =0 
                DB1pr.Text = "" 
                DB1pryds.Text = "" 
            Else 
                DB1pr.Text = createPR
                DB1pryds.Text = createPRYDS
            End If
            ' Kick returns follow the same rule as punt returns, using createKR as the test and
            ' blanking DB1kr and DB1kryds together.
            If createKR =0 
                DB1kr.Text = "" 
                DB1kryds.Text = "" 
            Else 
                DB1kr.Text = createKR
                DB1kryds.Text = createKRYDS
            End If
            ' createEXP is copied unconditionally, so even a row whose return boxes were blanked
            ' still gets an experience value.
            DB1exp.Text = createEXP
        End If
        ' The remaining DB rows repeat the first block with their own controls. Each one calls
        ' DBstatcreate again first, so two checked rows do not simply copy each other's shared
        ' values.
        If DBcheck2.Checked = True Then
            DBstatcreate()
            DB2gp.Text = SeasonLength.SelectedItem
            DB2tkl.Text = createTACKLE
            DB2tfl.Text = createTFL
            DB2int.Text = createINTER
            DB2sk.Text = createSACK
            If createPR =0 
                DB2pr.Text = "" 
                DB2pryds.Text = "" 
            Else 
                DB2pr.Text = createPR
                DB2pryds.Text = createPRYDS
            End If
            If createKR =0 
                DB2kr.Text = "" 
                DB2kryds.Text = "" 
            Else 
                DB2kr.Text = createKR
                DB2kryds.Text = createKRYDS
            End If
            DB2exp.Text = createEXP
        End If
        If DBcheck3.Checked = True Then
            DBstatcreate()
            DB3gp.Text = SeasonLength.SelectedItem
            DB3tkl.Text = createTACKLE
            DB3tfl.Text = createTFL
            DB3int.Text = createINTER
            DB3sk.Text = createSACK
            If createPR =0 
                DB3pr.Text = "" 
                DB3pryds.Text = "" 
            Else 
                DB3pr.Text = createPR
                DB3pryds.Text = createPRYDS
            End If
            If createKR =0 
                DB3kr.Text = "" 
                DB3kryds.Text = "" 
            Else 
                DB3kr.Text = createKR
                DB3kryds.Text = createKRYDS
            End If
            DB3exp.Text = createEXP
        End If
        If DBcheck4.Checked = True Then
            DBstatcreate()
            DB4gp.Text = SeasonLength.SelectedItem
            DB4tkl.Text = createTACKLE
            DB4tfl.Text = createTFL
            DB4int.Text = createINTER
            DB4sk.Text = createSACK
            If createPR =0 
                DB4pr.Text = "" 
                DB4pryds.Text = "" 
            Else 
                DB4pr.Text = createPR
                DB4pryds.Text = createPRYDS
            End If
            If createKR =0 
                DB4kr.Text = "" 
                DB4kryds.Text = "" 
            Else 
                DB4kr.Text = createKR
                DB4kryds.Text = createKRYDS
            End If
            DB4exp.Text = createEXP
        End If
        If DBcheck5.Checked = True Then
            DBstatcreate()
            DB5gp.Text = SeasonLength.SelectedItem
            DB5tkl.Text = createTACKLE
            DB5tfl.Text = createTFL
            DB5int.Text = createINTER
            DB5sk.Text = createSACK
            If createPR =0 
                DB5pr.Text = "" 
                DB5pryds.Text = "" 
            Else 
                DB5pr.Text = createPR
                DB5pryds.Text = createPRYDS
            End If
            If createKR =0 
                DB5kr.Text = "" 
                DB5kryds.Text = "" 
            Else 
                DB5kr.Text = createKR
                DB5kryds.Text = createKRYDS
            End If
            DB5exp.Text = createEXP
        End If
        If DBcheck6.Checked = True Then
            DBstatcreate()
            DB6gp.Text = SeasonLength.SelectedItem
            DB6tkl.Text = createTACKLE
            DB6tfl.Text = createTFL
            DB6int.Text = createINTER
            DB6sk.Text = createSACK
            If createPR =0 
                DB6pr.Text = "" 
                DB6pryds.Text = "" 
            Else 
                DB6pr.Text = createPR
                DB6pryds.Text = createPRYDS
            End If
            If createKR =0 
                DB6kr.Text = "" 
                DB6kryds.Text = "" 
            Else 
                DB6kr.Text = createKR
                DB6kryds.Text = createKRYDS
            End If
            DB6exp.Text = createEXP
        End If
        ' LB rows go through LBstatcreate and fill the same tackle, TFL, interception, sack and
        ' experience boxes as DB rows, but have no return fields.
        If LBcheck1.Checked = True Then
            LBstatcreate()
            LB1gp.Text = SeasonLength.SelectedItem
            LB1tkl.Text = createTACKLE
            LB1tfl.Text = createTFL
            LB1int.Text = createINTER
            LB1sk.Text = createSACK
            LB1exp.Text = createEXP
        End If
        If LBcheck2.Checked = True Then
            LBstatcreate()
            LB2gp.Text = SeasonLength.SelectedItem
            LB2tkl.Text = createTACKLE
            LB2tfl.Text = createTFL
            LB2int.Text = createINTER
            LB2sk.Text = createSACK
            LB2exp.Text = createEXP
        End If
        If LBcheck3.Checked = True Then
            LBstatcreate()
            LB3gp.Text = SeasonLength.SelectedItem
            LB3tkl.Text = createTACKLE
            LB3tfl.Text = createTFL
            LB3int.Text = createINTER
            LB3sk.Text = createSACK
            LB3exp.Text = createEXP
        End If
        If LBcheck4.Checked = True Then
            LBstatcreate()
            LB4gp.Text = SeasonLength.SelectedItem
            LB4tkl.Text = createTACKLE
            LB4tfl.Text = createTFL
            LB4int.Text = createINTER
            LB4sk.Text = createSACK
            LB4exp.Text = createEXP
        End If
        If LBcheck5.Checked = True Then
            LBstatcreate()
            LB5gp.Text = SeasonLength.SelectedItem
            LB5tkl.Text = createTACKLE
            LB5tfl.Text = createTFL
            LB5int.Text = createINTER
            LB5sk.Text = createSACK
            LB5exp.Text = createEXP
        End If
        If LBcheck6.Checked = True Then
            LBstatcreate()
            LB6gp.Text = SeasonLength.SelectedItem
            LB6tkl.Text = createTACKLE
            LB6tfl.Text = createTFL
            LB6int.Text = createINTER
            LB6sk.Text = createSACK
            LB6exp.Text = createEXP
        End If
        ' DL rows work like LB rows, except that DLstatcreate supplies the shared values before
        ' each row is filled.
        If DLcheck1.Checked = True Then
            DLstatcreate()
            DL1gp.Text = SeasonLength.SelectedItem
            DL1tkl.Text = createTACKLE
            DL1tfl.Text = createTFL
            DL1int.Text = createINTER
            DL1sk.Text = createSACK
            DL1exp.Text = createEXP
        End If
        If DLcheck2.Checked = True Then
            DLstatcreate()
            DL2gp.Text = SeasonLength.SelectedItem
            DL2TKL.Text = createTACKLE
            DL2tfl.Text = createTFL
            DL2int.Text = createINTER
            DL2sk.Text = createSACK
            DL2exp.Text = createEXP
        End If
        If DLcheck3.Checked = True Then
            DLstatcreate()
            DL3gp.Text = SeasonLength.SelectedItem
            DL3tkl.Text = createTACKLE
            DL3tfl.Text = createTFL
            DL3int.Text = createINTER
            DL3sk.Text = createSACK
            DL3exp.Text = createEXP
        End If
        If DLcheck4.Checked = True Then
            DLstatcreate()
            DL4gp.Text = SeasonLength.SelectedItem
            DL4tkl.Text = createTACKLE
            DL4tfl.Text = createTFL
            DL4int.Text = createINTER
            DL4sk.Text = createSACK
            DL4exp.Text = createEXP
        End If
        If DLcheck5.Checked = True Then
            DLstatcreate()
            DL5gp.Text = SeasonLength.SelectedItem
            DL5tkl.Text = createTACKLE
            DL5tfl.Text = createTFL
            DL5int.Text = createINTER
            DL5sk.Text = createSACK
            DL5exp.Text = createEXP
        End If
        If DLcheck6.Checked = True Then
            DLstatcreate()
            DL6gp.Text = SeasonLength.SelectedItem
            DL6tkl.Text = createTACKLE
            DL6tfl.Text = createTFL
            DL6int.Text = createINTER
            DL6sk.Text = createSACK
            DL6exp.Text = createEXP
        End If
    End Sub

    ''' <summary>
    ''' Names are filled before stats, so one click produces a complete set of rows.
    ''' </summary>
    Private Sub Snamesandstats_Click(sender As Object, e As EventArgs) Handles Snamesandstats.Click
        ' Nothing is passed for both arguments. Snames_Click never reads sender or e, so calling
        ' it directly behaves the same as a real click.
        Snames_Click(Nothing,Nothing)
        Sstats_Click(Nothing,Nothing)
    End Sub

    ''' <summary>
    ''' Five kicker rows and four returner rows are handled. Each checked row gets a new name on
    ''' every click, and its old text is replaced, not appended to.
    ''' </summary>
    Private Sub Snames_Click(sender As Object, e As EventArgs) Handles Snames.Click
        If Kcheck1.Checked = True Then
            ' Random.Next excludes its upper bound, so the first name index runs from 0 to firstnameCount -
            ' 1 and the last name index from 0 to LN - 1. firstnameCount and LN must each be at least 1, or
            ' there is no name to draw.
            K1name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            ' Dice.Next(1,51) yields 1 through 50, so matching the single value 25 adds " Jr"
            ' about once in 50 names. The suffix is appended to the name assigned just above, so
            ' it cannot stack across clicks.
            If Dice.Next(1,51) = 25 Then K1name.Text = K1name.Text & " Jr"
        End If
        If Kcheck2.Checked = True Then
            ' The first and last names are drawn independently for each row, so two rows can end
            ' up with the same full name.
            K2name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then K2name.Text = K2name.Text & " Jr"
        End If
        If Kcheck3.Checked = True Then
            K3name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then K3name.Text = K3name.Text & " Jr"
        End If
        If Kcheck4.Checked = True Then
            K4name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then K4name.Text = K4name.Text & " Jr"
        End If
        If Kcheck5.Checked = True Then
            K5name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then K5name.Text = K5name.Text & " Jr"
        End If
        ' Returner rows use the same name draw and the same 1-in-50 suffix rule as the kicker rows
        ' above.
        If KRcheck1.Checked = True Then
            KR1name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then KR1name.Text = KR1name.Text & " Jr"
        End If
        If KRcheck2.Checked = True Then
            KR2name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then KR2name.Text = KR2name.Text & " Jr"
        End If
        If KRcheck3.Checked = True Then
            KR3name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then KR3name.Text = KR3name.Text & " Jr"
        End If
        If KRcheck4.Checked = True Then
            KR4name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1,51) = 25 Then KR4name.Text = KR4name.Text & " Jr"
        End If
    End Sub

End Class
