''' <summary>
''' Tests TeamSelect.ReadTeam, which loads a team file into the road side (False) or the home side
''' (True), filling labels, colours, roster grids and Module1's vraw or hraw. It also tests striking
''' out a double-clicked name and refusing Next when only one team is loaded. Team files come from
''' TestTeams.WriteTeamFile, in the temp folder.
''' </summary>
<Collection("forms")>
Public Class TeamSelectTests
    Private Function TeamPath(name As String) As String
        ' Spaces are dropped from the file name: "Road Owls" becomes RoadOwls.pelnorix.
        Return TestTeams.WriteTeamFile(name, Path.Combine(Path.GetTempPath(), name.Replace(" ", "") + ".pelnorix"))
    End Function

    <Fact>
    Public Sub ReadsBothTeamsIntoLabelsAndRosters()
        Using f As New TeamSelect()
            f.ReadTeam(TeamPath("Road Owls"), False)
            f.ReadTeam(TeamPath("Home Bears"), True)
            Assert.Equal("Road Owls", f.Label3.Text)
            Assert.Equal("Home Bears", f.Label4.Text)
            Assert.Equal("Home Bears", hraw(0))
            Assert.Equal("Road Owls", vraw(0))
            Assert.Equal("Home Bears Stadium", f.Stadiumname1.Text)
            ' Field i holds i×10, so 130, 140 and 150 come from fields 13 to 15.
            Assert.Equal(Color.FromArgb(130, 140, 150), f.hpdSTAR.BackColor)
            ' the name and rating columns InGame reads, name cells with their own font
            Assert.Equal("Road Owls QB4", f.vQBData(1, 3).Value)
            ' Cells are indexed column, then row: row 7 is the eighth receiver, column 4 holds the
            ' name and column 5 the rating.
            Assert.Equal("Home Bears WR8", f.hWRdata(4, 7).Value)
            Assert.Equal("70", f.hWRdata(5, 7).Value)
            Assert.Equal("Home Bears K5", f.hKdata(3, 4).Value)
            Assert.Equal("Road Owls OL8", f.vOLdata(1, 7).Value)
            ' The linemen lines write 0 after the name, so this column reads "0".
            Assert.Equal("0", f.vOLdata(2, 7).Value)
            Assert.Equal("Road Owls KR4", f.vKRdata(2, 3).Value)
            Assert.Equal("Home Bears DB6", f.hDBdata(3, 5).Value)
            Assert.Equal(FontStyle.Regular, f.hDLdata(1, 5).Style.Font.Style)
            Assert.True(f.Button7.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickedNameIsStruckOut()
        Using f As New TeamSelect()
            f.ReadTeam(TeamPath("Home Bears"), True)
            ' Column 1 of row 2 is the third linebacker's name cell.
            GetType(TeamSelect).GetMethod("Roster_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.hLBdata, New DataGridViewCellEventArgs(1, 2)})
            Assert.Equal(FontStyle.Strikeout, f.hLBdata(1, 2).Style.Font.Style)
        End Using
    End Sub

    <Fact>
    Public Sub NextIsRefusedWithOnlyOneTeam()
        Using f As New TeamSelect()
            ' The form is shown so that Visible reports the panels' real state after the click.
            f.Show()
            f.ReadTeam(TeamPath("Home Bears"), True)
            f.Button7.PerformClick()
            ' With only the home team read, Next keeps the first panel up and does not show the
            ' second.
            Assert.True(f.Panel1.Visible)
            Assert.False(f.Panel2.Visible)
        End Using
    End Sub
End Class
