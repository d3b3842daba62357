' A double-click on PRstarter2 runs PRstarter1's double-click handler.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    Private Sub PRstarter2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PRstarter2.DoubleClick
        ' That handler receives Nothing for both sender and e here.
        PRstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
