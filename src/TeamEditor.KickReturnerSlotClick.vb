' Makes double-clicking KRstarter2 do exactly what double-clicking KRstarter1 does, by calling
' KRstarter1's handler.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

#Region "Event Handlers"

    Private Sub KRstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRstarter2.DoubleClick

        ' Sender and e are passed as Nothing, so the called handler cannot tell which control was
        ' clicked.
        KRstarter1_DoubleClick(Nothing, Nothing)

    End Sub

#End Region

End Class
