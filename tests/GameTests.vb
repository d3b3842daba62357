' A whole game, both sides coached by the CPU, started the way the player starts one: TeamSelect
' reads two team files, every coach is set to CPU and the play-by-play to its fastest speed, PLAY
' opens InGame and START GAME begins the coin toss. The play-by-play is logged to the console.
<Collection("forms")>
Public Class GameTests
    <Fact>
    Public Sub CpuGameRunsToFinalScore()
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
        Dim watch = Stopwatch.StartNew()
        Dim scores As New List(Of Integer)
        While Not g.Gamesummary.Text.Contains("Game Over") And watch.Elapsed.TotalSeconds < 55
            Application.DoEvents()
            Threading.Thread.Sleep(1)
            If scores.Count = 0 OrElse scores.Last() <> vscore + hscore Then scores.Add(vscore + hscore)
        End While
        Console.WriteLine(g.Gamesummary.Text)
        Assert.Contains("Game Over", g.Gamesummary.Text)
        Assert.NotEqual(vscore, hscore)
        Assert.True(qtr >= 4)
        Assert.All(scores.Zip(scores.Skip(1), Function(a, b) b - a), Sub(d) Assert.Contains(d, {1, 2, 3, 6, 7, 8}))
        g.Close()
        ts.Close()
    End Sub
End Class
