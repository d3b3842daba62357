''' <summary>
''' Runs an action that opens dialogs and answers them from a timer ticking inside their modal
''' loop: a file dialog gets the path typed into its name box, then Yes, OK, Open or Save is pressed.
''' </summary>
Public Module DialogDriver
    Public Sub Drive(act As Action, Optional path As String = Nothing)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Namespace = "WindowsApplication1" Then Continue For
                                   Dim all = AllControls(f)
                                   If path IsNot Nothing Then
                                       For Each c In all.OfType(Of ComboBox)().Where(Function(x) x.GetType() Is GetType(ComboBox) AndAlso x.DropDownStyle = ComboBoxStyle.DropDown)
                                           c.Text = path
                                       Next
                                   End If
                                   Dim b = all.OfType(Of Button)().FirstOrDefault(Function(x) {"Yes", "OK", "Open", "Save"}.Contains(x.Text.Replace("&", "")))
                                   If b IsNot Nothing Then f.BeginInvoke(New Action(AddressOf b.PerformClick))
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    Private Function AllControls(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(AllControls(x))
        Next
        Return l
    End Function
End Module
