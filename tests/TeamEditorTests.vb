<Collection("forms")>
Public Class TeamEditorTests
    Implements IDisposable

    ' The load reads stadiums.txt beside the program; under the test host that is the host's own
    ' folder, so the copy built beside the tests is put there for the run and removed afterwards.
    Private ReadOnly stadiums As String = IO.Path.Combine(Application.StartupPath, "stadiums.txt")
    Private ReadOnly placed As Boolean

    Public Sub New()
        If Not IO.File.Exists(stadiums) Then
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stadiums.txt"), stadiums)
            placed = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If placed Then IO.File.Delete(stadiums)
    End Sub

    ' A team record of 516 fields that survives a load and save unchanged.
    Private Shared Function TeamFields() As String()
        Dim f(515) As String
        For i = 0 To 515 : f(i) = "" : Next
        Dim head() As String = {"Test Town", "0", "0", "128", "255", "255", "255", "250", "250", "250", "10", "10", "10",
            "0", "0", "128", "255", "255", "255", "10", "20", "30", "200", "210", "220", "My.Resources.Denver2", "My.Resources.Denver2R", "TST"}
        head.CopyTo(f, 0)
        For q = 0 To 3 : f(28 + 8 * q) = "Quarter" & q : f(29 + 8 * q) = "80" : f(33 + 8 * q) = "0" : Next
        For d = 0 To 5 : f(268 + 9 * d) = "Back" & d : f(269 + 9 * d) = "88" : Next
        For o = 0 To 7 : f(470 + 5 * o) = "0" : f(471 + 5 * o) = "0" : Next
        f(406) = "Coach" : f(407) = "0" : f(408) = "3-4" : f(409) = "Mid" : f(410) = "Quarter0"
        For s = 0 To 3 : f(423 + s) = "Back" & s : Next
        f(434) = "Testville" : f(435) = "Test Bowl" : f(436) = "1000" : f(437) = "2000"
        For m = 438 To 461 : f(m) = "40" : Next
        f(462) = "1" : f(463) = "0" : f(464) = "5" : f(465) = "Tigers" : f(466) = "1" : f(467) = "2" : f(468) = "3"
        f(514) = "1" : f(515) = "16"
        Return f
    End Function

    Private Shared Function OpenEditor(fields() As String) As TeamEditor
        Module1.hraw = CType(fields.Clone(), String())
        Dim te As New TeamEditor()
        te.Show()
        Return te
    End Function

    <Fact>
    Public Sub OpensTeamFileIntoFields()
        Dim te = OpenEditor(TeamFields())
        Try
            Assert.Equal("Test Town", te.Teamname.Text)
            Assert.Equal("Quarter0", te.QBstarter1.Text)
            Assert.Equal("88", te.DB1pass.SelectedItem)
            Assert.Equal("Denver 2", te.VhelmetPL.SelectedItem)
            Assert.Equal("Denver 2", te.HhelmetPL.SelectedItem)
            Assert.True(te.Check3rd.Checked)
            Assert.Equal("Tigers", te.TextBox59.Text)
            Assert.Equal(3, te.presetplacelist.Items.Count)
            Assert.Equal(40, Module1.lastname.Length)
        Finally
            te.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EditsSurviveSaveAndReload()
        Dim orig = TeamFields()
        Dim te = OpenEditor(orig)
        ' Saved under the name the dialog offers, in the folder the driver opens it in.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "Test Town.pelnorix")
        Try
            te.QB2name.Text = "Renamed"
            te.QB2pass.SelectedItem = "95"
            ' Depth chart: double-click the DB starters and put the fifth back in the first slot.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(te.DBstarter1, {EventArgs.Empty})
            te.editNAME1.SelectedItem = "Back4 [88P R B ]"
            Assert.Equal("Back4", te.DBstarter1.Text)

            DialogDriver.Drive(AddressOf te.Button1.PerformClick)
            Dim saved = IO.File.ReadAllText(path).Split(","c)
            Assert.Equal(517, saved.Length)
            Assert.Equal("Renamed", saved(36))
            Assert.Equal("95", saved(37))
            Assert.Equal("Back4", saved(423))
            For i = 0 To 515
                If i <> 36 AndAlso i <> 37 AndAlso i <> 423 Then Assert.True(orig(i) = saved(i), "field " & i & ": " & orig(i) & " <> " & saved(i))
            Next
            ' The editor's own LOAD opens the saved file again.
            DialogDriver.Drive(AddressOf te.Button4.PerformClick, path)
            Assert.Equal("Renamed", Module1.hraw(36))
            Assert.Equal("Back4", te.DBstarter1.Text)
        Finally
            te.Dispose()
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ColourBoxTakesPastedLetters()
        Dim te = OpenEditor(TeamFields())
        Try
            ' Pasting bypasses the key filter, so the text is set directly.
            te.nameforeR.Text = "abc"
            Assert.Equal(0, te.teamcolors.ForeColor.R)
        Finally
            te.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TackleBoxRefusesLetters()
        Dim te = OpenEditor(TeamFields())
        Try
            Assert.True(Press(te.DB1tkl, "x"c))
        Finally
            te.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StarterFollowsANameTypedKeyByKey()
        Dim te = OpenEditor(TeamFields())
        Try
            ' Each keystroke is one TextChanged: "Back1" loses its digit, then takes new letters.
            For Each t In {"Back", "Backs", "Backst"} : te.DB2name.Text = t : Next
            Assert.Equal("Backst", te.DBstarter2.Text)
        Finally
            te.Dispose()
        End Try
    End Sub
End Class
