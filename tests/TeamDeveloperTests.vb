''' <summary>
''' Tests the team developer form, which shows the team held in Module1.hraw, raises ratings from
''' entered season stats when Develop is pressed, and saves the fields to a file. Each test first
''' builds the same 527-field team file, which also fills hraw, so the form shows that team when it
''' is opened. Develop and save run under DialogDriver because they open dialogs, and save is given
''' the file path.
''' </summary>
<Collection("forms")>
Public Class TeamDeveloperTests
    ' A team file of 527 fields (as the program writes it) with one kick returner (slots 203-207) and a 16-game season.
    Private Function TeamFile() As String
        Dim f(526) As String
        For i = 0 To 526 : f(i) = "" : Next
        f(0) = "Testers" : f(1) = "10" : f(2) = "20" : f(3) = "30" : f(4) = "40" : f(5) = "50" : f(6) = "60"
        ' One kick returner slot: 203 is the name, 204 the rating shown in KR1KRrating, and 207
        ' the experience.
        f(203) = "Joe Returner" : f(204) = "70" : f(205) = "80" : f(207) = "2"
        f(465) = "Test Team" : f(515) = "16"
        Dim p = Path.Combine(Path.GetTempPath(), "devtest.pelnorix")
        File.WriteAllText(p, String.Join(",", f))
        ' As MainMenu.Button5_Click: lines joined, then split on commas.
        Module1.hraw = String.Join("", File.ReadAllLines(p)).Split(","c)
        Return p
    End Function

    <Fact>
    Public Sub OpensTeamFileIntoFields()
        TeamFile()
        Using f As New TeamDeveloper()
            f.Show()
            Assert.Equal("Test Team", f.teamtitle.Text)
            Assert.Equal("Joe Returner", f.KR1name.Text)
            Assert.Equal("70", f.KR1KRrating.Text)
            Assert.Equal("16", f.SeasonLength.SelectedItem)
            ' The returner and kicker boxes must share one parent container.
            Assert.Same(f.KR1name.Parent, f.K4pyds.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub DevelopRaisesReturnerAndSaveWritesIt()
        Dim p = TeamFile()
        Using f As New TeamDeveloper()
            f.Show()
            ' 90 yards on 3 returns is 30.0, over 25.5, so a 70 returner rises to 80.
            f.KR1kr.Text = "3"
            f.KR1kryds.Text = "90"
            ' Without a path, Drive only presses the dialog's button.
            Drive(Sub() f.developbutton.PerformClick())
            Assert.Equal("80", f.KR1KRrating.Text)
            ' Experience rises from 2 to 3, and Develop is disabled afterwards, so the same stats
            ' cannot be applied twice.
            Assert.Equal("3", f.KR1exp.Text)
            Assert.False(f.developbutton.Enabled)
            Drive(Sub() f.savebutton.PerformClick(), p)
        End Using
        Dim saved = String.Join("", File.ReadAllLines(p)).Split(","c)
        Assert.Equal("Joe Returner", saved(203))
        Assert.Equal("80", saved(204))
        Assert.Equal("3", saved(207))
    End Sub

    <Fact>
    Public Sub DevelopTakesBlankReturnerExperience()
        TeamFile()
        Using f As New TeamDeveloper()
            f.Show()
            ' A blank experience is expected to count as 0, so developing gives 1.
            f.KR1exp.Text = ""
            f.KR1kr.Text = "3"
            f.KR1kryds.Text = "90"
            Drive(Sub() f.developbutton.PerformClick())
            Assert.Equal("1", f.KR1exp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsFieldsInPlaceWhenNameHasComma()
        Dim p = TeamFile()
        Using f As New TeamDeveloper()
            f.Show()
            ' A raw comma would shift every later field by one; the save is expected to turn it
            ' into a space ("Joe  Returner") and keep the rating at 70, since no stats were
            ' entered.
            f.KR1name.Text = "Joe, Returner"
            Drive(Sub() f.developbutton.PerformClick())
            Drive(Sub() f.savebutton.PerformClick(), p)
        End Using
        Dim saved = String.Join("", File.ReadAllLines(p)).Split(","c)
        Assert.Equal("Joe  Returner", saved(203))
        Assert.Equal("70", saved(204))
    End Sub

    <Fact>
    Public Sub NumberBoxRefusesLetter()
        TeamFile()
        Using f As New TeamDeveloper()
            ' Press returns True when the box marks the key handled, meaning it refused the key.
            Assert.True(Press(f.QB1att, "a"c))
            Assert.False(Press(f.QB1att, "7"c))
        End Using
    End Sub
End Class
