<Collection("forms")>
Public Class InGame3Tests
    ' A game form with both rosters filled with placeholder entries and the visitors on offense
    ' at their own 40, first and ten.
    Private Function NewGame() As InGame
        Module1.vraw = Enumerable.Range(0, 600).Select(Function(i) "V" & i).ToArray()
        Module1.hraw = Enumerable.Range(0, 600).Select(Function(i) "H" & i).ToArray()
        Dim g As New InGame()
        g.vposssb.Visible = True
        g.hposssb.Visible = False
        Module1.yardline = 40
        Module1.Down = 1
        Module1.Distance = 10
        Module1.speeed = 100
        Return g
    End Function

    <Fact>
    Public Sub InterceptionGivesTheBallToTheDefense()
        Dim g As InGame = NewGame()
        Module1.passer = "V28"
        Module1.intid = "H268"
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
