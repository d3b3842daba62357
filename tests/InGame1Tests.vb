' Issue 4 (InGame group 1): kickoff, onside kick and safety free kick chains, driven through
' Actionroll. NewGame shows InGame with two minimal teams; once Form3_Load is joined it may need
' the lead's test-team fixture instead.
<Collection("forms")>
Public Class InGame1Tests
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

    ' Runs a step that may never end on a thread of its own; True when it ends within 10 s.
    Private Function Ends(steps As Action) As Boolean
        Dim t As New Threading.Thread(Sub() steps()) With {.IsBackground = True}
        t.Start()
        Return t.Join(10000)
    End Function

    ' Every defensive back of both teams struck out in TeamSelect: the pick of the pass defender,
    ' short (DB draw) or long (DB draw unless the defense is Prevent), still ends.
    <Fact>
    Public Sub PassDefenderPickEndsWithEveryBackStruckOut()
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        InGame3Tests.NewGame().Close()
        Dim strike = Sub()
                         For Each grid In {ts.vDBdata, ts.hDBdata}
                             For k = 0 To 5
                                 GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(3, k)})
                             Next
                         Next
                     End Sub
        strike()
        Dim g As New InGame()
        g.Show()
        strike()
        For Each t In {0, 6}
            g.Passtype.SelectedIndex = t
            For Each pick In {New Action(AddressOf g.Vpassdefended), New Action(AddressOf g.Hpassdefended)}
                Assert.True(Ends(pick))
            Next
        Next
        g.Close()
    End Sub

    ' The visitors' three backup linemen struck out in TeamSelect: on deeper passes the rare block
    ' rolls (about one pass in twenty) still pick one of the five healthy starters.
    <Fact>
    Public Sub PassBlockRollEndsWithTheBackupLinemenStruckOut()
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        InGame3Tests.NewGame().Close()
        Dim strike = Sub()
                         For k = 5 To 7
                             GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ts.vOLdata, {New DataGridViewCellEventArgs(1, k)})
                         Next
                     End Sub
        strike()
        Dim g As New InGame()
        g.Show()
        strike()
        g.RecalculateDefenses()
        g.vposssb.Visible = True : g.hposssb.Visible = False
        Module1.yardline = 40
        InGame3Tests.CallDefense(g)
        g.PASS.PerformClick()
        g.Passtype.SelectedIndex = 3
        Module1.Dice = New Random(1)
        Assert.True(Ends(Sub()
                             For i = 1 To 4000
                                 GetType(InGame).GetMethod("Vpasscalculate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, Nothing)
                             Next
                         End Sub))
        g.Close()
    End Sub
End Class
