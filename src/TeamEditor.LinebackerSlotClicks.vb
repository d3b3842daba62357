' Sends double-clicks on LBstarter2, LBstarter3 and LBstarter4 to the LBstarter1 double-click
' handler, so all four controls run the same code.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub LBstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBstarter2.DoubleClick
        ' Both sender and e are passed as Nothing, so the clicked control is not handed on.
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub LBstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBstarter3.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub LBstarter4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBstarter4.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

End Class
