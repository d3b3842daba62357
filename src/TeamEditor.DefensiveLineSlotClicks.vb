' Sends double-clicks on the second, third and fourth defensive-line starter controls to the first
' one's handler, and keeps the baseDstarters selection at the same index as defpstyle.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub DLstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter2.DoubleClick
        ' Sender and arguments are Nothing, so the shared handler cannot tell which slot was
        ' clicked.
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DLstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter3.DoubleClick
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub DLstarter4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DLstarter4.DoubleClick
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub defpstyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles defpstyle.SelectedIndexChanged
        ' The index is copied as is, so both lists need entries in matching order and count.
        baseDstarters.SelectedIndex = defpstyle.SelectedIndex
    End Sub
End Class
