' Restricts what can be typed into the TeamCreator form's text boxes, using two kinds of KeyPress
' filter. The name boxes (Teamabb, Coachname and every box whose name ends in "name") refuse only
' the comma. The numeric boxes keep backspace and the digits and refuse every other character.
' Each filter runs before the keystroke reaches its box and rejects a key by nulling the character
' and marking the event handled, so the box never inserts it. The handlers share no state and need
' no call order, and which box a handler serves is set only by its Handles clause, some of which
' list dozens of controls.
Option Strict Off
Imports System.Drawing.Printing
Partial Public Class TeamCreator
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Comma filter for Teamabb. Any character other than a comma falls through the If untouched
	''' and reaches the box as typed, including letters, digits, spaces and backspace. So text typed
	''' here never gains a comma, but text already in the box or set by code is not checked.
	''' </summary>
	Private Sub Teamabb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Teamabb.KeyPress
		' Asc returns the character code of the pressed key, and 44 is the comma. For example,
		' typing the keys A, comma, B leaves "AB" in the box.
		If Asc(e.KeyChar) = 44 Then
			' Two steps reject the key. Handled = True tells the TextBox to skip its own
			' processing of the character. The null KeyChar means any later reader of these same
			' event args sees character 0 instead of a comma.
			e.KeyChar = ChrW(0)
			e.Handled = True
		End If
	End Sub

	''' <summary>
	''' The method name does not match the control it serves. This handler is attached to Coachname
	''' by its Handles clause, and only that clause decides the wiring, so renaming the method
	''' changes nothing. Removing Coachname from the form would leave the Handles clause naming a
	''' missing WithEvents field, and the file would no longer compile.
	''' </summary>
	Private Sub TextBox58_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Coachname.KeyPress
		If Asc(e.KeyChar) = 44 Then
			e.KeyChar = ChrW(0)
			e.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' Each box from RB1name to RB5name is wired to its own copy of the comma test. A change to the
    ''' rule therefore has to be repeated in every copy for the name boxes to stay consistent.
    ''' </summary>
    Private Sub RB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1name.KeyPress
        ' Only code 44 is tested, so other punctuation passes, such as a semicolon, period,
        ' apostrophe or hyphen.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A paste or an assignment to Text in code does not send its characters through KeyPress one
    ''' by one, so commas arriving that way are not filtered here.
    ''' </summary>
    Private Sub RB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub RB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub RB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub RB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The sender argument is ignored, so the effect is the same whichever box raised the event.
    ''' This is why every one of these copies could be attached to any name box without altering
    ''' behaviour.
    ''' </summary>
    Private Sub WR1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR6name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR7name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR7name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub WR8name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR8name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each box from OL1name to OL8name follows the same rule with its own handler. Editing one
    ''' copy without the others would give those boxes different input rules.
    ''' </summary>
    Private Sub OL1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            ' Setting Handled alone stops the TextBox from inserting the character. Every copy in
            ' this file also nulls KeyChar, so keep both assignments when bringing an edited copy
            ' in line with the rest.
            e.Handled = True
        End If
    End Sub

    Private Sub OL2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub OL3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub OL4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Handled is set only when the code is 44. For every other key the event keeps its default
    ''' unhandled state, which is what lets ordinary typing through.
    ''' </summary>
    Private Sub OL5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub OL6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL6name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub OL7name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL7name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub OL8name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL8name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' From DB1name on, the same filter covers the DB, LB, DL, K and KR name boxes. None of these
    ''' handlers trims text or rejects a blank name, so an empty name box is still possible.
    ''' </summary>
    Private Sub DB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DB6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB6name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Holding the comma key raises KeyPress once for each auto-repeat, and each repeat is rejected
    ''' the same way. So a comma never slips in through key repeat.
    ''' </summary>
    Private Sub LB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub LB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub LB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub LB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub LB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub LB6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB6name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A look-alike such as a full-width comma is a different character. Asc does not return 44 for
    ''' it, so it passes into the box.
    ''' </summary>
    Private Sub DL1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DL2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DL3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DL4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DL5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub DL6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL6name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K1name to K5name and the four KR name boxes below end the comma-filtered group. From QB1comp
    ''' on, the handlers are digit filters instead.
    ''' </summary>
    Private Sub K1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub K2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub K3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub K4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub K5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The order of declaration has no effect: KR3name's handler sits before KR1name's and
    ''' KR2name's, and each runs only for the box in its own Handles clause.
    ''' </summary>
    Private Sub KR3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to KR4name by its Handles clause, despite the method name. To find a
    ''' box's filter, search the Handles clauses for the control name, not the method names.
    ''' </summary>
    Private Sub KR42name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub KR1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub KR2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Digit-only filter for QB1comp and the kicker boxes listed with it. A key is kept only if it is backspace (code 8) or a digit 0
    ''' to 9 (codes 48 to 57). Typing "-12.5" leaves "125", so the box can only hold an unsigned
    ''' whole number or be empty.
    ''' </summary>
    Private Sub QB1comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1comp.KeyPress, K1lg.KeyPress, K1lgatt.KeyPress, K1lgmade.KeyPress, K1midatt.KeyPress,
            K1midmade.KeyPress, K1p.KeyPress, K1pyds.KeyPress, K1shatt.KeyPress, K1shmade.KeyPress,
            K1tb.KeyPress, K2lg.KeyPress, K2lgatt.KeyPress, K2lgmade.KeyPress, K2midatt.KeyPress,
            K2midmade.KeyPress, K2p.KeyPress, K2pyds.KeyPress, K2shatt.KeyPress, K2shmade.KeyPress,
            K2tb.KeyPress, K3lg.KeyPress, K3lgatt.KeyPress, K3lgmade.KeyPress, K3midatt.KeyPress,
            K3midmade.KeyPress, K3p.KeyPress, K3pyds.KeyPress, K3shatt.KeyPress, K3shmade.KeyPress,
            K3tb.KeyPress, K4lg.KeyPress, K4lgatt.KeyPress, K4lgmade.KeyPress, K4midatt.KeyPress,
            K4midmade.KeyPress, K4p.KeyPress, K4pyds.KeyPress, K4shatt.KeyPress, K4shmade.KeyPress,
            K4tb.KeyPress, K5lg.KeyPress, K5lgatt.KeyPress, K5lgmade.KeyPress, K5midatt.KeyPress,
            K5midmade.KeyPress, K5p.KeyPress, K5pyds.KeyPress, K5shatt.KeyPress, K5shmade.KeyPress,
            K5tb.KeyPress
        ' The outer test lets backspace through before the range check. Without it, code 8 would
        ' fall below 48 and be swallowed, and the user could not erase a digit. Delete and the
        ' arrow keys raise no KeyPress at all, so they work either way. This body serves all 51
        ' controls in the Handles list above: QB1comp plus ten boxes for each of K1 to K5.
        If Asc(e.KeyChar) <> 8 Then
            ' Tracing some keys: '7' gives 55, inside 48 to 57, so nothing changes. '.' gives 46
            ' and 'a' gives 97, both outside the range, so they are nulled. Enter (13) and space
            ' (32) are dropped the same way.
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                ' The range check limits which characters are typed, not the value. Leading zeros
                ' such as "007" and digit runs of any length are accepted, so whatever reads these
                ' boxes can receive both.
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1att through QB4td each get a single-box copy of the digit rule rather than joining
    ''' QB1comp's Handles list. The effect is the same, but a change must be made in every copy and
    ''' in the shared handler to keep them alike.
    ''' </summary>
    Private Sub QB1att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1att.KeyPress
        ' Ctrl combinations that raise KeyPress with a control code, such as Ctrl+V (22) or Ctrl+A
        ' (1), are below 48. They are nulled like any other rejected key.
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB1int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1int.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB1td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1td.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1comp is in the shared list, but QB2comp, QB3comp and QB4comp are not. Each of these three
    ''' uses a one-box handler like this one.
    ''' </summary>
    Private Sub QB2comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2comp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2att.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2int.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2td.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3comp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3att.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3int.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3td.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4comp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4att.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4int.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4td.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1exp through QB4exp, and the experience boxes of every other position, are digit-only as well. An empty box passes the filter, since
    ''' backspace may clear every digit.
    ''' </summary>
    Private Sub QB1exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1exp.KeyPress, DB1exp.KeyPress, DB2exp.KeyPress, DB3exp.KeyPress, DB4exp.KeyPress,
            DB5exp.KeyPress, DB6exp.KeyPress, DL1exp.KeyPress, DL2exp.KeyPress, DL3exp.KeyPress,
            DL4exp.KeyPress, DL5exp.KeyPress, DL6exp.KeyPress, K1exp.KeyPress, K2exp.KeyPress,
            K3exp.KeyPress, K4exp.KeyPress, K5exp.KeyPress, KR1exp.KeyPress, KR2exp.KeyPress,
            KR3exp.KeyPress, KR4exp.KeyPress, LB1exp.KeyPress, LB2exp.KeyPress, LB3exp.KeyPress,
            LB4exp.KeyPress, LB5exp.KeyPress, LB6exp.KeyPress, OL1exp.KeyPress, OL2exp.KeyPress,
            OL3exp.KeyPress, OL4exp.KeyPress, OL5exp.KeyPress, OL6exp.KeyPress, OL7exp.KeyPress,
            OL8exp.KeyPress, RB1exp.KeyPress, RB2exp.KeyPress, RB3exp.KeyPress, RB4exp.KeyPress,
            RB5exp.KeyPress, WR1exp.KeyPress, WR2exp.KeyPress, WR3exp.KeyPress, WR4exp.KeyPress,
            WR5exp.KeyPress, WR6exp.KeyPress, WR7exp.KeyPress, WR8exp.KeyPress
        ' This is the same two-step test as QB1comp_KeyPress, checking backspace first and then
        ' the digit range. All 49 boxes in the Handles list route here, so changing this one body
        ' alters input for all of them at once.
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB2exp, QB3exp and QB4exp are outside the shared exp list and filter through these
    ''' single-box copies. The result is the same as for QB1exp.
    ''' </summary>
    Private Sub QB2exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2exp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3exp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4exp.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' From here down to RB5yds, every handler is a one-box copy of the digit rule. The car and yds
    ''' boxes therefore have the same limits as the boxes in QB1comp's list: no sign, decimal point
    ''' or digit-group separator.
    ''' </summary>
    Private Sub QB1car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB1car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' A yds box here cannot hold a negative number, because the minus key is among the rejected
    ''' codes.
    ''' </summary>
    Private Sub RB1yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1yds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Separators typed from habit are dropped. For example, typing "1,250" leaves "1250", because
    ''' the comma (44) is below 48.
    ''' </summary>
    Private Sub QB1caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1caryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2caryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3caryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4caryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Numpad digits with Num Lock on produce the characters '0' to '9', so they pass. With Num
    ''' Lock off, those keys act as navigation keys and raise no KeyPress.
    ''' </summary>
    Private Sub RB2car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB2yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2yds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB3car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB3yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3yds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB4car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB4yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4yds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB5car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5car.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB5yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5yds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' RB1fml and the running back and receiver boxes listed with it accept digits and backspace only.
    ''' </summary>
    Private Sub RB1fml_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1fml.KeyPress, RB2fml.KeyPress, RB2rec.KeyPress, RB2ryds.KeyPress, RB3fml.KeyPress,
            RB3rec.KeyPress, RB3ryds.KeyPress, RB4fml.KeyPress, RB4rec.KeyPress, RB4ryds.KeyPress,
            RB5fml.KeyPress, RB5rec.KeyPress, RB5ryds.KeyPress, WR1car.KeyPress, WR1caryds.KeyPress,
            WR1fml.KeyPress, WR1rec.KeyPress, WR1yds.KeyPress, WR2car.KeyPress, WR2caryds.KeyPress,
            WR2fml.KeyPress, WR2rec.KeyPress, WR2yds.KeyPress, WR3car.KeyPress, WR3caryds.KeyPress,
            WR3fml.KeyPress, WR3rec.KeyPress, WR3yds.KeyPress, WR4car.KeyPress, WR4caryds.KeyPress,
            WR4fml.KeyPress, WR4rec.KeyPress, WR4yds.KeyPress, WR5car.KeyPress, WR5caryds.KeyPress,
            WR5fml.KeyPress, WR5rec.KeyPress, WR5yds.KeyPress, WR6car.KeyPress, WR6caryds.KeyPress,
            WR6fml.KeyPress, WR6rec.KeyPress, WR6yds.KeyPress, WR7car.KeyPress, WR7caryds.KeyPress,
            WR7fml.KeyPress, WR7rec.KeyPress, WR7yds.KeyPress, WR8car.KeyPress, WR8caryds.KeyPress,
            WR8fml.KeyPress, WR8rec.KeyPress, WR8yds.KeyPress
        ' The range check is inclusive at both ends: 48 ('0') and 57 ('9') are kept, while 47
        ' ('/') and 58 (':') are dropped. This body governs all 53 RB and WR boxes in the Handles
        ' list above.
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' RB1rec and RB1ryds stay outside RB1fml's shared list and keep their own copies. So RB1 is
    ''' the only RB box whose rec and ryds filters are separate methods.
    ''' </summary>
    Private Sub RB1rec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1rec.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This body matches RB1fml_KeyPress line for line. Change them together if these boxes are to
    ''' keep one input rule.
    ''' </summary>
    Private Sub RB1ryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1ryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub
End Class
