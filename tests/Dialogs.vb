''' <summary>
''' Answers the next file dialog that the code under test opens: a timer ticking inside the
''' dialog's modal loop types the path into its file name box and presses Save or Open.
''' </summary>
Friend Module Dialogs
    Friend Sub AnswerFileDialog(path As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim all = AllControls(f).ToList()
                                   Dim name = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                   Dim ok = all.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save" Or b.Text = "Open")
                                   If Not f.Modal Or name Is Nothing Or ok Is Nothing Then Continue For
                                   t.Stop()
                                   name.Text = path
                                   ok.PerformClick()
                                   Exit Sub
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function
End Module
