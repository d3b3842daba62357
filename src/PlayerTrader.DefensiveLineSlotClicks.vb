' Double-clicks on the DLstarter2, DLstarter3 and DLstarter4 controls are all forwarded to
' DLstarter1_DoubleClick, so these slots react exactly as DLstarter1 does.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub DLstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter2.DoubleClick
        ' Both arguments are Nothing, so the shared handler cannot tell from its arguments which
        ' slot was double-clicked.
        Call DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DLstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter3.DoubleClick
        Call DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DLstarter4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter4.DoubleClick
        Call DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
