<Collection("forms")>
Public Class TeamCreatorTests
    Implements IDisposable

    ' The load reads stadiums.txt beside the program; TeamEditorTests puts it there for the run.
    Private ReadOnly stadiums As New TeamEditorTests()

    Public Sub Dispose() Implements IDisposable.Dispose
        stadiums.Dispose()
    End Sub

    <Fact>
    Public Sub SavedTeamReadsBackByIndex()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "tc_test.pelnorix")
        If IO.File.Exists(path) Then IO.File.Delete(path)
        Dim f As New TeamCreator()
        f.Show()
        Assert.Equal(6, f.TabControl1.TabCount)
        Assert.True(f.K2name.Top > f.K1name.Top And f.TabPage6.Controls.Contains(f.Button8))
        f.SeasonLength.SelectedItem = "16"
        f.Level.SelectedIndex = 1
        f.Teamname.Text = "Test Town"
        f.Teamabb.Text = "TT"
        f.namebackR.Text = "12"
        f.Homebackr.Text = "200"
        f.QB1name.Text = "Quinn Back"
        f.QB1att.Text = "100"
        f.QB1comp.Text = "65"
        f.RB1name.Text = "Ron Runner"
        f.K1name.Text = "Kai Kicker"
        f.K1shatt.Text = "10"
        f.K1shmade.Text = "9"
        f.DL1name.Text = "Dan Line"
        f.OL1name.Text = "Ollie Guard"
        f.OL1run.SelectedIndex = 0
        f.citynameload.Text = "Springfield"
        f.Stadiumnameload.Text = "Big Field"
        f.Attendance.Text = "50000"
        DialogDriver.Drive(AddressOf f.Button1.PerformClick, path)
        f.Close()

        Dim raw = String.Concat(IO.File.ReadAllLines(path)).Split(","c)
        Assert.Equal("Test Town", raw(0))
        Assert.Equal("12", raw(1))
        Assert.Equal("200", raw(13))
        Assert.Equal("TT", raw(27))
        Assert.Equal("Quinn Back", raw(28))
        Assert.Equal("90", raw(29))            ' 65% completions rates 90
        Assert.Equal("Ron Runner", raw(60))
        Assert.Equal("", raw(71))              ' empty RB2 row keeps its place
        Assert.Equal("Kai Kicker", raw(223))
        Assert.Equal("85", raw(225))           ' 9 of 10 short field goals
        Assert.Equal("Dan Line", raw(364))
        Assert.Equal("Springfield", raw(434))
        Assert.Equal("Big Field", raw(435))
        Assert.Equal("50000", raw(436))
        Assert.Equal("Ollie Guard", raw(469))
        Assert.Equal("1", raw(470))            ' run "Positive"
        Assert.Equal("1", raw(514))
        Assert.Equal("16", raw(515))
        ' the game's setup screen reads the saved file back
        Using ts As New TeamSelect()
            ts.ReadTeam(path, True)
            Assert.Equal("Test Town", ts.Label4.Text)
            Assert.Equal("Quinn Back", ts.hQBdata(1, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub NumberBoxRefusesALetter()
        Dim f As New TeamCreator()
        Assert.True(Press(f.DB1gp, "a"c))
        Assert.True(Press(f.K2shatt, "x"c))
        Assert.False(Press(f.DB1gp, "7"c))
        f.Dispose()
    End Sub

    ' Opened straight from the main menu, before any screen that fills the name lists.
    <Fact>
    Public Sub LoadFillsNameListsAndStadiums()
        Module1.firstname = Nothing : Module1.lastname = Nothing : Module1.firstnameCount = 0 : Module1.LN = 0
        Using f As New TeamCreator()
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage2
            f.ONames.PerformClick()
            Assert.Contains(f.QB1name.Text.Split(" "c)(0), Module1.firstname)
            f.TabControl1.SelectedTab = f.TabPage3
            f.DBcheck1.Checked = True
            f.Dnames.PerformClick()
            Assert.NotEqual("", f.DB1name.Text)
            f.TabControl1.SelectedTab = f.TabPage1
            f.Button9.PerformClick()
            Assert.NotEqual("", f.Coachname.Text)
            f.CheckBox2.Checked = True
            f.CheckBox1.Checked = True
            Assert.Equal(3, f.presetplacelist.Items.Count)
            f.presetplacelist.SelectedIndex = 1
            Assert.Equal("Lakeside", f.citynameload.Text)
            Assert.Equal("Lakeside Dome", f.Stadiumnameload.Text)
        End Using
    End Sub

    ' The depth chart button on a roster with one receiver, one lineman and one linebacker.
    <Fact>
    Public Sub DepthChartFillsEmptySlotsWithNone()
        Using f As New TeamCreator()
            f.Show()
            f.SeasonLength.SelectedItem = "16"
            f.WR1name.Text = "Will Wide"
            f.DL1name.Text = "Dan Line"
            f.LB1name.Text = "Lee Backer"
            f.TabControl1.SelectedTab = f.TabPage6
            f.Button8.PerformClick()
            Assert.Equal("Will Wide", f.WRstarter1.Text)
            Assert.Equal("(none)", f.WRstarter3.Text)
            Assert.Equal("Dan Line", f.DLstarter1.Text)
            Assert.Equal("(none)", f.DLstarter4.Text)
            Assert.Equal("Lee Backer", f.LBstarter1.Text)
            Assert.Equal("(none)", f.LBstarter4.Text)
        End Using
    End Sub

    ' A slip of the finger in a tackles box, then the row's other stats are typed.
    <Fact>
    Public Sub TacklesBoxRefusesALetterTypedInARow()
        Using f As New TeamCreator()
            f.Show()
            f.SeasonLength.SelectedItem = "16"
            TypeInto(f.DB1gp, "16")
            TypeInto(f.DB1tkl, "5o")
            TypeInto(f.DB1tfl, "3")
            TypeInto(f.DB1sk, "1")
            Assert.Equal("5", f.DB1tkl.Text)
        End Using
    End Sub

    ' 17 tackles for loss in 18 games is 0.9444..., between two bands' written edges.
    <Fact>
    Public Sub TacklesForLossOnABandEdgeGetTheBandRating()
        Using f As New TeamCreator()
            f.Show()
            f.SeasonLength.SelectedItem = "18"
            TypeInto(f.DB1gp, "18")
            TypeInto(f.DB1tfl, "17")
            Assert.Equal("95", f.DB1TFLrating.Text)
        End Using
    End Sub

    ' A paste skips the colour box's digit filter.
    <Fact>
    Public Sub PastedWordInAColourBoxCountsAsZero()
        Using f As New TeamCreator()
            f.Show()
            f.roadforer.Text = "red"
            Assert.Equal(0, f.roadplayer.ForeColor.R)
        End Using
    End Sub

    ' Each key goes through the box's key filter and, unless refused, lands at the caret.
    Private Shared Sub TypeInto(box As TextBox, keys As String)
        For Each k In keys
            If Not Press(box, k) Then box.SelectedText = k
        Next
    End Sub

End Class
