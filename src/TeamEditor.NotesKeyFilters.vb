' Limits what can be typed into the TeamEditor form's text boxes by filtering their KeyPress
' events. One group of handlers lets through only the digits 0 to 9 and Backspace. The other
' group, used on the name and notes boxes, blocks only the comma and lets every other character
' through. A rejected key is dropped by replacing it with the null character and setting Handled,
' so the box never inserts it. The handlers share no state and can run in any order, because each
' one decides from the single key in its own event arguments.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One method serves both K2lg and K1lg, since its Handles clause lists both KeyPress events.
    ''' It never reads sender, so the two boxes get exactly the same digits-only filter. Each
    ''' control named in a Handles clause must be a WithEvents field of TeamEditor.
    ''' </summary>
    Private Sub K2lg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2lg.KeyPress, K1lg.KeyPress

        ' Backspace (code 8) is let through first so the user can erase digits. Without this outer
        ' test it would fall below 48 in the range check and be blocked. The Delete key raises no
        ' KeyPress, so it needs no exemption here.
        If Asc(e.KeyChar) <> 8 Then
            ' The codes 48 to 57 are the characters '0' to '9'. For example, '7' is 55 and passes,
            ' while '-' (45) and '.' (46) are rejected, so only non-negative whole numbers can be
            ' typed. Or evaluates both comparisons, but a single code can never be both below 48
            ' and above 57.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                ' The character is blanked as well as marked handled, so any other handler on the
                ' same event that reads e.KeyChar sees ChrW(0) rather than the original key.
                e.KeyChar = ChrW(0)
                ' Handled = True is what stops the TextBox from inserting the character. The box's
                ' existing text is left exactly as it was.
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same digits-only filter as K2lg's, copied into a separate method for K3lg. A
    ''' change to the allowed characters has to be made in every copy to keep the boxes consistent.
    ''' </summary>
    Private Sub K3lg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3lg.KeyPress
        ' Enter arrives as code 13. It is not 8, so it goes on to the range test, where 13 < 48
        ' suppresses it.
        If Asc(e.KeyChar) <> 8 Then
            ' Space (32) is below 48, so typing "1 2" leaves "12" in the box.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K4lg filter checks one character at a time. It therefore puts no limit on how many
    ''' digits are entered or how large the value grows.
    ''' </summary>
    Private Sub K4lg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4lg.KeyPress
        ' Because deleting is always allowed, the box can still end up empty. Code that reads the
        ' value has to cope with an empty string.
        If Asc(e.KeyChar) <> 8 Then
            ' Letters fall above the range: 'A' is 65 and 'a' is 97, so both are rejected.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K5lg gets the same digit rule. Leading zeros such as "007" are accepted, because only each
    ''' character's code is checked.
    ''' </summary>
    Private Sub K5lg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5lg.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The method name carries no digit, but its Handles clause ties it to K1short. The Handles
    ''' clause, not the name, decides which box it filters.
    ''' </summary>
    Private Sub Kshort_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1short.KeyPress
        ' The check runs per keystroke, so only characters typed into K1short are tested. Text
        ' assigned to the box in code does not pass through this handler.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K2short box uses the same digits-plus-Backspace rule as the other short boxes.
    ''' </summary>
    Private Sub K2short_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2short.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K3short has its own copy of the digit filter and is not affected by the handlers for other
    ''' boxes.
    ''' </summary>
    Private Sub K3short_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3short.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K4short filter rejects any non-digit key, while Backspace still works.
    ''' </summary>
    Private Sub K4short_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4short.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K5short completes the five short boxes, and each has a separate handler with identical
    ''' logic.
    ''' </summary>
    Private Sub K5short_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5short.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' The name lacks a digit, but this handler is wired to K1mid through its Handles clause.
    ''' </summary>
    Private Sub Kmid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1mid.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K2mid filter admits only codes 48 to 57, plus Backspace.
    ''' </summary>
    Private Sub K2mid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2mid.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K3mid gets the same digits-only rule, and its handler reads nothing but e.KeyChar.
    ''' </summary>
    Private Sub K3mid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3mid.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K4mid filter suppresses a rejected key by setting Handled, so nothing reaches the box.
    ''' </summary>
    Private Sub K4mid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4mid.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K5mid completes the five mid boxes.
    ''' </summary>
    Private Sub K5mid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5mid.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Klong is wired to K1long through its Handles clause, whatever its name says.
    ''' </summary>
    Private Sub Klong_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1long.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K2long accepts only digit characters and Backspace.
    ''' </summary>
    Private Sub K2long_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2long.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K3long filter accepts a digit key such as '0' (48) or '9' (57), the two ends of the
    ''' allowed range.
    ''' </summary>
    Private Sub K3long_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3long.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K4long shares the same rule.
    ''' </summary>
    Private Sub K4long_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4long.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K5long completes the five long boxes.
    ''' </summary>
    Private Sub K5long_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5long.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' KStb is attached to K1tb; the method name and the control name differ.
    ''' </summary>
    Private Sub KStb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1tb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The K2tb filter uses the same digit test as the other tb boxes.
    ''' </summary>
    Private Sub K2Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2tb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K3tb gets the same digit-only rule through its own handler.
    ''' </summary>
    Private Sub K3Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3tb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K4tb uses the same rule.
    ''' </summary>
    Private Sub K4Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4tb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' K5tb completes the five tb boxes.
    ''' </summary>
    Private Sub K5Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5tb.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if some code attaches it to a control
    ''' with AddHandler. Its digit filter is the same as the others'.
    ''' </summary>
    Private Sub Ppunts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pyds has no Handles clause, so it takes effect only once it is attached with AddHandler.
    ''' </summary>
    Private Sub Pyds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' PR1rets is likewise unwired by any Handles clause but applies the same digit rule whenever
    ''' it is attached.
    ''' </summary>
    Private Sub PR1rets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' PR1yds has no Handles clause and only filters once attached.
    ''' </summary>
    Private Sub PR1yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' KR1rets has no Handles clause. VB names are case-insensitive, so the lowercase "p" in
    ''' "Keypress" makes no difference to how it is attached.
    ''' </summary>
    Private Sub KR1rets_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' KR1yds is the last digit filter without a Handles clause.
    ''' </summary>
    Private Sub KR1yds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the comma filter for QB1name. Unlike the digit filters, it blocks a single character
    ''' and allows everything else.
    ''' </summary>
    Private Sub QB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1name.KeyPress
        ' Code 44 is the comma. Typing "Smith, J" leaves "Smith J" in the box.
        If Asc(e.KeyChar) = 44 Then
            ' The comma is replaced with the null character so that other handlers reading the
            ' event see no comma.
            e.KeyChar = ChrW(0)
            ' Every other key, including letters, digits, spaces, Enter and Backspace, skips this
            ' branch and reaches the box unchanged.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same comma rule applies to QB2name.
    ''' </summary>
    Private Sub QB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' QB3name blocks only code 44.
    ''' </summary>
    Private Sub QB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' QB4name has the same comma filter as the other QB name boxes.
    ''' </summary>
    Private Sub QB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The notes boxes use the same comma-only rule as the name boxes. Free text is allowed, but
    ''' typed commas are not.
    ''' </summary>
    Private Sub QB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1notes.KeyPress
        ' Only typed characters are checked, so a comma placed into QB1notes by code is not
        ' removed here.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The QB2notes handler follows the same single-character rule.
    ''' </summary>
    Private Sub QB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The QB3notes filter leaves an empty box valid, since no key is required.
    ''' </summary>
    Private Sub QB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' QB4notes is the last of the QB notes boxes.
    ''' </summary>
    Private Sub QB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The RB notes boxes each get their own comma filter. This one serves RB1notes.
    ''' </summary>
    Private Sub RB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RB2notes uses the same rule.
    ''' </summary>
    Private Sub RB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RB3notes uses the same rule.
    ''' </summary>
    Private Sub RB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RB4notes uses the same rule.
    ''' </summary>
    Private Sub RB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RB5notes completes the five RB notes boxes.
    ''' </summary>
    Private Sub RB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The WR notes boxes, from WR1notes to WR8notes, each have a separate comma handler.
    ''' </summary>
    Private Sub WR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR2notes uses the same rule.
    ''' </summary>
    Private Sub WR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR3notes uses the same rule.
    ''' </summary>
    Private Sub WR3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR4notes uses the same rule.
    ''' </summary>
    Private Sub WR4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR5notes uses the same rule.
    ''' </summary>
    Private Sub WR5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR6notes uses the same rule.
    ''' </summary>
    Private Sub WR6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR7notes uses the same rule.
    ''' </summary>
    Private Sub WR7notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' WR8notes completes the WR series.
    ''' </summary>
    Private Sub WR8notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The OL notes boxes, from OL1notes to OL8notes, follow the same comma-only rule.
    ''' </summary>
    Private Sub OL1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL2notes uses the same rule.
    ''' </summary>
    Private Sub OL2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL3notes uses the same rule.
    ''' </summary>
    Private Sub OL3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL4notes uses the same rule.
    ''' </summary>
    Private Sub OL4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL5notes uses the same rule.
    ''' </summary>
    Private Sub OL5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL6notes uses the same rule.
    ''' </summary>
    Private Sub OL6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL7notes uses the same rule.
    ''' </summary>
    Private Sub OL7notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' OL8notes completes the OL series.
    ''' </summary>
    Private Sub OL8notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The DB notes boxes, from DB1notes to DB6notes, each block typed commas.
    ''' </summary>
    Private Sub DB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DB2notes uses the same rule.
    ''' </summary>
    Private Sub DB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DB3notes uses the same rule.
    ''' </summary>
    Private Sub DB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DB4notes uses the same rule.
    ''' </summary>
    Private Sub DB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DB5notes uses the same rule.
    ''' </summary>
    Private Sub DB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DB6notes completes the DB series.
    ''' </summary>
    Private Sub DB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The LB notes boxes, from LB1notes to LB6notes, use the same filter.
    ''' </summary>
    Private Sub LB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' LB2notes uses the same rule.
    ''' </summary>
    Private Sub LB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' LB3notes uses the same rule.
    ''' </summary>
    Private Sub LB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' LB4notes uses the same rule.
    ''' </summary>
    Private Sub LB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' LB5notes uses the same rule.
    ''' </summary>
    Private Sub LB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' LB6notes completes the LB series.
    ''' </summary>
    Private Sub LB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The DL notes boxes, from DL1notes to DL6notes, block code 44.
    ''' </summary>
    Private Sub DL1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DL2notes uses the same rule.
    ''' </summary>
    Private Sub DL2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DL3notes uses the same rule.
    ''' </summary>
    Private Sub DL3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DL4notes uses the same rule.
    ''' </summary>
    Private Sub DL4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DL5notes uses the same rule.
    ''' </summary>
    Private Sub DL5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' DL6notes completes the DL series.
    ''' </summary>
    Private Sub DL6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Knotes is wired to K1notes through its Handles clause, so the method and control names
    ''' differ.
    ''' </summary>
    Private Sub Knotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K2notes uses the same rule.
    ''' </summary>
    Private Sub K2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K3notes uses the same rule.
    ''' </summary>
    Private Sub K3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K4notes uses the same rule.
    ''' </summary>
    Private Sub K4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K5notes completes the K notes boxes.
    ''' </summary>
    Private Sub K5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Pnotes has no Handles clause, so its comma filter applies only once it is attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub Pnotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' PR1notes is also unwired by any Handles clause.
    ''' </summary>
    Private Sub PR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' PR2notes is also unwired by any Handles clause.
    ''' </summary>
    Private Sub PR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The KR notes boxes, from KR1notes to KR4notes, are wired through Handles and block typed
    ''' commas.
    ''' </summary>
    Private Sub KR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' KR2notes uses the same rule.
    ''' </summary>
    Private Sub KR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' KR3notes uses the same rule.
    ''' </summary>
    Private Sub KR3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' KR4notes completes the KR series.
    ''' </summary>
    Private Sub KR4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextChanged fires for every change to QB1notes, including text set in code. This handler
    ''' performs no work, so the comma rule for this box lives only in its KeyPress handler.
    ''' </summary>
    Private Sub QB1notes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB1notes.TextChanged

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub
End Class
