' Double-clicking the second punt returner slot runs the first slot's double-click handler.
Partial Public Class TeamEditor
    Inherits Form

    Private Sub PRstarter2_DoubleClick(sender As Object, e As EventArgs) Handles PRstarter2.DoubleClick
        ' Sender and event args are passed as Nothing, not forwarded.
        PRstarter1_DoubleClick(Nothing, Nothing)
    End Sub
End Class
