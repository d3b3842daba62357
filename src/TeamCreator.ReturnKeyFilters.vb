Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Digit filter for LB6gp and the defensive statistic boxes listed with it. The handlers below
    ''' carry their own copies of this rule, so a change to which keys are accepted must be made in
    ''' each copy.
    ''' </summary>
    Private Sub LB6gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LB6gp.KeyPress, DB1gp.KeyPress, DB1int.KeyPress, DB1sk.KeyPress, DB1tfl.KeyPress,
            DB2gp.KeyPress, DB2int.KeyPress, DB2sk.KeyPress, DB2tfl.KeyPress, DB3gp.KeyPress,
            DB3int.KeyPress, DB3sk.KeyPress, DB3tfl.KeyPress, DB4gp.KeyPress, DB4int.KeyPress,
            DB4sk.KeyPress, DB4tfl.KeyPress, DB5gp.KeyPress, DB5int.KeyPress, DB5sk.KeyPress,
            DB5tfl.KeyPress, DB5tkl.KeyPress, DB6gp.KeyPress, DB6int.KeyPress, DB6sk.KeyPress,
            DB6tfl.KeyPress, DB6tkl.KeyPress, DL1int.KeyPress, DL1sk.KeyPress, DL1tfl.KeyPress,
            DL1tkl.KeyPress, DL2TKL.KeyPress, DL2int.KeyPress, DL2sk.KeyPress, DL2tfl.KeyPress,
            DL3int.KeyPress, DL3sk.KeyPress, DL3tfl.KeyPress, DL3tkl.KeyPress, DL4int.KeyPress,
            DL4sk.KeyPress, DL4tfl.KeyPress, DL4tkl.KeyPress, DL5int.KeyPress, DL5sk.KeyPress,
            DL5tfl.KeyPress, DL5tkl.KeyPress, DL6int.KeyPress, DL6sk.KeyPress, DL6tfl.KeyPress,
            DL6tkl.KeyPress, LB1gp.KeyPress, LB1int.KeyPress, LB1sk.KeyPress, LB1tfl.KeyPress,
            LB2gp.KeyPress, LB2int.KeyPress, LB2sk.KeyPress, LB2tfl.KeyPress, LB3gp.KeyPress,
            LB3int.KeyPress, LB3sk.KeyPress, LB3tfl.KeyPress, LB4gp.KeyPress, LB4int.KeyPress,
            LB4sk.KeyPress, LB4tfl.KeyPress, LB4tkl.KeyPress, LB5gp.KeyPress, LB5int.KeyPress,
            LB5sk.KeyPress, LB5tfl.KeyPress, LB5tkl.KeyPress, LB6int.KeyPress, LB6sk.KeyPress,
            LB6tfl.KeyPress, LB6tkl.KeyPress, DB1tkl.KeyPress, DB2tkl.KeyPress, DB3tkl.KeyPress,
            DB4tkl.KeyPress, LB1tkl.KeyPress, LB2tkl.KeyPress, LB3tkl.KeyPress
        ' Code 8 is backspace. It is let through so a typed digit can be removed, which also means
        ' the box can be emptied down to no text at all.
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                ' Handled = True is what stops the text box from inserting the key. Because
                ' KeyChar was already cleared, any later handler on the same event sees Chr(0)
                ' rather than the rejected key.
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each handler is bound to one box through its Handles clause. If a box is renamed or
    ''' replaced, this clause has to name the new control or the filter stops applying.
    ''' </summary>
    Private Sub DL1gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL1gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DL2gp.
    ''' </summary>
    Private Sub DL2gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL2gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DL3gp.
    ''' </summary>
    Private Sub DL3gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL3gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DL4gp.
    ''' </summary>
    Private Sub DL4gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL4gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DL5gp.
    ''' </summary>
    Private Sub DL5gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL5gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DL6gp. Text assigned in code does not raise KeyPress, so this
    ''' rule covers typing only.
    ''' </summary>
    Private Sub DL6gp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DL6gp.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The DB1 to DB6 boxes ending in kr, kryds, pr and pryds each get their own copy of the digit
    ''' filter, four per number. DB1kr's copy also serves the running back and receiver return boxes.
    ''' </summary>
    Private Sub DB1kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB1kr.KeyPress, RB1kr.KeyPress, RB1kryds.KeyPress, RB1pr.KeyPress, RB1pryds.KeyPress,
            RB2kr.KeyPress, RB2kryds.KeyPress, RB2pr.KeyPress, RB2pryds.KeyPress, RB3kr.KeyPress,
            RB3kryds.KeyPress, RB3pr.KeyPress, RB3pryds.KeyPress, RB4kr.KeyPress, RB4kryds.KeyPress,
            RB4pr.KeyPress, RB4pryds.KeyPress, RB5kr.KeyPress, RB5kryds.KeyPress, RB5pr.KeyPress,
            RB5pryds.KeyPress, WR1kr.KeyPress, WR1kryds.KeyPress, WR1pr.KeyPress, WR1pryds.KeyPress,
            WR2kr.KeyPress, WR2kryds.KeyPress, WR2pr.KeyPress, WR2pryds.KeyPress, WR3kr.KeyPress,
            WR3kryds.KeyPress, WR3pr.KeyPress, WR3pryds.KeyPress, WR4kr.KeyPress, WR4kryds.KeyPress,
            WR4pr.KeyPress, WR4pryds.KeyPress, WR5kr.KeyPress, WR5kryds.KeyPress, WR5pr.KeyPress,
            WR5pryds.KeyPress, WR6kr.KeyPress, WR6kryds.KeyPress, WR6pr.KeyPress, WR6pryds.KeyPress,
            WR7kr.KeyPress, WR7kryds.KeyPress, WR7pr.KeyPress, WR7pryds.KeyPress, WR8kr.KeyPress,
            WR8kryds.KeyPress, WR8pr.KeyPress, WR8pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DB1kryds.
    ''' </summary>
    Private Sub DB1kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB1kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DB1pr.
    ''' </summary>
    Private Sub DB1pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB1pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same digit rule applies to DB1pryds.
    ''' </summary>
    Private Sub DB1pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB1pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the DB2 group of four boxes.
    ''' </summary>
    Private Sub DB2kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB2kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB2kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB2kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB2pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB2pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB2pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB2pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the DB3 group of four boxes.
    ''' </summary>
    Private Sub DB3kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB3kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB3kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB3kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB3pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB3pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB3pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB3pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the DB4 group of four boxes.
    ''' </summary>
    Private Sub DB4kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB4kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB4kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB4kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB4pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB4pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB4pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB4pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the DB5 group of four boxes.
    ''' </summary>
    Private Sub DB5kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB5kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB5kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB5kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB5pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB5pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB5pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB5pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the DB6 group of four boxes, the last of the DB digit filters.
    ''' </summary>
    Private Sub DB6kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB6kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB6kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB6kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB6pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB6pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DB6pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB6pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The KR1 to KR4 boxes ending in kr, kryds, pr and pryds follow the same pattern as the DB
    ''' groups, with one copy of the digit filter per box.
    ''' </summary>
    Private Sub KR1kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR1kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR1kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR1pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR1pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the KR2 group of four boxes.
    ''' </summary>
    Private Sub KR2kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR2kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR2kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR2pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR2pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR2pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the KR3 group of four boxes.
    ''' </summary>
    Private Sub KR3kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR3kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR3kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR3pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR3pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR3pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This starts the KR4 group of four boxes.
    ''' </summary>
    Private Sub KR4kr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR4kr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4kryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR4kryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4pr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR4pr.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR4pryds_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KR4pryds.KeyPress
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub PR1rets_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub PR1yds_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1rets_Keypress(sender As Object, e As KeyPressEventArgs)
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub KR1yds_Keypress(sender As Object, e As KeyPressEventArgs)
        If Not Asc(e.KeyChar) = 8 Then
            ' Check to verify entering number.
            If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' If not a number abort.
                e.KeyChar = Chr(0)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Comma filter for QB1name. Code 44 is the comma, the character that separates fields in the
    ''' saved team data, so a comma in a name would split it into two fields. Typing "Smith, Jr."
    ''' leaves "Smith Jr.".
    ''' </summary>
    Private Sub QB1name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB1name.KeyPress
        ' Only the comma is tested. Every other key passes unchanged, including backspace,
        ' letters, digits and spaces.
        If Asc(e.KeyChar) = 44 Then
            ' Clearing KeyChar means any later handler on this event sees Chr(0) instead of a
            ' comma.
            e.KeyChar = Chr(0)
            ' Setting Handled keeps the comma out of the box's text.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB2name.
    ''' </summary>
    Private Sub QB2name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB2name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB3name.
    ''' </summary>
    Private Sub QB3name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB3name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB4name, the last of the name boxes.
    ''' </summary>
    Private Sub QB4name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB4name.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The notes boxes share the name boxes' rule: only the comma is refused, so free text with any
    ''' other punctuation still goes through.
    ''' </summary>
    Private Sub QB1notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB2notes.
    ''' </summary>
    Private Sub QB2notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB3notes.
    ''' </summary>
    Private Sub QB3notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same comma rule applies to QB4notes.
    ''' </summary>
    Private Sub QB4notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The RB notes boxes, numbered 1 to 5, each get their own copy of the comma filter.
    ''' </summary>
    Private Sub RB1notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB2notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB3notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB4notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RB4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub RB5notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RB5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The WR notes boxes, numbered 1 to 8, each get their own copy of the comma filter.
    ''' </summary>
    Private Sub WR1notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR2notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR3notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR4notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR5notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR6notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR7notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub WR8notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WR8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The OL notes boxes, numbered 1 to 8, each get their own copy of the comma filter.
    ''' </summary>
    Private Sub OL1notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL2notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL3notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL4notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL4notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL5notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL5notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL6notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL6notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL7notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL7notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub OL8notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OL8notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The DB notes boxes, numbered 1 to 3, each get their own copy of the comma filter.
    ''' </summary>
    Private Sub DB1notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB1notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB2notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB2notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
    Private Sub DB3notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DB3notes.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
            e.Handled = True
        End If
    End Sub
End Class
