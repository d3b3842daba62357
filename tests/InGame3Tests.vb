<Collection("forms")>
Public Class InGame3Tests
    ' A game between two test teams read through TeamSelect, both coached by hand, with the
    ' visitors on offense at their own 40, first and ten.
    Private Function NewGame() As InGame
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        ts.ReadTeam(TestTeams.WriteTeamFile("Road Owls", Path.Combine(Path.GetTempPath(), "RoadOwls.pelnorix")), False)
        ts.ReadTeam(TestTeams.WriteTeamFile("Home Bears", Path.Combine(Path.GetTempPath(), "HomeBears.pelnorix")), True)
        ts.InjuryBOX.Text = "OFF" : ts.PenaltyBOX.Text = "OFF"
        Module1.vocontrol = True : Module1.vdcontrol = True : Module1.hocontrol = True : Module1.hdcontrol = True
        Dim g As New InGame()
        g.Show()
        g.vposssb.Visible = True
        g.hposssb.Visible = False
        Module1.yardline = 40
        Module1.Down = 1
        Module1.Distance = 10
        Module1.speeed = 10
        Return g
    End Function

    <Fact>
    Public Sub InterceptionGivesTheBallToTheDefense()
        Dim g As InGame = NewGame()
        Module1.passer = Module1.vraw(28)
        Module1.intid = Module1.hraw(268)
        Module1.caughtat = 10
        g.InterceptionAction()
        g.INTreturnAction()
        g.ActionBIGintEND()
        Assert.True(g.hposssb.Visible Or Module1.postTD)
        Assert.Equal(1, CInt(g.vQBData(5, 0).Value))
    End Sub

    <Fact>
    Public Sub DefensiveFoulMovesTheBallFifteenYards()
        Dim g As InGame = NewGame()
        Dim pens As Integer = Module1.hpens
        g.Personal_foulACTION()
        Assert.Equal(55, Module1.yardline)
        Assert.Equal(pens + 1, Module1.hpens)
        Assert.Equal(1, Module1.Down)
    End Sub
End Class
