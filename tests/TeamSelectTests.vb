''' <summary>
''' Team files for tests, laid out field by field as TeamDeveloper saves them (516 fields, one
''' comma after each, a line per block); every player slot is filled and rated 70.
''' </summary>
Friend Module TestTeams
    Function WriteTeamFile(name As String, path As String) As String
        Dim abb As String = (name.Replace(" ", "") + "XXX").Substring(0, 4).ToUpper()
        Dim lines As New List(Of String)
        Dim starters As New List(Of String)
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

<Collection("forms")>
Public Class TeamSelectTests
    Private Function TeamPath(name As String) As String
        Return TestTeams.WriteTeamFile(name, Path.Combine(Path.GetTempPath(), name.Replace(" ", "") + ".pelnorix"))
    End Function

    <Fact>
    Public Sub ReadsBothTeamsIntoLabelsAndRosters()
        Using f As New TeamSelect()
            f.ReadTeam(TeamPath("Road Owls"), False)
            f.ReadTeam(TeamPath("Home Bears"), True)
            Assert.Equal("Road Owls", f.Label3.Text)
            Assert.Equal("Home Bears", f.Label4.Text)
            Assert.Equal("Home Bears", hraw(0))
            Assert.Equal("Road Owls", vraw(0))
            Assert.Equal("Home Bears Stadium", f.Stadiumname1.Text)
            Assert.Equal(Color.FromArgb(130, 140, 150), f.hpdSTAR.BackColor)
            ' the name and rating columns InGame reads, name cells with their own font
            Assert.Equal("Road Owls QB4", f.vQBData(1, 3).Value)
            Assert.Equal("Home Bears WR8", f.hWRdata(4, 7).Value)
            Assert.Equal("70", f.hWRdata(5, 7).Value)
            Assert.Equal("Home Bears K5", f.hKdata(3, 4).Value)
            Assert.Equal("Road Owls OL8", f.vOLdata(1, 7).Value)
            Assert.Equal("0", f.vOLdata(2, 7).Value)
            Assert.Equal("Road Owls KR4", f.vKRdata(2, 3).Value)
            Assert.Equal("Home Bears DB6", f.hDBdata(3, 5).Value)
            Assert.Equal(FontStyle.Regular, f.hDLdata(1, 5).Style.Font.Style)
            Assert.True(f.Button7.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickedNameIsStruckOut()
        Using f As New TeamSelect()
            f.ReadTeam(TeamPath("Home Bears"), True)
            GetType(TeamSelect).GetMethod("Roster_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.hLBdata, New DataGridViewCellEventArgs(1, 2)})
            Assert.Equal(FontStyle.Strikeout, f.hLBdata(1, 2).Style.Font.Style)
        End Using
    End Sub

    <Fact>
    Public Sub NextIsRefusedWithOnlyOneTeam()
        Using f As New TeamSelect()
            f.Show()
            f.ReadTeam(TeamPath("Home Bears"), True)
            f.Button7.PerformClick()
            Assert.True(f.Panel1.Visible)
            Assert.False(f.Panel2.Visible)
        End Using
    End Sub
End Class
