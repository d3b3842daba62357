' Frees trade slots on the form and keeps the trade button's enabled state in step with which
' slots remain filled. Each slot has a player box, a position box, a notes box and a remove
' button, named by side (h or v) and number 1 to 4. A remove handler blanks and hides its own
' slot's controls, then reruns the position-list handler of the opposite side, then sets the trade
' button. A slot counts as filled only while its position box is visible, so a removal must hide
' that box before the check. The KeyPress handlers stop commas from being typed into any of the
' eight notes boxes.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the player, position and notes text as well as hiding them, so a stale value cannot
    ''' reappear when the slot is filled again.
    ''' </summary>
    Private Sub h3remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h3remove.Click
        h3remove.Visible = False
        h3player.Text = ""
        h3player.Visible = False
        h3pos.Text = ""
        h3pos.Visible = False
        h3notes.Text = ""
        h3notes.Visible = False
        ' Both arguments are Nothing, so vpositions_SelectedIndexChanged must not rely on sender
        ' or e when called this way.
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        ' This runs after h3pos was hidden, so it sees only the slots that remain. If h3 was the
        ' only filled slot, all eight tests are False and trade is disabled. If v2 is still
        ' filled, trade stays enabled.
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as h3remove_Click, applied to the h4 controls.
    ''' </summary>
    Private Sub h4remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h4remove.Click
        h4remove.Visible = False
        h4player.Text = ""
        h4player.Visible = False
        h4pos.Text = ""
        h4pos.Visible = False
        h4notes.Text = ""
        h4notes.Visible = False
        ' The h slots refresh through the v-side handler. The v slots below use
        ' hpositions_SelectedIndexChanged instead.
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each v remove handler clears its own slot. It then calls the h-side position handler rather
    ''' than the v-side one.
    ''' </summary>
    Private Sub v1remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v1remove.Click
        v1remove.Visible = False
        v1player.Text = ""
        v1player.Visible = False
        v1pos.Text = ""
        v1pos.Visible = False
        v1notes.Text = ""
        v1notes.Visible = False
        hpositions_SelectedIndexChanged(Nothing, Nothing)
        ' The same eight-box check appears in every remove handler. A new slot added to the form
        ' must be added to all of these checks.
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    Private Sub v2remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v2remove.Click
        v2remove.Visible = False
        v2player.Text = ""
        v2player.Visible = False
        v2pos.Text = ""
        v2pos.Visible = False
        v2notes.Text = ""
        v2notes.Visible = False
        hpositions_SelectedIndexChanged(Nothing, Nothing)
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    Private Sub v3remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v3remove.Click
        v3remove.Visible = False
        v3player.Text = ""
        v3player.Visible = False
        v3pos.Text = ""
        v3pos.Visible = False
        v3notes.Text = ""
        v3notes.Visible = False
        hpositions_SelectedIndexChanged(Nothing, Nothing)
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the h removals, the v removals refresh through hpositions_SelectedIndexChanged.
    ''' </summary>
    Private Sub v4remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v4remove.Click
        v4remove.Visible = False
        v4player.Text = ""
        v4player.Visible = False
        v4pos.Text = ""
        v4pos.Visible = False
        v4notes.Text = ""
        v4notes.Visible = False
        hpositions_SelectedIndexChanged(Nothing, Nothing)
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each notes box has its own identical handler, so every box rejects commas in the same way.
    ''' </summary>
    Private Sub v1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles v1notes.KeyPress
        ' Asc returns 44 for a comma. Replacing KeyChar with ChrW(0) and setting Handled stops the
        ' TextBox from inserting it. Text that does not arrive through KeyPress, such as text
        ' assigned in code, is not filtered here.
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub v2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles v2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub v3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles v3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub v4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles v4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The h notes boxes apply the same comma rule as the v boxes.
    ''' </summary>
    Private Sub h1notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles h1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub h2notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles h2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private Sub h3notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles h3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The last of the eight identical filters. A new notes box needs a handler like this one to
    ''' reject commas as well.
    ''' </summary>
    Private Sub h4notes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles h4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

End Class
