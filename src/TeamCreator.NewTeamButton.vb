' Confirms that unsaved changes may be discarded, then replaces this form with a fresh, empty
' TeamCreator; answering No keeps the current form open.
Partial Public Class TeamCreator
    Inherits Form

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As Integer = MsgBox("Unsaved changes will be lost. Are you sure you want to generate a new team?", MsgBoxStyle.YesNo, "PELNORIX Football")
        If result = MsgBoxResult.Yes Then
            ' The new form is created and shown before Me.Close runs.
            Dim TeamCreatorform = New TeamCreator()
            TeamCreatorform.Show()
            Me.Close()
        Else
            Me.Show()
            ' User chose No.
        End If

    End Sub
End Class
