''' <summary>
''' Drives the Readme form through each topic label's click handler and checks that the main text
''' box shows that topic's resource text and that only the clicked label is painted navy. The
''' "forms" collection places it with the other form tests, so xUnit runs them one after another
''' rather than in parallel.
''' </summary>
<Collection("forms")>
Public Class ReadmeTests
    <Fact>
    Public Sub EachTopicShowsItsTextAndOnlyItsLabelIsHighlighted()
        ' Each key is a label's control name and also the stem of its handler name; each value is
        ' the resource key for that label's text.
        Dim topics As New Dictionary(Of String, String) From {
            {"GeneralLabel", "general"}, {"TeamSelectLabel", "teamselectgo"}, {"TimingLabel", "timing"}, {"OffenseRunLabel", "runningplays"},
            {"OffensePassLabel", "passingplays"}, {"OLinemenLabel", "offensivelinemen"}, {"SpecialTeamsLabel", "specialteams"},
            {"DefensivePlaysLabel", "defensiveplays"}, {"RatingsLabel", "playerratings"}, {"PenaltiesLabel", "penalties"},
            {"CPUOLabel", "cpuoffense"}, {"CPUDLabel", "cpudefense"}, {"CPUSTLabel", "cpuspecial"}, {"SavingLabel", "savingstats"},
            {"CreatorLabel", "teamcreator"}, {"TeamEditorLabel", "teameditor"}, {"StadiumEditorLabel", "stadeditor"},
            {"TraderLabel", "playertrader"}, {"DeveloperLabel", "playerdeveloper"}, {"MissingLabel", "whatsmissing"},
            {"ThanksLabel", "specialthanks"}, {"VersionLabel", "versionhistory"}}
        Using f As New Readme()
            f.Show()
            ' Before any click, the form is expected to show the "general" text.
            Assert.Equal(WindowsApplication1.My.Resources.ResourceManager.GetString("general"), f.MainAbout.Text)
            For Each t In topics
                ' The handlers are non-public, so reflection needs NonPublic and Instance; the
                ' sender is passed as Nothing.
                GetType(Readme).GetMethod(t.Key + "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                Dim text = WindowsApplication1.My.Resources.ResourceManager.GetString(t.Value)
                ' A missing or empty resource fails here, with its key as the message, instead of
                ' matching an empty text box.
                Assert.False(String.IsNullOrEmpty(text), t.Value)
                Assert.Equal(text, f.MainAbout.Text)
                For Each l In topics.Keys
                    ' Find searches nested containers too; navy back colour counts as highlighted.
                    Dim lit = CType(f.Controls.Find(l, True)(0), Label).BackColor = Color.Navy
                    ' After TimingLabel is clicked, only TimingLabel may be navy and the other 21
                    ' labels must not be.
                    Assert.Equal(l = t.Key, lit)
                Next
            Next
        End Using
    End Sub
End Class
