' Double-clicks on LBstarter2, LBstarter3 and LBstarter4 all run LBstarter1_DoubleClick, passing
' Nothing for both arguments.
Partial Public Class PlayerTrader
    Inherits Form

    Private Sub LBstarter2_DoubleClick(sender As Object, e As EventArgs) Handles LBstarter2.DoubleClick
        ' Because sender is Nothing, the shared handler cannot tell from its arguments which
        ' control was double-clicked.
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub LBstarter3_DoubleClick(sender As Object, e As EventArgs) Handles LBstarter3.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub LBstarter4_DoubleClick(sender As Object, e As EventArgs) Handles LBstarter4.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
