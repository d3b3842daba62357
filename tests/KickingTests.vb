' The game form is created but not shown, so vposssb reads hidden and every step acts for the
' home side, which has the ball.
<Collection("forms")>
Public Class KickingTests

    Private Function NewGame() As InGame
        ' Every entry starts blank, so only the indices set below carry values.
        Module1.hraw = Enumerable.Repeat("", 600).ToArray()
        Module1.vraw = Enumerable.Repeat("", 600).ToArray()
        Module1.hraw(27) = "HOM" : Module1.vraw(27) = "VIS"
        Module1.hraw(223) = "Kicker"
        Module1.hscore = 0 : Module1.vscore = 0
        Module1.halfover = 0 : Module1.gameover = 0 : Module1.weathernumber = 0
        Module1.hpregameprekick = False
        Dim g As New InGame()
        ' The field goal chooser has to list the same kicker name that hraw(223) holds.
        g.FGchooser.Items.Add("Kicker")
        g.FGchooser.SelectedItem = "Kicker"
        Return g
    End Function

    <Fact>
    Public Sub ExtraPointAddsOneForKickingSideAndKicksOff()
        Dim g = NewGame()
        ' The test expects a made kick from the 2: one point and a pending home kickoff.
        Module1.hraw(225) = "100"
        Module1.yardline = 2
        g.ActionPATresult()
        Assert.Equal(1, Module1.hscore)
        Assert.Equal("1", g.hscoresb.Text)
        Assert.True(Module1.hpregameprekick)
    End Sub

    <Fact>
    Public Sub TwoPointPassCaughtAddsTwoAndRunStoppedAddsNone()
        Dim g = NewGame()
        Module1.passresult = 1
        ' A caught two-point pass (passresult 1) adds 2; the stopped run below (RC -5) keeps the
        ' score at 2.
        g.Action2ptpassEND()
        Assert.Equal(2, Module1.hscore)
        Module1.RC = -5
        g.Action2ptrunEND()
        Assert.Equal(2, Module1.hscore)
        Assert.Contains("fails", g.pbp.Text)
    End Sub

    <Fact>
    Public Sub FieldGoalSetupUsesKickerRatingAndRange()
        Dim g = NewGame()
        Module1.hraw(226) = "80"
        Module1.hraw(228) = "35"
        Module1.yardline = 20
        g.PreFG1action()
        ' From yardline 20, FGlength is expected to be 37, and FGPercent to be 68, which is the 80
        ' from hraw(226) less the 12 the test writes as 6 * 2.
        Assert.Equal(37, Module1.FGlength)
        Assert.Equal(80 - 6 * 2, Module1.FGPercent)
        Assert.True(Module1.preFG1point1)
    End Sub

    ' A punt or a fake on fourth and ten, called with the human buttons in a game between the test
    ' teams (PlayTests), the return team answering the keyboard prompt with key 1.
    Private Function FourthDownPunt(choice As String, seed As Integer) As InGame
        Dim g = PlayTests.NewGame()
        Module1.Down = 4
        ' A fixed seed makes every roll of the punt repeatable.
        Module1.Dice = New Random(seed)
        PlayTests.CallDefense(g)
        g.SPECIAL.PerformClick()
        g.PUNT.PerformClick()
        PlayTests.Play(g)
        ' Controls.Find with True searches nested containers; indexing (0) throws if no button has
        ' that name.
        CType(g.Controls.Find(choice, True)(0), Button).PerformClick()
        PlayTests.Key(g, "1"c)
        PlayTests.Play(g)
        Return g
    End Function

    <Fact>
    Public Sub PuntGivesTheBallToTheReturnTeam()
        Dim g = FourthDownPunt("puntaway", 4)
        Assert.True(g.hposssb.Visible)
        Assert.Contains(Module1.vraw(223) & " punts", g.Gamesummary.Text)
    End Sub

    <Fact>
    Public Sub FakePuntRunReachesItsResult()
        Dim g = FourthDownPunt("puntFakeRun", 4)
        Assert.Contains("fake punt run", g.Gamesummary.Text)
        Assert.Equal(1, Module1.Down)
        ' Down is 1 whichever side ends up with the ball; the visitors should hold it only if the
        ' spot is at or past 50.
        Assert.Equal(Module1.yardline >= 50, g.vposssb.Visible)
    End Sub
    <Fact>
    Public Sub CpuTrailingByTwoAfterALateTouchdownGoesForTwo()
        Dim g = PlayTests.NewGame()
        Module1.vocontrol = False : Module1.hdcontrol = False
        Module1.qtr = 4 : Module1.vscore = 12 : Module1.hscore = 14
        ' Both CPU-coached units (vocontrol and hdcontrol False), trailing 12 to 14 in the fourth
        ' quarter.
        GetType(InGame).GetMethod("CheckotTD", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, Nothing)
        Assert.Equal("They're going for two!", g.pbp.Text)
        PlayTests.Play(g)
        ' The try either fails (12) or ties the game (14).
        Assert.Contains(Module1.vscore, {12, 14})
        Assert.False(Module1.PATsnap)
    End Sub
    <Fact>
    Public Sub MissedFieldGoalInOvertimeEndsTheKickersPossession()
        ' The home side misses after the visitors have had their overtime possession, so the game
        ' is over with the visitors ahead.
        Dim g = PlayTests.NewGame()
        g.vposssb.Visible = False : g.hposssb.Visible = True
        Module1.qtr = 5 : Module1.overtimeselection = 2 : Module1.votposs = 1 : Module1.hotposs = 0
        Module1.vscore = 3 : Module1.hscore = 0
        ' Finally resets the overtime fields even if the assertion fails, so later tests in the
        ' collection start in regulation.
        Try
            g.ENDmissedFG()
            g.Timer3.Stop()
            Assert.True(Module1.game_is_overPOSTSCORE)
        Finally
            Module1.qtr = 1 : Module1.votposs = 0 : Module1.hotposs = 0 : Module1.game_is_overPOSTSCORE = False
        End Try
    End Sub
End Class
