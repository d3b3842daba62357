''' <summary>
''' Routines shared by TeamCreator and TeamEditor, whose tabs hold the same roster boxes and which
''' save the same team file layout.
''' </summary>
Module TeamForms
    ''' <summary>
    ''' Starter slots that show the box's previous name take its new name, so a renamed starter
    ''' keeps his slots. A box emptied or filled from empty is not followed. previous holds each
    ''' box's text before its last change.
    ''' </summary>
    Sub FollowRename(ByVal previous As Dictionary(Of TextBox, String), ByVal box As TextBox, ByVal slots() As Control)
        Dim prev As String = Nothing
        previous.TryGetValue(box, prev)
        previous(box) = box.Text
        If prev = "" OrElse box.Text = "" Then Exit Sub
        For Each slot As Control In slots
            If slot.Text = prev Then slot.Text = box.Text
        Next
    End Sub

    ''' <summary>
    ''' One line of the team file: the fields joined by commas, with a comma after the last.
    ''' Commas separate the fields, so a comma pasted into any box is written as a space.
    ''' </summary>
    Function TeamLine(ByVal ParamArray fields() As Object) As String
        Return String.Join(",", fields.Select(Function(x) (x & "").Replace(",", " "))) & ","
    End Function
End Module
