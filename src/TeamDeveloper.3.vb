Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only backspace and the digits 0 to 9 get through. The box can therefore hold an empty string
    ''' or a run of digits of any length, but never a sign, decimal point or space. Code that reads
    ''' the value has to cope with empty text and with numbers too large for an Integer.
    ''' </summary>
    Private Sub K5Stb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5tb.KeyPress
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
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This uses the same digit-and-backspace rule as K5tb. Keep the two ranges identical across
    ''' all kicking and return boxes so they all accept the same input.
    ''' </summary>
    Private Sub K5punts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5p.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub K5Pyds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5pyds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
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
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1kryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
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
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2pryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2kr_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2kr.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2kryds_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2kryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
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
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4pryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4pryds.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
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
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Every notes box has its own handler with the same comma test. Adding a player slot means
    ''' adding a matching handler, or listing the new box in an existing Handles clause.
    ''' </summary>
    Private Sub QB2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub QB3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3notes.KeyPress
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
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
End Class
