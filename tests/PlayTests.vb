''' <summary>
''' Play-level tests that drive InGame through the buttons, keys and timer a player would use, on
''' two test teams read through TeamSelect. NewGame clears every Boolean module field, gives all
''' four units to human coaches and puts the visitors first and ten at their 40. The usual order is
''' CallDefense to reach the play buttons, a button click, then Play to run Timer3's ticks until the
''' chain waits again. KickingTests reuses NewGame, Play, CallDefense and Key. Ends runs steps on a
''' background thread so that a step which never finishes fails its test instead of hanging the run.
''' </summary>
<Collection("forms")>
Public Class PlayTests
    ' A game between two test teams read through TeamSelect, both coached by hand, with the
    ' visitors on offense at their own 40, first and ten, the game under way.
    Friend Shared Function NewGame() As InGame
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        ts.ReadTeam(TestTeams.WriteTeamFile("Road Owls", Path.Combine(Path.GetTempPath(), "RoadOwls.pelnorix")), False)
        ts.ReadTeam(TestTeams.WriteTeamFile("Home Bears", Path.Combine(Path.GetTempPath(), "HomeBears.pelnorix")), True)
        ' Injuries and penalties off, so no random foul or injury changes a result.
        ts.InjuryBOX.Text = "OFF" : ts.PenaltyBOX.Text = "OFF" : ts.PATBOX.SelectedIndex = 0
        ' Steps left raised by an earlier game in this run would take the first ticks.
        For Each f In GetType(InGame).Assembly.GetType("WindowsApplication1.Module1").GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Where(Function(x) x.FieldType Is GetType(Boolean))
            f.SetValue(Nothing, False)
        Next
        Module1.qtr = 1 : Module1.Time = "15:00" : Module1.gameover = 0 : Module1.halfover = 0
        ' All four units human-coached, so the chain stops at each choice for a button or key.
        Module1.vocontrol = True : Module1.vdcontrol = True : Module1.hocontrol = True : Module1.hdcontrol = True
        Dim g As New InGame()
        g.Show()
        g.RecalculateDefenses()
        g.vposssb.Visible = True
        g.hposssb.Visible = False
        Module1.yardline = 40
        Module1.Down = 1
        Module1.Distance = 10
        Module1.speeed = 10
        Module1.freetoadvance = True
        Return g
    End Function

    <Fact>
    Public Sub InterceptionGivesTheBallToTheDefense()
        Dim g As InGame = NewGame()
        Module1.passer = Module1.vraw(28)
        Module1.intid = Module1.hraw(268)
        Module1.caughtat = 10
        ' The return is capped at 10 yards by caughtat; each of the three steps is called in
        ' order, as the timer chain would.
        g.InterceptionAction()
        g.INTreturnAction()
        g.ActionBIGintEND()
        ' Or postTD allows for a return that scores.
        Assert.True(g.hposssb.Visible Or Module1.postTD)
        ' The cell in column 5 of the visitors' first QB row is expected to count the
        ' interception.
        Assert.Equal(1, CInt(g.vQBData(5, 0).Value))
    End Sub

    <Fact>
    Public Sub DefensiveFoulMovesTheBallFifteenYards()
        Dim g As InGame = NewGame()
        Dim pens As Integer = Module1.hpens
        g.Personal_foulACTION()
        ' Fifteen yards from the 40 gives 55, a first down and one more home penalty.
        Assert.Equal(55, Module1.yardline)
        Assert.Equal(pens + 1, Module1.hpens)
        Assert.Equal(1, Module1.Down)
    End Sub
    <Fact>
    Public Sub HumanOffenseMayStopTheRunningClockBeforeTheSnap()
        Dim g As InGame = NewGame()
        Module1.clockRunning = True : Module1.vTOL = 3
        ' With the clock running and timeouts left, a human offense gets NEXTPLAY, a timeout and a
        ' spike before the defense menu appears.
        g.DisplayQBdeclare()
        Assert.True(g.NEXTPLAY.Visible And g.VTIMEOUT.Visible And g.SPIKE.Visible)
        Assert.False(g.Defenseselect.Visible)
        g.VTIMEOUT.PerformClick()
        Assert.Equal(2, Module1.vTOL)
        Assert.False(Module1.clockRunning)
        ' After the timeout, Play advances the chain to the defense selection.
        Play(g)
        Assert.True(g.Defenseselect.Visible)
        Assert.False(g.NEXTPLAY.Visible)
    End Sub

    <Fact>
    Public Sub InterceptionReturnedForTouchdownLeadsToTheTryAlone()
        Dim g As InGame = NewGame()
        Module1.hkickoffcontrol = True
        Module1.passer = Module1.vraw(28)
        Module1.intid = Module1.hraw(268)
        ' Intercepted at the 1 with no runback limit; seed 4 is expected to produce a return
        ' touchdown.
        Module1.yardline = 1 : Module1.caughtat = 0 : Module1.Dice = New Random(4)
        g.InterceptionAction()
        g.Timer3.Start()
        Play(g)
        Assert.Contains("Interception Return", g.Summary.Text)
        ' Only the three try choices are shown; the scoreboard puts the ball at the 2 for the try.
        Assert.True(g.kickPAT.Visible And g.gofor2.Visible And g.twoptkneel.Visible)
        Assert.Equal("2", g.ballOnsb.Text)
        Assert.False(g.Run.Visible Or g.PASS.Visible Or g.QBKNEEL.Visible Or g.KBtimeout.Visible Or g.Defenseselect.Visible)
        g.kickPAT.PerformClick()
        Play(g)
        Assert.True(g.Normalkick.Visible)
        Assert.False(g.twoptkneel.Visible Or g.Run.Visible Or g.PASS.Visible Or g.QBKNEEL.Visible Or g.KBtimeout.Visible Or g.Defenseselect.Visible)
    End Sub

    <Fact>
    Public Sub SackFumbleReturnedForTouchdownLeadsToTheTryAlone()
        Dim g As InGame = NewGame()
        g.vposssb.Visible = False : g.hposssb.Visible = True
        Module1.vkickoffcontrol = True
        Module1.passer = Module1.hraw(28) : Module1.sackerid = Module1.vraw(364)
        ' The home side has the ball, sacked at yardline 100; seed 4 is expected to produce a
        ' touchdown for the recovering visitors.
        Module1.yardline = 100 : Module1.safetykick = 0 : Module1.Dice = New Random(4)
        g.SackFumLost()
        g.Timer3.Start()
        Play(g)
        Assert.Contains("recovers fumble for TD", g.Summary.Text)
        Assert.True(g.vposssb.Visible And g.kickPAT.Visible And g.gofor2.Visible And g.twoptkneel.Visible)
        Assert.Equal("2", g.ballOnsb.Text)
        Assert.False(g.Run.Visible Or g.PASS.Visible Or g.QBKNEEL.Visible Or g.KBtimeout.Visible Or g.Defenseselect.Visible)
        g.kickPAT.PerformClick()
        Play(g)
        Assert.True(g.Normalkick.Visible)
        ' The try must not leave a safety kick pending.
        Assert.Equal(0, Module1.safetykick)
    End Sub

    ' Runs Timer3's steps until the chain waits for the next call.
    Friend Shared Sub Play(g As InGame)
        Dim tick = GetType(InGame).GetMethod("Timer3_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The 100-tick cap ends the loop even if the timer never disables itself.
        For i = 1 To 100
            If Not g.Timer3.Enabled Then Exit For
            tick.Invoke(g, {Nothing, EventArgs.Empty})
        Next
    End Sub

    ' The next snap: the QB box and the defense menu, answered from the keyboard (key 1), which
    ' brings up the play buttons.
    Friend Shared Sub CallDefense(g As InGame)
        g.DisplayQBdeclare()
        Key(g, "1"c)
    End Sub

    Friend Shared Sub Key(g As InGame, k As Char)
        ' OnKeyPress is protected on Form, so reflection raises KeyPress as if the key were typed.
        GetType(Form).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New KeyPressEventArgs(k)})
    End Sub

    ' The row of name in a stat grid, as the columns after the name.
    Private Function Stats(grid As DataGridView, name As String) As String
        ' First throws if no row in column 0 holds the name.
        Dim r = grid.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(0).Value) = name)
        ' Returns columns 1 and 2 joined: one carry for 7 yards would read "1,7".
        Return String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Skip(1).Take(2).Select(Function(c) CStr(c.Value)))
    End Function

    ' After a gain from the 40: the down, distance and spot as the scoreboard shows them.
    Private Sub AssertChains(g As InGame, gained As Integer)
        Assert.Equal(40 + gained, Module1.yardline)
        ' Example: a 4-yard gain gives yardline 44, "2" and "6" and the ball on "44"; a 12-yard
        ' gain gives 52, "1" and "10" and the ball on "48".
        Assert.Equal(If(gained >= 10, "1", "2"), g.downsb.Text)
        Assert.Equal(If(gained >= 10, "10", CStr(10 - gained)), g.Distancesb.Text)
        Assert.Equal(CStr(If(Module1.yardline > 50, 100 - Module1.yardline, Module1.yardline)), g.ballOnsb.Text)
    End Sub

    <Fact>
    Public Sub RunPlayMovesTheBallAndCreditsTheRunner()
        Dim g As InGame = NewGame()
        ' Seed 4 fixes the rolls; the checks below read the yards actually rolled, not a fixed
        ' number.
        Module1.Dice = New Random(4)
        CallDefense(g)
        g.Run.PerformClick()
        g.vr1.PerformClick()
        Play(g)
        Assert.True(g.vposssb.Visible)
        AssertChains(g, Module1.Runyards)
        Assert.Equal("1," & Module1.Runyards, Stats(g.vRBData, Module1.ballcarrier))
    End Sub

    <Fact>
    Public Sub PassPlayMovesTheBallAndCreditsThePasser()
        Dim g As InGame = NewGame()
        Module1.Dice = New Random(4)
        CallDefense(g)
        g.PASS.PerformClick()
        g.passit.PerformClick()
        Play(g)
        Assert.True(g.vposssb.Visible)
        AssertChains(g, Module1.receiveryards)
        Assert.Equal("1," & Module1.receiveryards, Stats(g.vWRdata, Module1.receivername))
        ' The passer's first two stat columns are expected to read one and one.
        Assert.Equal("1,1", Stats(g.vQBData, Module1.vraw(28)))
    End Sub

    <Fact>
    Public Sub LostFumbleGivesTheBallToTheDefense()
        Dim g As InGame = NewGame()
        Module1.ballcarrier = Module1.vraw(60)
        Module1.Runyards = 3
        ' The spot after the 3-yard run from the 40.
        Module1.yardline = 43
        g.RunfumLOSTaction()
        Play(g)
        Assert.True(g.hposssb.Visible Or Module1.postTD)
        Assert.Equal("1,3", Stats(g.vRBData, Module1.vraw(60)))
    End Sub

    <Fact>
    Public Sub CpuPuntsWithEveryHomeKickerHurt()
        Dim g As InGame = NewGame()
        g.vposssb.Visible = False : g.hposssb.Visible = True
        ' All five home kickers are hurt; at fourth and 10 on the 38, the CPU coach is expected to
        ' send the punting unit.
        Module1.hK1injured = True : Module1.hK2injured = True : Module1.hK3injured = True : Module1.hK4injured = True : Module1.hK5injured = True
        Module1.Down = 4 : Module1.Distance = 10 : Module1.yardline = 38
        g.Hocoaching()
        g.Timer3.Stop()
        Assert.Contains("punting unit", g.pbp.Text)
    End Sub

    <Fact>
    Public Sub KickoffsGoBackToTheCpuWithItsDefense()
        Dim g As InGame = NewGame()
        ' Both visiting units to the CPU, then the defense to a human and back.
        g.Optionbutton.PerformClick()
        g.IGoptionVOFF.PerformClick()
        g.IGoptionVDEF.PerformClick()
        g.IGoptionVDEF.PerformClick()
        g.IGoptionVDEF.PerformClick()
        ' One click on the offense button and three on the defense button, as the comment above
        ' says, are expected to end with the defense back on the CPU.
        Assert.Equal("DEFENSE: CPU", g.IGoptionVDEF.Text)
        Assert.False(Module1.vocontrol)
        ' The kickoff control is expected to follow the defense setting.
        Assert.False(Module1.vkickoffcontrol)
    End Sub

    ' Runs a step that may never end on a thread of its own; True when it ends within 10 s.
    Private Function Ends(steps As Action) As Boolean
        ' A background thread does not keep the process alive; Join returns False if the steps
        ' still run after 10 s.
        Dim t As New Threading.Thread(Sub() steps()) With {.IsBackground = True}
        t.Start()
        Return t.Join(10000)
    End Function

    ' Every defensive back of both teams struck out in TeamSelect: the pick of the pass defender,
    ' short (DB draw) or long (DB draw unless the defense is Prevent), still ends.
    <Fact>
    Public Sub PassDefenderPickEndsWithEveryBackStruckOut()
        Dim ts = WindowsApplication1.My.MyProject.Forms.TeamSelect
        ' Opening and closing a game loads both test teams into TeamSelect before the grids are
        ' struck.
        NewGame().Close()
        Dim strike = Sub()
                         For Each grid In {ts.vDBdata, ts.hDBdata}
                             For k = 0 To 5
                                 ' Double-clicks column 3 of the first six rows of each defensive
                                 ' back grid.
                                 GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(3, k)})
                             Next
                         Next
                     End Sub
        strike()
        Dim g As New InGame()
        g.Show()
        strike()
        ' Indices 0 and 6 are the short and long pass types described above.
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
        NewGame().Close()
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
        CallDefense(g)
        g.PASS.PerformClick()
        g.Passtype.SelectedIndex = 3
        ' Seed 1 and 4000 calls make the rare block rolls occur many times, around 200 at one in
        ' twenty.
        Module1.Dice = New Random(1)
        Assert.True(Ends(Sub()
                             For i = 1 To 4000
                                 GetType(InGame).GetMethod("Vpasscalculate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, Nothing)
                             Next
                         End Sub))
        g.Close()
    End Sub
End Class
