' Keeps the depth chart's starter labels consistent with the roster name boxes as those boxes are
' edited. Each handler first passes the shared namePrev value, the edited box and the affected
' starter labels to FollowRename. It then checks each of those labels against the name boxes of
' its position group and resets any label that matches none of them to "(none)". Finally it calls
' CalcRatings. The defensive back boxes also feed the kick and punt returner labels, so DB5name
' and DB6name run their own back checks and then hand over to the DB4name handler, which covers
' the returners and the rating update. The rename step runs before the checks, so the checks see
' whatever FollowRename leaves in the labels.
Imports System.Math
Imports System.Byte
Imports System.Object
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke. A starter whose name is being retyped follows each changed
    ''' character, so he keeps his slot. This
    ''' handler also rechecks the kick and punt returner starters.
    ''' </summary>
    Private Sub DB4name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DB4name.TextChanged
        ' The label list covers every starter that can hold a defensive back's name, including the
        ' four returner labels, since the returner checks below also compare against the six back
        ' boxes.
        FollowRename(namePrev, DB4name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A starter is reset only when all six inequalities hold, meaning its text equals none of
        ' the back boxes. For example, DBstarter1 reads "Cole", the user changes DB3name from
        ' "Cole" to "Cold", and no other back box reads "Cole". Unless the rename step has already
        ' set the label to "Cold", every comparison is unequal and the label becomes "(none)".
        ' Plain And evaluates all six comparisons without short-circuiting, which does not change
        ' the result. Case handling follows the project's Option Compare setting.
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If
        ' Each back starter is tested on its own, so two labels holding the same name are both
        ' kept; nothing in these checks compares the starters with one another.
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' A returner choice is kept if any running back, receiver, defensive back or returner box
        ' holds the same text. Because one match is enough, emptying one of two boxes that share a
        ' name leaves the starter in place. A starter with empty text is also kept while any of
        ' these boxes is empty.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            ' A label already showing "(none)" stays that way unless some name box holds that
            ' exact text, so running these checks a second time changes nothing.
            KRstarter1.Text = "(none)"
        End If
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' CalcRatings runs last, after every label has been settled, so the ratings are computed
        ' from the final set of starters for this edit.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' The defensive back starters are rechecked here, then DB4name's checks run, which also
    ''' cover the kick and punt returner labels and recalculate the ratings.
    ''' </summary>
    Private Sub DB5name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DB5name.TextChanged
        ' The label list is the same as in the DB4name handler, but DB5name is passed as the
        ' edited box so the rename step works on this box.
        FollowRename(namePrev, DB5name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' Handing over to the DB4name handler adds the returner checks and the rating update. That
        ' handler repeats FollowRename, now with DB4name as the edited box, and repeats the back
        ' checks, which leave the already settled labels unchanged.
        DB4name_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same checks as the DB5name handler, run when DB6name changes.
    ''' </summary>
    Private Sub DB6name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DB6name.TextChanged
        ' DB6name gets the same treatment as DB5name: the rename step, the four back checks, and
        ' then the DB4name handler for returners and ratings.
        FollowRename(namePrev, DB6name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' The DB4name handler reads neither sender nor e, so passing this event's arguments on has
        ' no effect on what it does.
        DB4name_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Rechecks the four linebacker starters against the six linebacker boxes when LB1name changes,
    ''' then recalculates ratings. No returner label is checked against linebacker boxes, so unlike
    ''' the back handlers there is no returner pass.
    ''' </summary>
    Private Sub LB1name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB1name.TextChanged
        ' Only the linebacker starter labels go to the rename step, since no other label is
        ' checked against the linebacker boxes here.
        FollowRename(namePrev, LB1name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' A linebacker starter survives only if its text equals one of LB1name through LB6name. An
        ' empty starter is kept while any of those boxes is empty, and a starter whose name no box
        ' still holds is reset to "(none)".
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Ratings are recalculated on every change to LB1name, even when no label was altered.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' LB2name runs the same steps as LB1name, passing itself as the edited box, so edits in either
    ''' box keep the linebacker starters in step.
    ''' </summary>
    Private Sub LB2name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB2name.TextChanged
        FollowRename(namePrev, LB2name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' As in the other handlers, the rating update comes after the label checks so it works
        ' from the settled lineup.
        CalcRatings()
    End Sub

End Class
