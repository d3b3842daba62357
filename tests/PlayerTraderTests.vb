<Collection("forms")>
Public Class PlayerTraderTests
    Private Shared Sub Run(f As Form, name As String, ParamArray args() As Object)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    ' Loads a team file into one side through its load button and the file dialog.
    Private Shared Sub Load(f As PlayerTrader, side As String, team As String)
        Dim p = TestTeams.WriteTeamFile(team, Path.Combine(Path.GetTempPath(), team.Replace(" ", "") + ".pelnorix"))
        DialogDriver.Drive(Sub() Run(f, side + "_Click", Nothing, EventArgs.Empty), p)
    End Sub

    ' Double-clicks a row as the grid raises it: the click makes it current, then CellDoubleClick.
    Private Shared Sub DoubleClick(g As DataGridView, row As Integer)
        g.CurrentCell = g(0, row)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    <Fact>
    Public Sub TradeOneQuarterbackEachWayAndSaveBoth()
        Using f As New PlayerTrader()
            f.Show()
            Load(f, "vLoad", "Road Owls")
            Load(f, "hload", "Home Bears")
            Dim before = hraw.ToArray()
            ' double-click the first QB on each side: it joins the other side's queue
            DoubleClick(f.vDatagrid, 0)
            DoubleClick(f.hdatagrid, 0)
            Assert.True(f.trade.Enabled)
            f.trade.PerformClick()
            Assert.Equal("Road Owls QB1", hraw(28))
            Assert.Equal("Home Bears QB1", vraw(28))
            Assert.False(f.trade.Enabled)
            ' save the home side through the starter panel and read the file back
            Dim saved = Path.Combine(Path.GetTempPath(), "TradedBears.pelnorix")
            File.Delete(saved)
            f.hSave.PerformClick()
            Assert.True(f.Starterpanel.Visible)
            DialogDriver.Drive(AddressOf f.Button4.PerformClick, saved)
            Dim back = String.Concat(File.ReadAllLines(saved)).Split(","c)
            Assert.Equal("Road Owls QB1", back(28))
            For i = 0 To 407
                If i < 28 Or i > 35 Then Assert.Equal(before(i), back(i))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TradeIntoFullPositionMovesNobody()
        Using f As New PlayerTrader()
            f.Show()
            Load(f, "vLoad", "Road Owls")
            Load(f, "hload", "Home Bears")
            Dim v = vraw.ToArray(), h = hraw.ToArray()
            ' a QB goes to the home side, whose four QB slots are full, and nobody comes back
            DoubleClick(f.vDatagrid, 0)
            DialogDriver.Drive(AddressOf f.trade.PerformClick)
            Assert.Equal(v, vraw)
            Assert.Equal(h, hraw)
        End Using
    End Sub

    <Fact>
    Public Sub LoadingAShortFileKeepsTheLoadedTeam()
        Using f As New PlayerTrader()
            f.Show()
            Load(f, "vLoad", "Road Owls")
            Load(f, "hload", "Home Bears")
            Dim v = vraw.ToArray(), h = hraw.ToArray()
            Dim p = Path.Combine(Path.GetTempPath(), "Broken.pelnorix")
            File.WriteAllText(p, "Broken,10,20,30,")
            DialogDriver.Drive(Sub() Run(f, "hload_Click", Nothing, EventArgs.Empty), p)
            DialogDriver.Drive(Sub() Run(f, "vLoad_Click", Nothing, EventArgs.Empty), p)
            Assert.Equal(v, vraw)
            Assert.Equal(h, hraw)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFirstRunningBackCountsAsA70Player()
        Using f As New PlayerTrader()
            f.Show()
            ' a team rated 90 throughout
            Dim p = TestTeams.WriteTeamFile("Fast Bears", Path.Combine(Path.GetTempPath(), "FastBears.pelnorix"))
            File.WriteAllText(p, Text.RegularExpressions.Regex.Replace(File.ReadAllText(p), "(?<=,)70(?=,)", "90"))
            DialogDriver.Drive(Sub() Run(f, "hload_Click", Nothing, EventArgs.Empty), p)
            f.hSave.PerformClick()
            Run(f, "Label143_DoubleClick", Nothing, EventArgs.Empty)
            f.editNAME1.SelectedItem = "(none)"
            ' QB 90 + empty first RB 70 x 4 + second RB 90 x 2 = 550, and 550 / 7 rounds to 79
            Assert.Equal("79", f.ORR.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TradeWithNothingQueuedChangesNothing()
        Using f As New PlayerTrader()
            f.Show()
            Load(f, "vLoad", "Road Owls")
            Load(f, "hload", "Home Bears")
            Dim v = vraw.ToArray(), h = hraw.ToArray()
            Run(f, "trade_Click", f.trade, EventArgs.Empty)
            Assert.Equal(v, vraw)
            Assert.Equal(h, hraw)
        End Using
    End Sub
End Class
