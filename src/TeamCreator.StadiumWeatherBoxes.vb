' Loads a preset stadium from the flat wraw array into paired display labels and edit boxes, then
' keeps those pairs in step as the user edits. Each preset holds a city, a stadium name, a
' capacity, a wind flag, a roof type and twenty-four monthly values. Every preset spans 28
' consecutive wraw entries, so the list's selected index picks the block. The name boxes copy
' their text into citywrite and Label31 on each change and refuse commas, while the monthly,
' capacity and attendance boxes accept only digits and backspace, and the dome and retractable
' check boxes exclude each other. The three colour functions turn red, green and blue text boxes
' into HTML colour strings and also store them in form-level fields, and the return button asks
' for confirmation before showing MainMenu and disposing this form.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blue component text read by GetWebColorname; with nameforeG and nameforeR it must hold a
    ''' whole number from 0 to 255 when that function runs.
    ''' </summary>
    Friend WithEvents nameforeB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Green component, under the same 0 to 255 rule as nameforeB.
    ''' </summary>
    Friend WithEvents nameforeG As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Red component; GetWebColorname passes it first, so it becomes the first two hex digits of
    ''' the returned string.
    ''' </summary>
    Friend WithEvents nameforeR As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Filled from offset 27 of the selected preset block and limited by Capacity_KeyPress to
    ''' digits and backspace.
    ''' </summary>
    Friend WithEvents Capacity As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills the form from one preset block in wraw, laid out by offset as 0 city, 1 stadium, 2
    ''' January T value with the roof code folded in, 3 to 13 February to December T values, 14 to
    ''' 25 January to December R values, 26 wind flag and 27 capacity.
    ''' </summary>
    Private Sub presetplacelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetplacelist.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and in that case nothing on the form is
        ' touched.
        If presetplacelist.SelectedIndex > -1 Then
            Dim q As Integer
            ' Each preset takes 28 entries, so the block starts at the index times 28; for the
            ' third item (index 2), q is 56, the stadium name is at 57, wind at 82 and capacity at
            ' 83.
            q = presetplacelist.SelectedIndex * 28
            Dim w As Integer
            w = q + 1 'stadname
            ' Setting citywrite first and then copying it into citynameload does no harm, because
            ' citynameload_TextChanged writes the same text back into citywrite.
            citywrite.Text = wraw(q)
            citynameload.Text = citywrite.Text
            Label31.Text = wraw(w)
            Stadiumnameload.Text = Label31.Text
            ' Only a stored value of exactly 1 checks windy; any other number leaves the box
            ' unchecked, while windlevel still keeps the raw number.
            windlevel = CInt(wraw(q + 26))
            Capacity.Text = CInt(wraw(q + 27))
            If windlevel = 1 Then
                windy.Checked = True
            Else
                windy.Checked = False
            End If
            Dim tempI As Integer
            ' The January entry carries the roof type as well as the month value, so it is decoded
            ' before display rather than shown directly.
            tempI = wraw(q + 2)
            ' Anything above 1000 means retractable, and 2000 is removed, so 2035 shows January as
            ' 35. The boxes are set with isadome cleared first, and isretractable_CheckedChanged
            ' would clear it anyway.
            If tempI > 1000 Then
                retractable = 1
                Domey = 0
                isadome.Checked = False
                isretractable.Checked = True
                tempI -= 2000
            ElseIf tempI = 1000 Then
                Domey = 1
                retractable = 0
                isadome.Checked = True
                isretractable.Checked = False
                tempI -= 1000
            Else
                isadome.Checked = False
                isretractable.Checked = False
                retractable = 0
                Domey = 0
            End If
            ' From here each label and its edit box get the same value. The label is set first and
            ' the edit box copies it, so both show the preset until the user types.
            JANT.Text = (tempI)
            JANTedit.Text = JANT.Text
            ' CInt turns the stored entry into a whole number before display, which matches the
            ' digit-only filter on the edit boxes.
            FEBT.Text = CInt(wraw(q + 3))
            FEBTedit.Text = FEBT.Text
            MART.Text = CInt(wraw(q + 4))
            MARTedit.Text = MART.Text
            APRT.Text = CInt(wraw(q + 5))
            APRTedit.Text = APRT.Text
            MAYT.Text = CInt(wraw(q + 6))
            MAYTedit.Text = MAYT.Text
            JUNT.Text = CInt(wraw(q + 7))
            JUNTedit.Text = JUNT.Text
            JULT.Text = CInt(wraw(q + 8))
            JULTedit.Text = JULT.Text
            AUGT.Text = CInt(wraw(q + 9))
            AUGTedit.Text = AUGT.Text
            SEPT.Text = CInt(wraw(q + 10))
            SEPTedit.Text = SEPT.Text
            OCTT.Text = CInt(wraw(q + 11))
            OCTTedit.Text = OCTT.Text
            NOVT.Text = CInt(wraw(q + 12))
            NOVTedit.Text = NOVT.Text
            DECT.Text = CInt(wraw(q + 13))
            DECTedit.Text = DECT.Text
            ' The R values follow the twelve T values, so January R sits at offset 14 and December
            ' R at offset 25.
            JANR.Text = CInt(wraw(q + 14))
            JANRedit.Text = JANR.Text
            FEBR.Text = CInt(wraw(q + 15))
            FEBRedit.Text = FEBR.Text
            MARR.Text = CInt(wraw(q + 16))
            MARRedit.Text = MARR.Text
            APRR.Text = CInt(wraw(q + 17))
            APRRedit.Text = APRR.Text
            MAYR.Text = CInt(wraw(q + 18))
            MAYRedit.Text = MAYR.Text
            JUNR.Text = CInt(wraw(q + 19))
            JUNRedit.Text = JUNR.Text
            JULR.Text = CInt(wraw(q + 20))
            JULRedit.Text = JULR.Text
            AUGR.Text = CInt(wraw(q + 21))
            AUGRedit.Text = AUGR.Text
            SEPR.Text = CInt(wraw(q + 22))
            SEPRedit.Text = SEPR.Text
            OCTR.Text = CInt(wraw(q + 23))
            OCTRedit.Text = OCTR.Text
            NOVR.Text = CInt(wraw(q + 24))
            NOVRedit.Text = NOVR.Text
            DECR.Text = CInt(wraw(q + 25))
            DECRedit.Text = DECR.Text
        End If
    End Sub
  
    ''' <summary>
    ''' Clicking the box empties it, and the TextChanged handler then empties citywrite too, so the
    ''' city is retyped rather than edited in place.
    ''' </summary>
    Private Sub citynameload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles citynameload.Click
        citynameload.Text = ""
    End Sub

    ''' <summary>
    ''' A comma keystroke is swallowed here. Handled = True is what keeps it out of the box, so a
    ''' city name typed here never contains a comma.
    ''' </summary>
    Private Sub citynameload_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles citynameload.KeyPress
        If Asc(e.KeyChar) = Asc(",") Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change, including the preset load and the click-to-clear, so citywrite always
    ''' matches this box.
    ''' </summary>
    Private Sub citynameload_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles citynameload.TextChanged
        citywrite.Text = citynameload.Text
    End Sub

    ''' <summary>
    ''' Clears the box on click, as the city box does; Label31 is emptied through
    ''' Stadiumnameload_TextChanged.
    ''' </summary>
    Private Sub Stadiumnameload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stadiumnameload.Click
        Stadiumnameload.Text = ""
    End Sub

    ''' <summary>
    ''' Applies the same comma rule as the city name box.
    ''' </summary>
    Private Sub Stadiumnameload_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Stadiumnameload.KeyPress
        If Asc(e.KeyChar) = Asc(",") Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps Label31 showing the stadium name as it is typed; it also fires when the preset loader
    ''' sets the text.
    ''' </summary>
    Private Sub Stadiumnameload_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stadiumnameload.TextChanged
        Label31.Text = Stadiumnameload.Text
    End Sub
    ''' <summary>
    ''' Dome and retractable exclude each other. Checking this box clears isadome, while unchecking
    ''' it changes nothing, so both may be clear for an open roof.
    ''' </summary>
    Private Sub isretractable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isretractable.CheckedChanged
        If isretractable.Checked = True Then
            If isadome.Checked = True Then
                isadome.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors isretractable_CheckedChanged. Setting the other box to False raises that box's
    ''' handler, but that handler acts only on a checked box, so the two handlers never call each
    ''' other in a loop.
    ''' </summary>
    Private Sub isadome_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isadome.CheckedChanged

        If isadome.Checked = True Then
            If isretractable.Checked = True Then
                isretractable.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clicking selects the whole value, so the next digit typed replaces it instead of being added
    ''' to it; every T and R edit box below does the same.
    ''' </summary>
    Private Sub JANTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JANTedit.Click
        JANTedit.SelectAll()
    End Sub
    Private Sub FEBTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FEBTedit.Click
        FEBTedit.SelectAll()
    End Sub
    Private Sub MARTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MARTedit.Click
        MARTedit.SelectAll()
    End Sub
    Private Sub APRTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APRTedit.Click
        APRTedit.SelectAll()
    End Sub
    Private Sub MAYTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAYTedit.Click
        MAYTedit.SelectAll()
    End Sub
    Private Sub JUNTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JUNTedit.Click
        JUNTedit.SelectAll()
    End Sub
    Private Sub JULTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JULTedit.Click
        JULTedit.SelectAll()
    End Sub
    Private Sub AUGTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUGTedit.Click
        AUGTedit.SelectAll()
    End Sub
    Private Sub SEPTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEPTedit.Click
        SEPTedit.SelectAll()
    End Sub
    Private Sub OCTTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCTTedit.Click
        OCTTedit.SelectAll()
    End Sub
    Private Sub NOVTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOVTedit.Click
        NOVTedit.SelectAll()
    End Sub
    Private Sub DECTedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DECTedit.Click
        DECTedit.SelectAll()
    End Sub
    ''' <summary>
    ''' The R edit boxes use the same select-all-on-click behaviour as the T boxes.
    ''' </summary>
    Private Sub JANRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JANRedit.Click
        JANRedit.SelectAll()
    End Sub
    Private Sub FEBRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FEBRedit.Click
        FEBRedit.SelectAll()
    End Sub
    Private Sub MARRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MARRedit.Click
        MARRedit.SelectAll()
    End Sub
    Private Sub APRRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APRRedit.Click
        APRRedit.SelectAll()
    End Sub
    Private Sub MAYRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAYRedit.Click
        MAYRedit.SelectAll()
    End Sub
    Private Sub JUNRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JUNRedit.Click
        JUNRedit.SelectAll()
    End Sub
    Private Sub JULRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JULRedit.Click
        JULRedit.SelectAll()
    End Sub
    Private Sub AUGRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUGRedit.Click
        AUGRedit.SelectAll()
    End Sub
    Private Sub SEPRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEPRedit.Click
        SEPRedit.SelectAll()
    End Sub
    Private Sub OCTRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCTRedit.Click
        OCTRedit.SelectAll()
    End Sub
    Private Sub NOVRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOVRedit.Click
        NOVRedit.SelectAll()
    End Sub
    ''' <summary>
    ''' Last of the click handlers; each is bound to one box by its Handles clause, so a new box
    ''' needs its own handler.
    ''' </summary>
    Private Sub DECRedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DECRedit.Click
        DECRedit.SelectAll()
    End Sub

    ''' <summary>
    ''' Lets through backspace (code 8) and the digits 0 to 9 (codes 48 to 57) and swallows every
    ''' other key. Minus signs and decimal points are swallowed too, so only non-negative whole
    ''' numbers can be typed.
    ''' </summary>
    Private Sub JANTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JANTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same digit filter, so the capacity filled in by the preset loader can only be
    ''' edited to a non-negative whole number.
    ''' </summary>
    Private Sub Capacity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Capacity.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Attendance uses the identical backspace-and-digits filter.
    ''' </summary>
    Private Sub Attendance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Attendance.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' FEBTedit through DECTedit repeat the JANTedit filter unchanged.
    ''' </summary>
    Private Sub FEBTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FEBTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub MARTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MARTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub APRTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles APRTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub MAYTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MAYTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub JUNTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JUNTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub JULTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JULTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub AUGTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AUGTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub SEPTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SEPTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OCTTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OCTTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub NOVTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NOVTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DECTedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DECTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The R edit boxes repeat the same digit-and-backspace filter as the T boxes.
    ''' </summary>
    Private Sub JANRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JANRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub FEBRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FEBRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub MARRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MARRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub APRRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles APRRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub MAYRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MAYRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub JUNRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JUNRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub JULRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JULRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub AUGRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AUGRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub SEPRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SEPRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub OCTRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OCTRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub NOVRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NOVRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Last of the filters. Each handler checks its own key codes, so any change to the accepted
    ''' keys must be made in every copy.
    ''' </summary>
    Private Sub DECRedit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DECRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ""
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' MsgBox returns MsgBoxResult.Yes or No. On Yes, the main menu is made visible before this
    ''' form is disposed; on No, the form stays open and Show just keeps it displayed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim msgreturn As Integer
        msgreturn = MsgBox("Unsaved changes will be lost. Are you sure you want to return to the main menu?", MsgBoxStyle.YesNo, "PELNORIX Football")
        If msgreturn = MsgBoxResult.Yes Then
            MainMenu.Visible = True
            Me.Dispose()
        Else
            Me.Show()
        End If

    End Sub

    ''' <summary>
    ''' Builds a colour from nameforeR, nameforeG and nameforeB, whose text is converted to integers
    ''' when passed to FromArgb. Each value must parse and lie between 0 and 255, or the conversion
    ''' or FromArgb throws. ToHtml gives "#RRGGBB" for such a colour; for example, 255, 128 and 0
    ''' give "#FF8000". The result is also stored in nameeditforecolor.
    ''' </summary>
    Private Function GetWebColorname() As String
        Dim boxColor As Color = System.Drawing.Color.FromArgb(nameforeR.Text, nameforeG.Text, nameforeB.Text)
        nameeditforecolor = System.Drawing.ColorTranslator.ToHtml(boxColor).ToString
        Return nameeditforecolor
    End Function
    ''' <summary>
    ''' Does the same conversion using roadforer, roadforeg and roadforeb, and stores the string in
    ''' road1editforecolor as well as returning it.
    ''' </summary>
    Private Function GetWebRColorname() As String
        Dim boxColor As Color = System.Drawing.Color.FromArgb(roadforer.Text, roadforeg.Text, roadforeb.Text)
        road1editforecolor = System.Drawing.ColorTranslator.ToHtml(boxColor).ToString
        Return road1editforecolor
    End Function
    ''' <summary>
    ''' Does the same again for Homeforer, Homeforeg and Homeforeb and stores the string in
    ''' home1editforecolor, so callers can read either the return value or that field afterwards.
    ''' </summary>
    Private Function GetWebHColorname() As String
        Dim boxColor As Color = System.Drawing.Color.FromArgb(Homeforer.Text, Homeforeg.Text, Homeforeb.Text)
        home1editforecolor = System.Drawing.ColorTranslator.ToHtml(boxColor).ToString
        Return home1editforecolor
    End Function


End Class
