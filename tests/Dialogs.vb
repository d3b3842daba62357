''' <summary>
''' Answers the dialogs that the code under test opens, from a timer that ticks inside their modal
''' loop: a file dialog gets the path typed into its name box and its Save/Open button pressed, a
''' message box is noted in Messages and answered Yes or OK.
''' </summary>
Friend Module Dialogs
    Friend Messages As New List(Of String)

    Friend Sub Answer(Optional path As String = Nothing, Optional seconds As Integer = 10)
        Messages.Clear()
        Dim ticks As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ticks += 1
                               If ticks > seconds * 10 Then t.Stop()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not f.Modal Then Continue For
                                   Dim all = AllControls(f).ToList()
                                   Dim name = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                   Dim press As String()
                                   If name IsNot Nothing AndAlso all.OfType(Of Button)().Any(Function(x) x.Text = "Cancel") AndAlso all.Any(Function(c) c.Text = "File name:") Then
                                       name.Text = path
                                       press = {"Save", "Open"}
                                   Else
                                       Messages.Add(String.Join(" ", all.Where(Function(c) TypeOf c IsNot Button).Select(Function(c) c.Text)) & f.Text)
                                       press = {"Yes", "&Yes", "OK", "&OK"}
                                   End If
                                   Dim b = all.OfType(Of Button)().FirstOrDefault(Function(x) press.Contains(x.Text))
                                   If b IsNot Nothing Then b.PerformClick() Else f.Close()
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function
End Module
