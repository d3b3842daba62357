' Kickoff, onside kick and safety free kick chains, driven through Actionroll. NewGame shows
' InGame with two minimal teams.
<Collection("forms")>
Public Class KickoffTests
    Private Function NewGame() As InGame
        vraw = Enumerable.Repeat("", 500).ToArray()
        hraw = Enumerable.Repeat("", 500).ToArray()
        vraw(0) = "Visitors" : hraw(0) = "Homers" : vraw(27) = "VIS" : hraw(27) = "HOM" : vraw(465) = "VIS" : hraw(465) = "HOM"
        vraw(223) = "Vee Kicker" : hraw(223) = "Aitch Kicker" : vraw(418) = "Vee Kicker" : hraw(418) = "Aitch Kicker"
        vraw(203) = "Vee Returner" : hraw(203) = "Aitch Returner" : vraw(419) = "Vee Returner" : hraw(419) = "Aitch Returner"
        vraw(322) = "Vee Backer" : hraw(322) = "Aitch Backer"
        WindowsApplication1.My.MyProject.Forms.TeamSelect.InjuryBOX.Text = "OFF" : WindowsApplication1.My.MyProject.Forms.TeamSelect.PenaltyBOX.Text = "OFF"
        speeed = 500 : vkickoffcontrol = False : hkickoffcontrol = False
        ' Steps left raised by an earlier game in this run would take the first ticks.
        For Each f In GetType(InGame).Assembly.GetType("WindowsApplication1.Module1").GetFields(BindingFlags.NonPublic Or BindingFlags.Static).Where(Function(x) x.FieldType Is GetType(Boolean))
            f.SetValue(Nothing, False)
        Next
        qtr = 1 : Time = "15:00" : gameover = 0 : halfover = 0
        Dim g As New InGame()
        g.Show()
        For Each grid In {g.vKRData, g.hKRdata, g.vSpecialist, g.hSpecialist, g.vDefense, g.hDefense}
            If grid.ColumnCount = 0 Then For c = 0 To 5 : grid.Columns.Add("c" & c, "c" & c) : Next
            While grid.RowCount < 3 : grid.Rows.Add() : End While
        Next
        Return g
    End Function

    Private Sub Run(g As InGame, ticks As Integer)
        For i = 1 To ticks
            g.Actionroll()
            ' A drive header ends the kick; the CPU's next play needs a full roster.
            If g.Gamesummary.Lines.Last().StartsWith("--- ") Then Exit For
        Next
    End Sub

    <Fact>
    Public Sub VisitorKickoffEndsWithReceiverInPossession()
        Dim g = NewGame()
        g.Vkickoff()
        Run(g, 6)
        ' The side named in the last drive header holds the ball where the scoreboard says.
        Assert.StartsWith("--- " & If(g.hposssb.Visible, "Homers", "Visitors") & " @", g.Gamesummary.Lines.Last())
        Assert.Equal(CStr(If(yardline > 50, 100 - yardline, yardline)), g.ballOnsb.Text)
        Assert.Contains("kickoff", g.Gamesummary.Text)
        g.Close()
    End Sub

    <Fact>
    Public Sub OnsideKickReachesResult()
        Dim g = NewGame()
        g.Hkickoff()
        hprekickoff1 = False
        GetType(InGame).GetMethod("Onsideskick_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {Nothing, Nothing})
        Run(g, 1)
        Assert.Contains("onside kick", g.Gamesummary.Text)
        Assert.Equal(65 - kickoffdistance, yardline)
        g.Close()
    End Sub

    <Fact>
    Public Sub SafetyKickStarts()
        Dim g = NewGame()
        g.vposssb.Visible = True : g.hposssb.Visible = False : vstcontrol = False
        safetykickSTART = True
        Run(g, 2)
        Assert.Equal(20, yardline)
        Assert.True(safetypuntAWAY Or puntORsafety = "sends the free kick")
        g.Close()
    End Sub

    ' A third kicker's touchback on a visiting kickoff goes to the first blank row of the
    ' specialist table, below the two kickers already listed.
    <Fact>
    Public Sub ThirdKickerTouchbackTakesTheNextBlankRow()
        Dim g = PlayTests.NewGame()
        g.vSpecialist(0, 0).Value = "First" : g.vSpecialist(0, 1).Value = "Second"
        g.playerchooser.Items.Add(vraw(241)) : g.playerchooser.SelectedItem = vraw(241)
        g.VactionKicksoffknee()
        Assert.Equal(vraw(241), g.vSpecialist(0, 2).Value)
        Assert.Equal("", g.vSpecialist(0, 4).Value)
        g.Close()
    End Sub
End Class
