''' <summary>
''' Tests single InGame steps: each builds a fresh form over 600-entry rosters of "7", with names at
''' index 0 and abbreviations at index 27, calls private handlers through reflection and checks the
''' shared module fields and the form's controls. The "forms" collection keeps these tests from
''' running in parallel with other form tests, since they all share those module fields. Tests that
''' start the form's timer chain stop Timer3 at the end so it does not keep ticking.
''' </summary>
<Collection("forms")>
Public Class GameFlowTests
    Private Function NewGame() As InGame
        vraw = Enumerable.Repeat("7", 600).ToArray()
        hraw = Enumerable.Repeat("7", 600).ToArray()
        vraw(0) = "Visitors" : vraw(27) = "VIS" : hraw(0) = "Homers" : hraw(27) = "HOM"
        Return New InGame()
    End Function

    Private Sub CallPrivate(g As InGame, name As String, ParamArray args() As Object)
        ' GetMethod with NonPublic and Instance finds the private handlers; event handlers take a
        ' sender and an EventArgs, so callers pass Nothing and EventArgs.Empty.
        GetType(InGame).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, If(args.Length = 0, Nothing, args))
    End Sub

    <Fact>
    Public Sub TimeoutStopsClockAndLowersVisitorTimeouts()
        Dim g = NewGame()
        vTOL = 3 : clockRunning = True
        ' From 3 timeouts the click should leave 2, show "2" on the scoreboard and stop a running
        ' clock.
        CallPrivate(g, "VTIMEOUT_Click", Nothing, EventArgs.Empty)
        Assert.Equal(2, vTOL)
        Assert.Equal("2", g.vTOLsb.Text)
        Assert.False(clockRunning)
    End Sub

    <Fact>
    Public Sub SpikeIsLoggedAtTheSpotOfTheBall()
        Dim g = NewGame()
        ' The earlier spot is HOM 44 and the current spot is 22, and the log is expected at "VIS
        ' 22", so the spike uses the current spot.
        priorside = "HOM" : prioryardline = "44" : yardline = 22 : g.ballOnsb.Text = "22"
        CallPrivate(g, "SPIKE_Click", Nothing, EventArgs.Empty)
        g.Spike2action()
        g.Timer3.Stop()
        Assert.Contains("@ VIS 22 ", g.Gamesummary.Text)
    End Sub

    <Fact>
    Public Sub ClockEndsHalfAndGame()
        Dim g = NewGame()
        ' With 15 seconds left in the second quarter, one Clock call should reach 0:00 and set
        ' halfover to 1.
        qtr = 2 : Time = "0:15"
        CallPrivate(g, "Clock")
        Assert.Equal("0:00", g.Timesb.Text)
        Assert.Equal(1, halfover)
        CallPrivate(g, "Checkendhalfgame")
        Assert.True(halftimeSTART)
        ' Lowered so the halftime flag does not carry into the fourth-quarter check below.
        halftimeSTART = False
        qtr = 4 : Time = "0:15" : OTends = False
        CallPrivate(g, "Clock")
        Assert.Equal(-1, gameover)
        g.Timer3.Stop()
    End Sub

    <Fact>
    Public Sub FourthDownShortTurnsBallOver()
        Dim g = NewGame()
        ' The form is not shown, so vposssb reads hidden: the home side has the ball.
        Down = 4 : Distance = 5 : Runyards = 2 : yardline = 60 : qtr = 1 : Time = "10:00"
        ' Fourth and 5 with a 2-yard gain is 3 short, so possession should change and the visitors
        ' start first and ten.
        CallPrivate(g, "Check1Dor4Daction")
        Assert.Contains("The Visitors take over on downs", g.pbp.Text)
        Assert.Equal(1, Down)
        Assert.Equal("10", g.Distancesb.Text)
        g.Timer3.Stop()
    End Sub

    <Fact>
    Public Sub CsvButtonWritesPlayerStats()
        Dim g = NewGame()
        g.vQBData.ColumnCount = 2
        g.vQBData.Rows.Add("Joe Passer", "12")
        CallPrivate(g, "CSV_Click", Nothing, EventArgs.Empty)
        ' The file name comes from the abbreviations set in NewGame: "VIS at HOM stats.csv".
        Dim path = Application.StartupPath & "/VIS at HOM stats.csv"
        Assert.Contains("vQBData,Joe Passer,12", File.ReadAllText(path))
        File.Delete(path)
    End Sub
    <Fact>
    Public Sub PlayerOutForTheQuarterReturnsAtItsEnd()
        Dim g = NewGame()
        ' vRB2injured is raised and the active count is set to 4; the name in vQinjury should
        ' clear the injury and raise the count to 5.
        vraw(71) = "Bo Back" : vRB2injured = True : vRBactive = 4
        vQinjury(0) = "Bo Back"
        CallPrivate(g, "QInjuryUpdate")
        Assert.False(vRB2injured)
        Assert.Equal(5, vRBactive)
        Assert.Contains("Bo Back - returns", g.InjuryUpdateBox.Text)
    End Sub
End Class
