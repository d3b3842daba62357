''' <summary>
''' Runs an action that opens dialogs and answers them from a timer ticking inside their modal
''' loop: a file dialog gets the path typed into its name box, then Yes, OK, Open or Save is pressed.
''' </summary>
Public Module DialogDriver
    Public Sub Drive(act As Action, Optional path As String = Nothing)
        ' Mono's file dialog opens in the folder it last used; one since removed leaves it in a
        ' virtual folder where a typed path is not taken, so it starts in the temp folder.
        Dim config = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
        If config IsNot Nothing Then config.GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", IO.Path.GetTempPath()})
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

Friend Module KeyInput
    ''' <summary>Types one key into a control as the user would; True when the control refuses it.</summary>
    Friend Function Press(c As Control, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
        Return e.Handled
    End Function
End Module

''' <summary>
''' Team files for tests, laid out field by field as TeamDeveloper saves them (516 fields, one
''' comma after each, a line per block); every player slot is filled and rated 70.
''' </summary>
Friend Module TestTeams
    Function WriteTeamFile(name As String, path As String) As String
        Dim abb As String = (name.Replace(" ", "") + "XXX").Substring(0, 4).ToUpper()
        Dim lines As New List(Of String)
        ' 0-27: name, name/road/home colours, no third colour, helmets, abbreviation
        lines.Add(name + "," + String.Join(",", Enumerable.Range(1, 18).Select(Function(i) CStr(i * 10))) + ",X,0,0,0,250,250,")
        lines.Add("My.Resources.Denver1,My.Resources.Denver1R," + abb + ",")
        ' position, count and the fields after the name (QB 28, RB 60, WR 115, KR 203, K 223,
        ' DB 268, LB 322, DL 364)
        For Each g In {"QB|4|70,A,70,0,1,,0", "RB|5|70,0,Balanced,0,70,0,70,70,,0", "WR|8|70,0,Balanced,0,70,0,70,70,,0",
                       "KR|4|70,70,,0", "K|5|70,10,10,10,10,1,,0", "DB|6|70,70,70,0,70,70,,0", "LB|6|70,70,70,0,,0", "DL|6|70,70,70,0,,0"}
            Dim p() As String = g.Split("|"c)
            For n = 1 To CInt(p(1))
                lines.Add(name + " " + p(0) + CStr(n) + "," + p(2) + ",")
            Next
        Next
        Dim pl = Function(pos As String, n As Integer) name + " " + pos + CStr(n)
        ' 406-433: coach, styles, then QB, RB x2, WR x3, P, K, KO, KR x2, PR x2, DB x4, LB x3, DL x4
        lines.Add("Coach " + abb + ",0,4-3,Mid,")
        lines.Add(String.Join(",", {pl("QB", 1), pl("RB", 1), pl("RB", 2), pl("WR", 1), pl("WR", 2), pl("WR", 3), pl("K", 1), pl("K", 1), pl("K", 1),
                                    pl("KR", 1), pl("KR", 2), pl("KR", 1), pl("KR", 2), pl("DB", 1), pl("DB", 2), pl("DB", 3), pl("DB", 4),
                                    pl("LB", 1), pl("LB", 2), pl("LB", 3), pl("DL", 1), pl("DL", 2), pl("DL", 3), pl("DL", 4)}) + ",")
        ' 434-468: city, stadium, attendance, capacity, 12 temperatures, 12 rainfalls, windy,
        ' 463 flag, penalties a game, full name, accent colour
        lines.Add(name + " City," + name + " Stadium,60000,70000,")
        lines.Add(String.Join(",", Enumerable.Repeat("60", 12)) + "," + String.Join(",", Enumerable.Repeat("0", 12)) + ",")
        lines.Add("0,0,5," + name + ",200,100,50,")
        ' 469-515: eight linemen, five line starters, level, season length
        For n = 1 To 8
            lines.Add(pl("OL", n) + ",0,0,,0,")
        Next
        lines.Add(String.Join(",", Enumerable.Range(1, 5).Select(Function(n) pl("OL", n))) + ",")
        lines.Add("0,16,,,,,,,,,,,")
        File.WriteAllLines(path, lines)
        Return path
    End Function
End Module
