''' <summary>
''' Tests the stadium editor's loading of a preset or a team file into its boxes, and its save,
''' which writes the stadium block back into a team file. Each test writes a 527-field team file to
''' the temp folder and builds the form with its preset and wind lists filled by hand. Click
''' handlers are called by reflection inside DialogDriver.Drive, so the file dialog each one opens
''' is given the test file's path.
''' </summary>
<Collection("forms")>
Public Class StadiumEditorTests
    ' A team file of 527 fields (as the program writes it) whose stadium block (434-462) is set: a retractable roof (2045).
    Private Function TeamFile() As String
        Dim f(526) As String
        For i = 0 To 526 : f(i) = "" : Next
        f(0) = "Testers" : f(434) = "Teamcity" : f(435) = "Team Park" : f(436) = "7" : f(437) = "65000"
        f(438) = "2045"
        ' Each of these fields holds its index minus 400, so a box's value shows which field it
        ' came from: JANTedit showing 45 means field 445.
        For i = 439 To 461 : f(i) = CStr(i - 400) : Next
        f(462) = "1"
        Dim p = Path.Combine(Path.GetTempPath(), "stadiumtest.pelnorix")
        File.WriteAllText(p, String.Join(",", f))
        Return p
    End Function

    ' Under the test host stadiums.txt cannot sit beside the program, so the lists the Load
    ' fills are set here: one preset of 28 fields, and the two wind entries.
    Private Function Editor() As StadiumEditor
        Dim f As New StadiumEditor()
        ' The preset's values are the ones the first test expects after selecting it: the field
        ' name, the dome box and a capacity of 40000.
        Module1.wraw = ("Presetcity,Preset Field,1000" & String.Concat(Enumerable.Repeat(",5", 24)) & ",40000,").Split(","c)
        f.windSpeedBox.Items.AddRange(New Object() {"Calm", "Windy"})
        f.presetplacelist.Items.Add("Presetcity")
        Return f
    End Function

    Private Sub Run(f As StadiumEditor, name As String, p As String)
        ' The form itself is passed as the sender, and the path is typed into whatever file dialog
        ' the handler opens.
        Drive(Sub() GetType(StadiumEditor).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty}), p)
    End Sub

    <Fact>
    Public Sub PresetThenTeamFileFillBoxes()
        Dim p = TeamFile()
        Using f = Editor()
            ' Setting the index raises the selection handler, which copies preset 0 into the
            ' boxes.
            f.presetplacelist.SelectedIndex = 0
            Assert.Equal("Preset Field", f.Stadiumnameload.Text)
            Assert.True(f.isadome.Checked)
            Assert.Equal("40000", f.capacityload.Text)
            Run(f, "LoadFromTeam_Click", p)
            Assert.Equal("Team Park", f.Stadiumnameload.Text)
            Assert.Equal("45", f.JANTedit.Text)
            Assert.True(f.isretractable.Checked)
            ' Index 1 ("Windy") follows from field 462 being "1".
            Assert.Equal(1, f.windSpeedBox.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub SaveRewritesOnlyChangedFields()
        Dim p = TeamFile()
        Dim before = File.ReadAllText(p).Split(","c)
        Using f = Editor()
            Run(f, "LoadFromTeam_Click", p)
            f.FEBTedit.Text = "50"
            f.Stadiumnameload.Text = "New Park"
            ' Button4_Click is the save and writes into the file it loaded from.
            Run(f, "Button4_Click", p)
        End Using
        ' Only the stadium name (435) and the FEBTedit field (439) were edited, so every other
        ' field must come back unchanged.
        before(435) = "New Park" : before(439) = "50"
        ' The lines are joined before splitting, so a file written across several lines still
        ' compares field by field.
        Assert.Equal(before, String.Join("", File.ReadAllLines(p)).Split(","c))
    End Sub

    <Fact>
    Public Sub SaveToUpperCaseExtensionReadsThatFile()
        Dim up = Path.Combine(Path.GetTempPath(), "stadiumcase.PELNORIX")
        File.WriteAllText(up, File.ReadAllText(TeamFile()))
        Dim before = File.ReadAllText(up).Split(","c)
        ' another team's fields left over from an earlier load
        Module1.hraw = before.Select(Function(x) x & "9").ToArray()
        Using f = Editor()
            f.presetplacelist.SelectedIndex = 0
            f.Stadiumnameload.Text = "New Park"
            Run(f, "Button4_Click", up)
        End Using
        Dim back = String.Join("", File.ReadAllLines(up)).Split(","c)
        Assert.Equal("Testers", back(0))
        Assert.Equal("New Park", back(435))
        ' Field 436 keeps the file's "7" rather than the leftover "79".
        Assert.Equal(before(436), back(436))
    End Sub

    <Fact>
    Public Sub NonNumericTemperatureIsRefused()
        Dim p = TeamFile()
        Dim before = File.ReadAllText(p)
        Using f = Editor()
            Run(f, "LoadFromTeam_Click", p)
            f.MARTedit.Text = "warm"
            f.Stadiumnameload.Text = "New Park"
            Run(f, "Button4_Click", p)
        End Using
        ' A non-numeric temperature must stop the save entirely, leaving the file text identical.
        Assert.Equal(before, File.ReadAllText(p))
    End Sub
End Class
