' Sends double-clicks on KRstarter2 to the KRstarter1 handler.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    Private Sub KRstarter2_DoubleClick(sender As Object, e As EventArgs) Handles KRstarter2.DoubleClick
        ' Arguments are Nothing, so sender cannot identify this slot.
        KRstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
