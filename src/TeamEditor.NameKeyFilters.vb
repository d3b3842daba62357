' Filters what can be typed into the TeamEditor text boxes by handling their KeyPress events and
' cancelling unwanted characters before the box inserts them. Three rules are used. Teamabb takes
' only letters, spaces and backspace; Coachname and the numbered ...name boxes take anything
' except a comma; every other box handled here takes only digits and backspace. Each handler reads
' the typed character through Asc and cancels a rejected key by setting KeyChar to Chr(0) and
' Handled to True. The handlers keep no state, never read sender and do not call one another, so
' the order in which events arrive does not matter.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Letter filter for Teamabb, worked through its ranges: 'Q' has code 81, inside 65–90, so it
    ''' is kept; 'q' has code 113, inside 97–122, and is kept too; '7' has code 55, outside both
    ''' letter ranges, so it is dropped.
    ''' </summary>
    Private Sub Teamabb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Teamabb.KeyPress
        ' Backspace (code 8) is tested first and skips every other check, so deleting always works
        ' even though 8 lies outside every range tested below.
        If (Asc(e.KeyChar) <> 8) Then
            ' Space (code 32) takes this empty branch, which accepts it by leaving the event
            ' untouched; without it the letter-range test would reject spaces. The test then keeps
            ' 97–122 (a–z) and 65–90 (A–Z), so digits, punctuation and accented letters fall
            ' outside both ranges and are cancelled.
            If (Asc(e.KeyChar) = 32) Then
            ElseIf Not ((Asc(e.KeyChar) >= 97 And Asc(e.KeyChar) <= 122) Or (Asc(e.KeyChar) >= 65 And Asc(e.KeyChar) <= 90)) Then
                ' Blanking KeyChar and setting Handled together keep the character out of the box;
                ' every filter in this class uses this same two-step cancel.
                e.KeyChar = Chr(0)
                ' Handled = True tells the TextBox the key has been dealt with, so its default
                ' insert of the character does not run.
                e.Handled = True
            End If
        End If
    End Sub


    'Coach
    Private Sub TextBox58_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Coachname.KeyPress
        ' Coachname rejects only the comma (code 44); letters, digits, spaces, other punctuation
        ' and backspace all pass. Typing "Lee, J" leaves "Lee J" in the box.
        If (Asc(e.KeyChar) = 44) Then
            ' The check sees one typed character at a time, so text assigned through the Text
            ' property or pasted from the context menu does not pass through this filter.
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'RB
    Private Sub RB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1name.KeyPress
        ' RB1name uses the same comma-only rule as Coachname. Each ...name box has its own copy of
        ' this body rather than a shared handler, so changing the rule means editing every copy to
        ' keep the boxes consistent.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' RB2name: a comma is cancelled, while spaces, digits and backspace reach the box unchanged.
    ''' </summary>
    Private Sub RB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' RB3name follows the same comma-only rule; the sender argument is not read, so the body would
    ''' act the same for any box wired to it.
    ''' </summary>
    Private Sub RB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' RB4name: only code 44 is stopped, so a name such as "O'Neil-Smith" is typed in full.
    ''' </summary>
    Private Sub RB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' RB5name is the last of the five RB name filters; all five cancel the comma and nothing else.
    ''' </summary>
    Private Sub RB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'WR
    Private Sub WR1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR1name.KeyPress
        ' WR1name opens the eight WR name filters, which keep the same comma-only rule as the RB
        ' boxes.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' WR2name: typing "A,B" leaves "AB", because only the middle key is cancelled.
    ''' </summary>
    Private Sub WR2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' WR4name: an empty box stays valid, since the filter rejects a key but never requires any.
    ''' </summary>
    Private Sub WR4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR6name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR7name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR7name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' WR8name is the last of the eight WR name handlers; each one cancels the comma and passes
    ''' every other key.
    ''' </summary>
    Private Sub WR8name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WR8name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'OL
    Private Sub OL1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL1name.KeyPress
        ' OL1name opens the eight OL name filters, each with the same test for code 44.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' OL2name: backspace is code 8, not 44, so it is never blocked here and needs no special case
    ''' as it does in the digit filters.
    ''' </summary>
    Private Sub OL2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL6name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL7name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL7name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' OL8name closes the OL group; all eight OL handlers share this body.
    ''' </summary>
    Private Sub OL8name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OL8name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'DB
    Private Sub DB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB1name.KeyPress
        ' DB1name opens the six DB name filters, which keep the comma-only rule.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' DB6name is the last of the six DB name handlers.
    ''' </summary>
    Private Sub DB6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DB6name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'LB
    Private Sub LB1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB1name.KeyPress
        ' LB1name opens the six LB name filters, each cancelling only the comma.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub LB5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' LB6name closes the LB group with the same single-character check.
    ''' </summary>
    Private Sub LB6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LB6name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'DL
    Private Sub DL1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL1name.KeyPress
        ' DL1name opens the six DL name filters; a typed comma is replaced by Chr(0) and marked
        ' handled.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DL5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' DL6name is the last of the six DL name handlers.
    ''' </summary>
    Private Sub DL6name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DL6name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'K
    Private Sub K1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K1name.KeyPress
        ' K1name opens the five K name filters with the comma-only rule.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub K4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' K5name closes the K group.
    ''' </summary>
    Private Sub K5name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles K5name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'KR
    Private Sub KR1name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR1name.KeyPress
        ' KR1name opens the four KR name filters, the last name group in this class.
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub KR2name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR2name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub KR3name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR3name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' KR4name: like every name filter here, it blocks the comma and lets all other typed keys
    ''' through.
    ''' </summary>
    Private Sub KR4name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KR4name.KeyPress
        If (Asc(e.KeyChar) = 44) Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub

    'Passing
    Private Sub QB1comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digit filter: backspace passes, and any other character outside 48–57 ('0'–'9') is
        ' cancelled. Minus signs and decimal points are dropped, so typing "-12.5" leaves "125";
        ' only non-negative whole numbers can be typed, though the box can still be emptied with
        ' backspace.
        If (Asc(e.KeyChar) <> 8) Then
            ' Control characters other than backspace also fall outside 48–57, so their KeyPress
            ' is marked handled as well.
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1att uses the same digit-only body: '0' is code 48 and '9' is code 57, the two ends of the
    ''' accepted range.
    ''' </summary>
    Private Sub QB1att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1int: a space (code 32) is below 48 and is dropped, so "1 2" is typed as "12".
    ''' </summary>
    Private Sub QB1int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB1td keeps the digit-only rule; the range test has no length limit, so any number of digits
    ''' can be typed.
    ''' </summary>
    Private Sub QB1td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' QB2comp repeats the digit filter used for the QB1 boxes.
    ''' </summary>
    Private Sub QB2comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB2td: a letter such as 'x' (code 120) lies above 57 and is cancelled.
    ''' </summary>
    Private Sub QB2td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' QB3comp starts the QB3 set of digit filters, identical in body to the QB1 and QB2 sets.
    ''' </summary>
    Private Sub QB3comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' QB4comp starts the QB4 set; like the earlier sets, its four handlers share one body.
    ''' </summary>
    Private Sub QB4comp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4att_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4int_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB4td: only backspace and 0–9 get through; a comma, code 44, is below 48 and is cancelled
    ''' here as well.
    ''' </summary>
    Private Sub QB4td_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    'Passing Experience
    Private Sub QB1exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1exp.KeyPress, DB1exp.KeyPress, DB2exp.KeyPress, DB3exp.KeyPress, DB4exp.KeyPress, DB5exp.KeyPress, DB6exp.KeyPress,
        DL1exp.KeyPress, DL2exp.KeyPress, DL3exp.KeyPress, DL4exp.KeyPress, DL5exp.KeyPress, DL6exp.KeyPress,
        K1exp.KeyPress, K2exp.KeyPress, K3exp.KeyPress, K4exp.KeyPress, K5exp.KeyPress, KR1exp.KeyPress,
        KR2exp.KeyPress, KR3exp.KeyPress, KR4exp.KeyPress, LB1exp.KeyPress, LB2exp.KeyPress, LB3exp.KeyPress,
        LB4exp.KeyPress, LB5exp.KeyPress, LB6exp.KeyPress, OL1exp.KeyPress, OL2exp.KeyPress, OL3exp.KeyPress,
        OL4exp.KeyPress, OL5exp.KeyPress, OL6exp.KeyPress, OL7exp.KeyPress, OL8exp.KeyPress, RB1exp.KeyPress,
        RB2exp.KeyPress, RB3exp.KeyPress, RB4exp.KeyPress, RB5exp.KeyPress, WR1exp.KeyPress, WR2exp.KeyPress,
        WR3exp.KeyPress, WR4exp.KeyPress, WR5exp.KeyPress, WR6exp.KeyPress, WR7exp.KeyPress, WR8exp.KeyPress
        ' One handler serves every box in its Handles list, and sender is not read, so all of them
        ' share this digit-only rule. Another box gets the rule by adding its KeyPress to the
        ' list.
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB2exp has its own handler with a body identical to the shared one above, so the two must be
    ''' changed together for the boxes to behave alike.
    ''' </summary>
    Private Sub QB2exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2exp.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB3exp: the same digit-only rule, kept in a separate handler from the shared list.
    ''' </summary>
    Private Sub QB3exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3exp.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB4exp is the last separate exp handler; typing "4th" leaves "4".
    ''' </summary>
    Private Sub QB4exp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4exp.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    'Rush
    Private Sub QB1car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB1car.KeyPress, WR1car.KeyPress, WR2car.KeyPress, WR3car.KeyPress, WR4car.KeyPress, WR5car.KeyPress, WR6car.KeyPress,
        WR7car.KeyPress, WR8car.KeyPress
        ' QB1car and the eight WR ...car boxes share this digit-only rule through the Handles
        ' list.
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' QB2car has its own copy of the digit filter.
    ''' </summary>
    Private Sub QB2car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB2car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB3car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QB4car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' RB1car is handled separately from the shared car list but applies the same digit-only rule.
    ''' </summary>
    Private Sub RB1car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' RB1yds applies the digit filter, so a minus sign cannot be typed and only non-negative whole
    ''' numbers can be entered.
    ''' </summary>
    Private Sub RB1yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' QB1caryds uses the same digit-only body; "+30" becomes "30" because the plus sign (code 43)
    ''' is below 48.
    ''' </summary>
    Private Sub QB1caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB2caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB3caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub QB4caryds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' RB2car: digits and backspace pass, every other key is cancelled.
    ''' </summary>
    Private Sub RB2car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB2car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' RB2yds: the same digit filter; a decimal point (code 46) is below 48 and is dropped.
    ''' </summary>
    Private Sub RB2yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB3car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB3car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB3yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB4car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB4car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB4yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB5car_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB5car.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RB5yds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared digit filter for the five RB and eight WR ...fml boxes; typing "3a" keeps only "3".
    ''' </summary>
    Private Sub RB1fml_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1fml.KeyPress, RB2fml.KeyPress, RB3fml.KeyPress, RB4fml.KeyPress, RB5fml.KeyPress, WR1fml.KeyPress, WR2fml.KeyPress,
        WR3fml.KeyPress, WR4fml.KeyPress, WR5fml.KeyPress, WR6fml.KeyPress, WR7fml.KeyPress, WR8fml.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared digit filter for RB1rec to RB5rec and the DB, DL and LB ...tkl boxes. DL2TKL is
    ''' written with different capitals, which Visual Basic treats as the same identifier because
    ''' names are case-insensitive.
    ''' </summary>
    Private Sub RB1rec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RB1rec.KeyPress, DB1tkl.KeyPress, DB2tkl.KeyPress, DB3tkl.KeyPress, DB4tkl.KeyPress, DB5tkl.KeyPress, DB6tkl.KeyPress,
        DL1tkl.KeyPress, DL2TKL.KeyPress, DL3tkl.KeyPress, DL4tkl.KeyPress, DL5tkl.KeyPress, DL6tkl.KeyPress,
        LB1tkl.KeyPress, LB2tkl.KeyPress, LB3tkl.KeyPress, LB4tkl.KeyPress, LB5tkl.KeyPress, LB6tkl.KeyPress,
        RB2rec.KeyPress, RB3rec.KeyPress, RB4rec.KeyPress, RB5rec.KeyPress
        ' As in every digit filter, the backspace test comes first, since code 8 lies outside
        ' 48–57 and would otherwise be cancelled, leaving no way to delete by typing.
        If (Asc(e.KeyChar) <> 8) Then
            If Not ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57)) Then
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub

End Class
