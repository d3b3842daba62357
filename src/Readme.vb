''' <summary>
''' Shows a help reader in which each clickable topic label loads one text resource into the
''' MainAbout box and is highlighted as the current selection. Every topic handler follows the same
''' order: ClearAllBoxes puts all labels back to navy text on tan, then the clicked label is
''' inverted to white on navy, then MainAbout.Text is replaced by that topic's resource. Loading the
''' form runs the General handler, so a topic is selected and its text shown as soon as the form
''' opens. Button1 returns to the main menu and disposes this form, while Button2 and Button3 hand
''' fixed web addresses to the operating system.
''' </summary>
Public Class Readme
    Private Sub Readme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reuses the click handler to set the starting topic; passing Nothing is harmless because
        ' no topic handler reads sender or e.
        GeneralLabel_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Resets every topic label to the unselected colours so that the handler which runs next
    ''' leaves exactly one label highlighted. A new topic label must be added here as well, or it
    ''' would stay white on navy after another topic is chosen.
    ''' </summary>
    Sub ClearAllBoxes()
        GeneralLabel.ForeColor = Color.Navy
        GeneralLabel.BackColor = Color.Tan
        TeamSelectLabel.ForeColor = Color.Navy
        TeamSelectLabel.BackColor = Color.Tan
        TimingLabel.ForeColor = Color.Navy
        TimingLabel.BackColor = Color.Tan
        OffenseRunLabel.ForeColor = Color.Navy
        OffenseRunLabel.BackColor = Color.Tan
        OffensePassLabel.ForeColor = Color.Navy
        OffensePassLabel.BackColor = Color.Tan
        OLinemenLabel.ForeColor = Color.Navy
        OLinemenLabel.BackColor = Color.Tan
        SpecialTeamsLabel.ForeColor = Color.Navy
        SpecialTeamsLabel.BackColor = Color.Tan
        DefensivePlaysLabel.ForeColor = Color.Navy
        DefensivePlaysLabel.BackColor = Color.Tan
        RatingsLabel.ForeColor = Color.Navy
        RatingsLabel.BackColor = Color.Tan
        PenaltiesLabel.ForeColor = Color.Navy
        PenaltiesLabel.BackColor = Color.Tan
        CPUOLabel.ForeColor = Color.Navy
        CPUOLabel.BackColor = Color.Tan
        CPUDLabel.ForeColor = Color.Navy
        CPUDLabel.BackColor = Color.Tan
        CPUSTLabel.ForeColor = Color.Navy
        CPUSTLabel.BackColor = Color.Tan
        SavingLabel.ForeColor = Color.Navy
        SavingLabel.BackColor = Color.Tan
        CreatorLabel.ForeColor = Color.Navy
        CreatorLabel.BackColor = Color.Tan
        TeamEditorLabel.ForeColor = Color.Navy
        TeamEditorLabel.BackColor = Color.Tan
        StadiumEditorLabel.ForeColor = Color.Navy
        StadiumEditorLabel.BackColor = Color.Tan
        TraderLabel.ForeColor = Color.Navy
        TraderLabel.BackColor = Color.Tan
        DeveloperLabel.ForeColor = Color.Navy
        DeveloperLabel.BackColor = Color.Tan
        GeneralLabel.ForeColor = Color.Navy
        GeneralLabel.BackColor = Color.Tan
        MissingLabel.ForeColor = Color.Navy
        MissingLabel.BackColor = Color.Tan
        ThanksLabel.ForeColor = Color.Navy
        ThanksLabel.BackColor = Color.Tan
        VersionLabel.ForeColor = Color.Navy
        VersionLabel.BackColor = Color.Tan
    End Sub

    ''' <summary>
    ''' Template for all topic handlers below. Clearing must come before the highlight, since
    ''' calling ClearAllBoxes afterwards would wipe out the colours of the label just selected.
    ''' </summary>
    Private Sub GeneralLabel_Click(sender As Object, e As EventArgs) Handles GeneralLabel.Click
        ClearAllBoxes()
        GeneralLabel.ForeColor = Color.White
        GeneralLabel.BackColor = Color.Navy
        ' Replaces the whole text rather than appending, so switching topics never mixes the
        ' contents of two resources.
        MainAbout.Text = My.Resources.general
    End Sub

    Private Sub ThanksLabel_Click(sender As Object, e As EventArgs) Handles ThanksLabel.Click
        ClearAllBoxes()
        ThanksLabel.ForeColor = Color.White
        ThanksLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.specialthanks
    End Sub

    ''' <summary>
    ''' Label names and resource names do not match one to one, so check each handler's resource
    ''' when renaming. For example, SavingLabel loads savingstats and StadiumEditorLabel loads
    ''' stadeditor.
    ''' </summary>
    Private Sub SavingLabel_Click(sender As Object, e As EventArgs) Handles SavingLabel.Click
        ClearAllBoxes()
        SavingLabel.ForeColor = Color.White
        SavingLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.savingstats
    End Sub

    Private Sub DeveloperLabel_Click(sender As Object, e As EventArgs) Handles DeveloperLabel.Click
        ClearAllBoxes()
        DeveloperLabel.ForeColor = Color.White
        DeveloperLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.playerdeveloper
    End Sub

    Private Sub TraderLabel_Click(sender As Object, e As EventArgs) Handles TraderLabel.Click
        ClearAllBoxes()
        TraderLabel.ForeColor = Color.White
        TraderLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.playertrader
    End Sub

    Private Sub StadiumEditorLabel_Click(sender As Object, e As EventArgs) Handles StadiumEditorLabel.Click
        ClearAllBoxes()
        StadiumEditorLabel.ForeColor = Color.White
        StadiumEditorLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.stadeditor
    End Sub

    Private Sub TeamEditorLabel_Click(sender As Object, e As EventArgs) Handles TeamEditorLabel.Click
        ClearAllBoxes()
        TeamEditorLabel.ForeColor = Color.White
        TeamEditorLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.teameditor
    End Sub

    Private Sub CreatorLabel_Click(sender As Object, e As EventArgs) Handles CreatorLabel.Click
        ClearAllBoxes()
        CreatorLabel.ForeColor = Color.White
        CreatorLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.teamcreator
    End Sub

    ''' <summary>
    ''' TeamSelectLabel is tied to the resource named teamselectgo, not a resource sharing the
    ''' label's name.
    ''' </summary>
    Private Sub TeamSelectLabel_Click(sender As Object, e As EventArgs) Handles TeamSelectLabel.Click
        ClearAllBoxes()
        TeamSelectLabel.ForeColor = Color.White
        TeamSelectLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.teamselectgo
    End Sub

    ''' <summary>
    ''' The three CPU labels are split by suffix: CPUSTLabel loads cpuspecial, CPUDLabel loads
    ''' cpudefense and CPUOLabel loads cpuoffense.
    ''' </summary>
    Private Sub CPUSTLabel_Click(sender As Object, e As EventArgs) Handles CPUSTLabel.Click
        ClearAllBoxes()
        CPUSTLabel.ForeColor = Color.White
        CPUSTLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.cpuspecial
    End Sub

    Private Sub CPUDLabel_Click(sender As Object, e As EventArgs) Handles CPUDLabel.Click
        ClearAllBoxes()
        CPUDLabel.ForeColor = Color.White
        CPUDLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.cpudefense
    End Sub

    Private Sub CPUOLabel_Click(sender As Object, e As EventArgs) Handles CPUOLabel.Click
        ClearAllBoxes()
        CPUOLabel.ForeColor = Color.White
        CPUOLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.cpuoffense
    End Sub

    Private Sub PenaltiesLabel_Click(sender As Object, e As EventArgs) Handles PenaltiesLabel.Click
        ClearAllBoxes()
        PenaltiesLabel.ForeColor = Color.White
        PenaltiesLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.penalties
    End Sub

    Private Sub RatingsLabel_Click(sender As Object, e As EventArgs) Handles RatingsLabel.Click
        ClearAllBoxes()
        RatingsLabel.ForeColor = Color.White
        RatingsLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.playerratings
    End Sub

    Private Sub DefensivePlaysLabel_Click(sender As Object, e As EventArgs) Handles DefensivePlaysLabel.Click
        ClearAllBoxes()
        DefensivePlaysLabel.ForeColor = Color.White
        DefensivePlaysLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.defensiveplays
    End Sub

    Private Sub SpecialTeamsLabel_Click(sender As Object, e As EventArgs) Handles SpecialTeamsLabel.Click
        ClearAllBoxes()
        SpecialTeamsLabel.ForeColor = Color.White
        SpecialTeamsLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.specialteams
    End Sub

    ''' <summary>
    ''' OLinemenLabel, OffensePassLabel and OffenseRunLabel map to offensivelinemen, passingplays
    ''' and runningplays respectively.
    ''' </summary>
    Private Sub OLinemenLabel_Click(sender As Object, e As EventArgs) Handles OLinemenLabel.Click
        ClearAllBoxes()
        OLinemenLabel.ForeColor = Color.White
        OLinemenLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.offensivelinemen
    End Sub

    Private Sub OffensePassLabel_Click(sender As Object, e As EventArgs) Handles OffensePassLabel.Click
        ClearAllBoxes()
        OffensePassLabel.ForeColor = Color.White
        OffensePassLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.passingplays
    End Sub

    Private Sub OffenseRunLabel_Click(sender As Object, e As EventArgs) Handles OffenseRunLabel.Click
        ClearAllBoxes()
        OffenseRunLabel.ForeColor = Color.White
        OffenseRunLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.runningplays
    End Sub

    Private Sub TimingLabel_Click(sender As Object, e As EventArgs) Handles TimingLabel.Click
        ClearAllBoxes()
        TimingLabel.ForeColor = Color.White
        TimingLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.timing
    End Sub

    ''' <summary>
    ''' MissingLabel shows the whatsmissing resource, while VersionLabel below shows versionhistory.
    ''' </summary>
    Private Sub MissingLabel_Click(sender As Object, e As EventArgs) Handles MissingLabel.Click
        ClearAllBoxes()
        MissingLabel.ForeColor = Color.White
        MissingLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.whatsmissing
    End Sub

    Private Sub VersionLabel_Click(sender As Object, e As EventArgs) Handles VersionLabel.Click
        ClearAllBoxes()
        VersionLabel.ForeColor = Color.White
        VersionLabel.BackColor = Color.Navy
        MainAbout.Text = My.Resources.versionhistory
    End Sub

    ''' <summary>
    ''' Makes the main menu visible before disposing this form, so a window stays on screen. After
    ''' disposal, the next access to My.Forms.Readme builds a new instance, whose Load handler
    ''' selects the General topic again instead of restoring the last topic viewed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Forms.MainMenu.Visible = True
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the address with the system's default handler by passing it to Process.Start;
        ' nothing is awaited or checked, and the form stays open.
        Dim MyURL As String = "https://www.gamemaker.example"
        Process.Start(MyURL)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The query string is already URL-encoded and is passed to Process.Start as one literal,
        ' so any edit to it has to keep that encoding.
        Dim MyURL As String = "https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=support%40mail%2eexample&lc=US&item_name=Developer%20Support&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted"
        Process.Start(MyURL)
    End Sub
End Class
