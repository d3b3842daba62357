' Routes double-clicks on DBstarter2, DBstarter3 and DBstarter4 to DBstarter1_DoubleClick, so
' these slots share its behavior.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub DBstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DBstarter2.DoubleClick
        ' Both arguments are Nothing, so the shared handler cannot tell from them which slot was
        ' double-clicked.
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DBstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DBstarter3.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DBstarter4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DBstarter4.DoubleClick
        DBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
