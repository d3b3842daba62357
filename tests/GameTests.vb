' A whole game, both sides coached by the CPU, started the way the player starts one: TeamSelect
' reads two team files, every coach is set to CPU and the play-by-play to its fastest speed, PLAY
' opens InGame and START GAME begins the coin toss. The play-by-play is logged to the console.
<Collection("forms")>
Public Class GameTests
    <Fact>
    Public Sub CpuGameRunsToFinalScore()
        ' A fresh program: the play-by-play flags other tests may have left raised are lowered, and
        ' with freetoadvance down the timers of their game screens stop at their next tick.
        For Each f In GetType(Module1).GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            If f.FieldType Is GetType(Boolean) And Not {"saveisV", "crowdnoise", "initialboxload", "vcoordinateability", "hcoordinateability", "vPreloadhelmet", "hPreloadhelmet"}.Contains(f.Name) Then f.SetValue(Nothing, False)
        Next
        Pump(Function() False, 2.5)
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        ts.Show()
        For Each t In {"Road Owls", "Home Bears"}
            ts.ReadTeam(TestTeams.WriteTeamFile(t, Path.Combine(Path.GetTempPath(), t.Replace(" ", "") + ".pelnorix")), t.StartsWith("Home"))
        Next
        For Each b In {ts.voffbutton, ts.vdefbutton, ts.hoffbutton, ts.hdefbutton}
            b.Text = "CPU"
        Next
        ts.QLengthBOX.SelectedItem = "5:00"
        ts.PXPspeedBOX.SelectedItem = "100x"
        ts.Button7.PerformClick()
        ts.Button2.PerformClick()
        Dim g = WindowsApplication1.My.MyProject.Forms.InGame
        Dim last As String = ""
        AddHandler g.pbp.TextChanged, Sub()
                                          If g.pbp.Text = last Then Exit Sub
                                          last = g.pbp.Text
                                          Console.WriteLine($"Q{qtr} {Time} {g.downsb.Text}&{g.Distancesb.Text} @{yardline} {If(g.vposssb.Visible, "V", "H")} {vscore}-{hscore} | {last}")
                                      End Sub
        g.startgame.PerformClick()
        Dim scores As New List(Of Integer)
        Pump(Function()
                 If scores.Count = 0 OrElse scores.Last() <> vscore + hscore Then scores.Add(vscore + hscore)
                 Return g.Gamesummary.Text.Contains("Game Over")
             End Function, 55)
        Console.WriteLine(g.Gamesummary.Text)
        Assert.Contains("Game Over", g.Gamesummary.Text)
        Assert.NotEqual(vscore, hscore)
        Assert.True(qtr >= 4)
        Assert.Contains("HALFTIME", g.Gamesummary.Text)
        Assert.Equal(CStr(vscore) & "-" & CStr(hscore), g.vscoresb.Text & "-" & g.hscoresb.Text)
        ' A touchdown (6) and its try (1 or 2) show as two steps; a field goal 3, a safety 2.
        Assert.All(scores.Zip(scores.Skip(1), Function(a, b) b - a), Sub(d) Assert.Contains(d, {1, 2, 3, 6}))
        g.Close()
        ts.Close()
    End Sub

    <Fact>
    Public Sub NextGameStartsWithInjuriesOnAndHealthyCounts()
        ' A previous game left both Noinjury flags raised; the user strikes out the visitors' QB1.
        vNoinjury = 1
        hNoinjury = 1
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        ts.Show()
        For Each t In {"Road Owls", "Home Bears"}
            ts.ReadTeam(TestTeams.WriteTeamFile(t, Path.Combine(Path.GetTempPath(), t.Replace(" ", "") + ".pelnorix")), t.StartsWith("Home"))
        Next
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ts.vQBData, {New DataGridViewCellEventArgs(1, 0)})
        ts.InjuryBOX.Text = "ON"
        ts.Button7.PerformClick()
        ts.Button2.PerformClick()
        Assert.Equal({0, 0, 3, 5, 8, 8, 4, 5, 8, 8}, {vNoinjury, hNoinjury, vQBactive, vRBactive, vWRactive, vOLactive, hQBactive, hRBactive, hWRactive, hOLactive})
        WindowsApplication1.My.MyProject.Forms.InGame.Close()
        ts.Close()
    End Sub

    Private Sub Pump(done As Func(Of Boolean), seconds As Double)
        Dim watch = Stopwatch.StartNew()
        While Not done() And watch.Elapsed.TotalSeconds < seconds
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        End While
    End Sub
End Class
