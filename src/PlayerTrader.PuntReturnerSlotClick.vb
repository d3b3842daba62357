' Double-clicking PRstarter2 runs PRstarter1's double-click handler, passing Nothing for both
' arguments.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub PRstarter2_DoubleClick(sender As Object, e As EventArgs) Handles PRstarter2.DoubleClick
        PRstarter1_DoubleClick(Nothing, Nothing)
    End Sub

End Class
