Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only backspace and the digits 0 to 9 get through. The box can therefore hold an empty string
    ''' or a run of digits of any length, but never a sign, decimal point or space. Code that reads
    ''' the value has to cope with empty text and with numbers too large for an Integer.
    ''' </summary>
    Private Sub K5Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5tb.KeyPress, _
        DB1gp.KeyPress, DB1int.KeyPress, DB1kr.KeyPress, DB1kryds.KeyPress, DB1pr.KeyPress, DB1pryds.KeyPress, DB1sk.KeyPress, DB1tfl.KeyPress, DB1tkl.KeyPress, DB2gp.KeyPress, _
        DB2int.KeyPress, DB2kr.KeyPress, DB2kryds.KeyPress, DB2pr.KeyPress, DB2pryds.KeyPress, DB2sk.KeyPress, DB2tfl.KeyPress, DB2tkl.KeyPress, DB3gp.KeyPress, DB3int.KeyPress, _
        DB3kr.KeyPress, DB3kryds.KeyPress, DB3pr.KeyPress, DB3pryds.KeyPress, DB3sk.KeyPress, DB3tfl.KeyPress, DB3tkl.KeyPress, DB4gp.KeyPress, DB4int.KeyPress, DB4kr.KeyPress, _
        DB4kryds.KeyPress, DB4pr.KeyPress, DB4pryds.KeyPress, DB4sk.KeyPress, DB4tfl.KeyPress, DB4tkl.KeyPress, DB5gp.KeyPress, DB5int.KeyPress, DB5kr.KeyPress, DB5kryds.KeyPress, _
        DB5pr.KeyPress, DB5pryds.KeyPress, DB5sk.KeyPress, DB5tfl.KeyPress, DB5tkl.KeyPress, DB6gp.KeyPress, DB6int.KeyPress, DB6kr.KeyPress, DB6kryds.KeyPress, DB6pr.KeyPress, _
        DB6pryds.KeyPress, DB6sk.KeyPress, DB6tfl.KeyPress, DB6tkl.KeyPress, DL1gp.KeyPress, DL1int.KeyPress, DL1sk.KeyPress, DL1tfl.KeyPress, DL1tkl.KeyPress, DL2TKL.KeyPress, _
        DL2gp.KeyPress, DL2int.KeyPress, DL2sk.KeyPress, DL2tfl.KeyPress, DL3gp.KeyPress, DL3int.KeyPress, DL3sk.KeyPress, DL3tfl.KeyPress, DL3tkl.KeyPress, DL4gp.KeyPress, _
        DL4int.KeyPress, DL4sk.KeyPress, DL4tfl.KeyPress, DL4tkl.KeyPress, DL5gp.KeyPress, DL5int.KeyPress, DL5sk.KeyPress, DL5tfl.KeyPress, DL5tkl.KeyPress, DL6gp.KeyPress, _
        DL6int.KeyPress, DL6sk.KeyPress, DL6tfl.KeyPress, DL6tkl.KeyPress, K1lg.KeyPress, K1midatt.KeyPress, K1midmade.KeyPress, K1p.KeyPress, K1pyds.KeyPress, K1shatt.KeyPress, _
        K1shmade.KeyPress, K1tb.KeyPress, K2lg.KeyPress, K2midatt.KeyPress, K2midmade.KeyPress, K2p.KeyPress, K2pyds.KeyPress, K2shatt.KeyPress, K2shmade.KeyPress, K2tb.KeyPress, _
        K3lg.KeyPress, K3midatt.KeyPress, K3midmade.KeyPress, K3p.KeyPress, K3pyds.KeyPress, K3shatt.KeyPress, K3shmade.KeyPress, K3tb.KeyPress, K4lg.KeyPress, K4midatt.KeyPress, _
        K4midmade.KeyPress, K4p.KeyPress, K4pyds.KeyPress, K4shatt.KeyPress, K4shmade.KeyPress, K4tb.KeyPress, K5lg.KeyPress, K5midatt.KeyPress, K5midmade.KeyPress, K5shatt.KeyPress, _
        K5shmade.KeyPress, LB1gp.KeyPress, LB1int.KeyPress, LB1sk.KeyPress, LB1tfl.KeyPress, LB1tkl.KeyPress, LB2gp.KeyPress, LB2int.KeyPress, LB2sk.KeyPress, LB2tfl.KeyPress, _
        LB2tkl.KeyPress, LB3gp.KeyPress, LB3int.KeyPress, LB3sk.KeyPress, LB3tfl.KeyPress, LB3tkl.KeyPress, LB4gp.KeyPress, LB4int.KeyPress, LB4sk.KeyPress, LB4tfl.KeyPress, _
        LB4tkl.KeyPress, LB5gp.KeyPress, LB5int.KeyPress, LB5sk.KeyPress, LB5tfl.KeyPress, LB5tkl.KeyPress, LB6gp.KeyPress, LB6int.KeyPress, LB6sk.KeyPress, LB6tfl.KeyPress, _
        LB6tkl.KeyPress, OL1exp.KeyPress, OL1passminus.KeyPress, OL1passplus.KeyPress, OL1runminus.KeyPress, OL1runplus.KeyPress, OL2exp.KeyPress, OL2passminus.KeyPress, OL2passplus.KeyPress, OL2runminus.KeyPress, _
        OL2runplus.KeyPress, OL3exp.KeyPress, OL3passminus.KeyPress, OL3passplus.KeyPress, OL3runminus.KeyPress, OL3runplus.KeyPress, OL4exp.KeyPress, OL4passminus.KeyPress, OL4passplus.KeyPress, OL4runminus.KeyPress, _
        OL4runplus.KeyPress, OL5exp.KeyPress, OL5passminus.KeyPress, OL5passplus.KeyPress, OL5runminus.KeyPress, OL5runplus.KeyPress, OL6exp.KeyPress, OL6passminus.KeyPress, OL6passplus.KeyPress, OL6runminus.KeyPress, _
        OL6runplus.KeyPress, OL7exp.KeyPress, OL7passminus.KeyPress, OL7passplus.KeyPress, OL7runminus.KeyPress, OL7runplus.KeyPress, OL8exp.KeyPress, OL8passminus.KeyPress, OL8passplus.KeyPress, OL8runminus.KeyPress, _
        OL8runplus.KeyPress, Penaltycount.KeyPress, QB1att.KeyPress, QB1car.KeyPress, QB1caryds.KeyPress, QB1comp.KeyPress, QB1exp.KeyPress, QB1int.KeyPress, QB1td.KeyPress, QB2att.KeyPress, _
        QB2car.KeyPress, QB2caryds.KeyPress, QB2comp.KeyPress, QB2exp.KeyPress, QB2int.KeyPress, QB2td.KeyPress, QB3att.KeyPress, QB3car.KeyPress, QB3caryds.KeyPress, QB3comp.KeyPress, _
        QB3exp.KeyPress, QB3int.KeyPress, QB3td.KeyPress, QB4att.KeyPress, QB4car.KeyPress, QB4caryds.KeyPress, QB4comp.KeyPress, QB4exp.KeyPress, QB4int.KeyPress, QB4td.KeyPress, _
        RB1car.KeyPress, RB1exp.KeyPress, RB1fml.KeyPress, RB1kr.KeyPress, RB1kryds.KeyPress, RB1pr.KeyPress, RB1pryds.KeyPress, RB1rec.KeyPress, RB1ryds.KeyPress, RB1yds.KeyPress, _
        RB2car.KeyPress, RB2exp.KeyPress, RB2fml.KeyPress, RB2kr.KeyPress, RB2kryds.KeyPress, RB2pr.KeyPress, RB2pryds.KeyPress, RB2rec.KeyPress, RB2ryds.KeyPress, RB2yds.KeyPress, _
        RB3car.KeyPress, RB3exp.KeyPress, RB3fml.KeyPress, RB3kr.KeyPress, RB3kryds.KeyPress, RB3pr.KeyPress, RB3pryds.KeyPress, RB3rec.KeyPress, RB3ryds.KeyPress, RB3yds.KeyPress, _
        RB4car.KeyPress, RB4exp.KeyPress, RB4fml.KeyPress, RB4kr.KeyPress, RB4kryds.KeyPress, RB4pr.KeyPress, RB4pryds.KeyPress, RB4rec.KeyPress, RB4ryds.KeyPress, RB4yds.KeyPress, _
        RB5car.KeyPress, RB5exp.KeyPress, RB5fml.KeyPress, RB5kr.KeyPress, RB5kryds.KeyPress, RB5pr.KeyPress, RB5pryds.KeyPress, RB5rec.KeyPress, RB5ryds.KeyPress, RB5yds.KeyPress, _
        WR1car.KeyPress, WR1caryds.KeyPress, WR1exp.KeyPress, WR1fml.KeyPress, WR1kr.KeyPress, WR1kryds.KeyPress, WR1pr.KeyPress, WR1pryds.KeyPress, WR1rec.KeyPress, WR1yds.KeyPress, _
        WR2car.KeyPress, WR2caryds.KeyPress, WR2exp.KeyPress, WR2fml.KeyPress, WR2kr.KeyPress, WR2kryds.KeyPress, WR2pr.KeyPress, WR2pryds.KeyPress, WR2rec.KeyPress, WR2yds.KeyPress, _
        WR3car.KeyPress, WR3caryds.KeyPress, WR3exp.KeyPress, WR3fml.KeyPress, WR3kr.KeyPress, WR3kryds.KeyPress, WR3pr.KeyPress, WR3pryds.KeyPress, WR3rec.KeyPress, WR3yds.KeyPress, _
        WR4car.KeyPress, WR4caryds.KeyPress, WR4exp.KeyPress, WR4fml.KeyPress, WR4kr.KeyPress, WR4kryds.KeyPress, WR4pr.KeyPress, WR4pryds.KeyPress, WR4rec.KeyPress, WR4yds.KeyPress, _
        WR5car.KeyPress, WR5caryds.KeyPress, WR5exp.KeyPress, WR5fml.KeyPress, WR5kr.KeyPress, WR5kryds.KeyPress, WR5pr.KeyPress, WR5pryds.KeyPress, WR5rec.KeyPress, WR5yds.KeyPress, _
        WR6car.KeyPress, WR6caryds.KeyPress, WR6exp.KeyPress, WR6fml.KeyPress, WR6kr.KeyPress, WR6kryds.KeyPress, WR6pr.KeyPress, WR6pryds.KeyPress, WR6rec.KeyPress, WR6yds.KeyPress, _
        WR7car.KeyPress, WR7caryds.KeyPress, WR7exp.KeyPress, WR7fml.KeyPress, WR7kr.KeyPress, WR7kryds.KeyPress, WR7pr.KeyPress, WR7pryds.KeyPress, WR7rec.KeyPress, WR7yds.KeyPress, _
        WR8car.KeyPress, WR8caryds.KeyPress, WR8exp.KeyPress, WR8fml.KeyPress, WR8kr.KeyPress, WR8kryds.KeyPress, WR8pr.KeyPress, WR8pryds.KeyPress, WR8rec.KeyPress, WR8yds.KeyPress
        ' Backspace is code 8. It is tested first so the user can still delete. Without this test,
        ' the digit range below would reject it, because 8 is below 48.
        If Asc(e.KeyChar) <> 8 Then
            ' Codes 48 through 57 are the characters 0 to 9. Everything outside that range is
            ' rejected, including Enter (13) and other control characters.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                ' Setting Handled to True is what stops the TextBox from inserting the key.
                ' Clearing KeyChar to Chr(0) as well means any other KeyPress handler on the same
                ' event sees no character to insert.
                e.KeyChar = Chr(0)
                ' Worked example: typing "7" gives code 55, inside 48 to 57, so this line is
                ' skipped and the digit is inserted. Typing "-" (45) or "." (46) falls below 48
                ' and lands here, so a negative or decimal value can never be typed into any box
                ' listed above.
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This uses the same digit-and-backspace rule as K5tb. Keep the two ranges identical across
    ''' all kicking and return boxes so they all accept the same input.
    ''' </summary>
    Private Sub K5punts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5p.KeyPress
        ' K5p does not appear in the long Handles list of K5Stb_KeyPress, so this handler is what
        ' filters it. Listing it there as well would only run the same test twice: the first pass
        ' leaves Chr(0), which is code 0, and the second pass refuses it again with the same
        ' result.
        If Asc(e.KeyChar) <> 8 Then
            ' Worked example: typing "1" then "2" passes codes 49 and 50, and the box reads "12".
            ' A space typed between them is code 32 and is refused, so the text cannot become "1
            ' 2".
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Like K5p, K5pyds is missing from the long list above, so its filtering comes only from this
    ''' handler. A Handles clause must name a WithEvents control the form declares, so renaming or
    ''' removing the box means updating this clause too, or the code will not compile.
    ''' </summary>
    Private Sub K5Pyds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5pyds.KeyPress
        ' The Delete key raises no KeyPress at all, so it is never tested here and keeps working.
        ' Only Backspace arrives as a character and needs the code 8 exception.
        If Asc(e.KeyChar) <> 8 Then
            ' Both ends are inclusive: 48 ("0") and 57 ("9") pass, while their neighbours 47 ("/")
            ' and 58 (":") are refused. Digits from the numeric keypad with Num Lock on arrive as
            ' the same codes and pass too.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                ' Chr(0) is the null character. It replaces the typed key in the event data, so
                ' once this handler has run, e.KeyChar no longer holds what the user pressed.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' KR1 to KR4 each have four numeric boxes (pr, pryds, kr, kryds), and each one carries this
    ''' same filter. A new return box needs a handler like this one, or its name added to an
    ''' existing Handles clause, or it will accept any text.
    ''' </summary>
    Private Sub KR1prets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1pr.KeyPress
        ' Nothing here rewrites text that is already in the box, so leading zeros stay. Typing 0,
        ' 0, 7 leaves "007", unlike the colour boxes on TeamCreator, whose TextChanged handlers
        ' write back the parsed number.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This uses the same rule as KR1pr: backspace is checked before the 48 to 57 digit range.
    ''' </summary>
    Private Sub KR1pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1pryds.KeyPress
        ' Backspace can empty the box, so reading code must expect empty text. Val("") gives 0,
        ' whereas CInt("") raises an InvalidCastException.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only the Handles clause binds a handler to its control, so the lower-case "press" in the
    ''' method name has no effect.
    ''' </summary>
    Private Sub KR1kr_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1kr.KeyPress
        ' Enter is code 13 and Tab is code 9. Whenever either reaches KeyPress it is below 48 and
        ' is refused, so neither can put a line break or a tab character into these boxes.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1kryds.KeyPress
        ' A digit run of any length passes, so the text can exceed what an Integer holds.
        ' "99999999999" is eleven digits: CInt on it raises an OverflowException, while Val
        ' returns it as a Double.
        If Asc(e.KeyChar) <> 8 Then
            ' On a US layout, holding Shift with a digit key produces a symbol such as "!" (33) or
            ' "@" (64). Both lie outside 48 to 57 and are refused, even though the same physical
            ' key gives a digit without Shift.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' KR2 repeats the KR1 filters. Changing the allowed characters means editing every handler in
    ''' the group the same way.
    ''' </summary>
    Private Sub KR2prets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2pr.KeyPress
        ' Ctrl combinations that arrive as characters also fall below 48: Ctrl+A is 1, Ctrl+C is 3
        ' and Ctrl+V is 22. This test refuses them like any other non-digit.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' KeyPress runs before the character is inserted. A refused key therefore leaves Text
    ''' unchanged and raises no TextChanged for that keystroke.
    ''' </summary>
    Private Sub KR2pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2pryds.KeyPress
        ' The filter sees one character at a time and never the whole text, so it cannot cap a
        ' value. "9", "99" and "999" are all accepted, and any upper limit has to be applied
        ' wherever the value is read.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2kr_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2kr.KeyPress
        ' Letters are refused in either case: "a" is 97 and "A" is 65, both above 57.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2kryds.KeyPress
        ' The test looks only at the key in e.KeyChar and ignores the caret position. Inserting a
        ' 2 between the digits of "15" to make "125" is accepted exactly like appending a digit at
        ' the end.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each KR3 box is bound to exactly one of these handlers. Dropping the Handles clause from one
    ''' of them leaves only that box unfiltered, while the other three keep their test.
    ''' </summary>
    Private Sub KR3prets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3pr.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3pryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3kr_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3kr.KeyPress
        ' Only digits and Backspace get through, so the only non-numeric content a user can type
        ' into the box is the empty string left after deleting every digit.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3kryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4prets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4pr.KeyPress
        ' Backspace is allowed even when the box is empty or the caret is at the start. The
        ' TextBox then removes nothing, so this handler has no need to check either case.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Because only digits can be typed, Val reads the whole text as one integer. Without the
    ''' filter, Val("12abc") would read 12 and stop at the first letter without any error.
    ''' </summary>
    Private Sub KR4pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4pryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Val also skips spaces, so "1 2" would read as 12. Refusing the space key here keeps the
    ''' shown text and the value read from it the same.
    ''' </summary>
    Private Sub KR4kr_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4kr.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4kryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Code 44 is the comma. It is the only character refused here; every other key passes through
    ''' unchanged, including Enter and backspace.
    ''' </summary>
    Private Sub QB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1notes.KeyPress
        ' Unlike the stat boxes, there is no backspace test here, because backspace is not a comma
        ' and already passes.
        If Asc(e.KeyChar) = 44 Then
            ' Worked example: typing "fast, strong" key by key leaves "fast strong" in the box,
            ' because only the comma keystroke is dropped and the space after it is kept.
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Every notes box has its own handler with the same comma test. Adding a player slot means
    ''' adding a matching handler, or listing the new box in an existing Handles clause.
    ''' </summary>
    Private Sub QB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2notes.KeyPress
        ' Only typed keys reach this test. Text assigned through the Text property from code
        ' raises no KeyPress, so a note loaded into the box that way can still contain a comma.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub QB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3notes.KeyPress
        ' Shift changes the outcome: on a US layout Shift with the comma key gives "<" (60), which
        ' passes. Only the unshifted key, code 44, is refused.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub QB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The RB notes boxes follow the same comma rule as the QB notes boxes.
    ''' </summary>
    Private Sub RB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1notes.KeyPress
        ' Ctrl shortcuts reach KeyPress as codes below 32, none of them equal to 44. Ctrl+C and
        ' Ctrl+V are therefore left untouched in the notes boxes, unlike in the numeric stat
        ' boxes.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The WR notes boxes, 1 through 8, each refuse the comma in the same way.
    ''' </summary>
    Private Sub WR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR1notes.KeyPress
        ' A single equality test against 44 is enough here, so no backspace exception or range
        ' check is needed. Any other key leaves e exactly as it arrived.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR7notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR8notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The OL notes boxes, 1 through 8, each refuse the comma in the same way.
    ''' </summary>
    Private Sub OL1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL7notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL8notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The DB notes boxes, 1 through 6, each refuse the comma in the same way.
    ''' </summary>
    Private Sub DB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB1notes.KeyPress
        ' A note may be emptied completely with Backspace or hold nothing but spaces. This handler
        ' imposes no length or content rule beyond the comma.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The LB notes boxes, 1 through 6, each refuse the comma in the same way.
    ''' </summary>
    Private Sub LB1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The DL notes boxes, 1 through 6, each refuse the comma in the same way.
    ''' </summary>
    Private Sub DL1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL6notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The method name does not match the control, but the Handles clause is what binds it, so
    ''' K1notes is covered here.
    ''' </summary>
    Private Sub Knotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1notes.KeyPress
        ' Worked example: typing "a,b" key by key gives "ab", since the comma is refused and the
        ' letters on either side pass unchanged.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The K notes boxes, 2 through 5, follow the same comma rule as K1notes.
    ''' </summary>
    Private Sub K2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K5notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub Pnotes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub PR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub PR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The notes boxes for KR1 to KR4 refuse the comma just as the other position groups do.
    ''' </summary>
    Private Sub KR1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub KR2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub KR3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub KR4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4notes.KeyPress
        ' Like every notes handler here, this one lets Enter (13) through. Whether Enter then adds
        ' a line break depends on the box's Multiline setting, not on this test.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
End Class
