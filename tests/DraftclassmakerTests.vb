''' <summary>
''' Tests drive a Draftclassmaker form in-process. Made shows the form so its Load runs, then sets a
''' group's count box. Pick selects a grid row and calls that group's private CellClick handler
''' through reflection. Snap turns each row into one comma-joined string so whole grids can be
''' compared. The xUnit "forms" collection keeps these tests from running in parallel with other
''' tests in that collection.
''' </summary>
<Collection("forms")>
Public Class DraftclassmakerTests
    ' Opens the form (its Load fills the name lists) and picks a count for the group.
    Private Function Made(g As String, count As String) As Draftclassmaker
        Dim f As New Draftclassmaker()
        f.Show()
        CType(f.Controls.Find(g & "_count", True)(0), ComboBox).SelectedItem = count
        Return f
    End Function

    ' Selects a row as a click on the grid does.
    Private Sub Pick(f As Draftclassmaker, g As String, row As Integer)
        Dim grid = CType(f.Controls.Find(g & "class", True)(0), DataGridView)
        ' The handler is given Nothing for its event args, so CurrentCell is set first to make the
        ' grid itself show the row as selected.
        grid.CurrentCell = grid(0, row)
        GetType(Draftclassmaker).GetMethod(g & "class_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {grid, Nothing})
    End Sub

    Private Function Snap(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    <Fact>
    Public Sub EachGroupGetsThePickedCountWithNamesAndRatingsItsPickersOffer()
        For Each g In {"QB", "RB", "WR", "OL", "KRPR", "KP", "DB", "LB", "DL"}
            Dim f = Made(g, "5")
            Dim grid = CType(f.Controls.Find(g & "class", True)(0), DataGridView)
            Assert.Equal(5, grid.Rows.Count)
            For Each r As DataGridViewRow In grid.Rows
                Assert.Matches("^\w+ \w+( Jr)?$", CStr(r.Cells(0).Value))
                For Each c In f.Controls.Find(g & "editPanel", True)(0).Controls.OfType(Of ComboBox)
                    ' Each picker's Tag is the column it edits, and every generated value must be
                    ' one of that picker's items.
                    Assert.Contains(r.Cells(CInt(c.Tag)).Value.ToString, c.Items.Cast(Of String))
                Next
            Next
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub ProspectRatingRerollChangesOnlyThatRow()
        Dim f = Made("KP", "10")
        Pick(f, "KP", 3)
        Dim before = Snap(f.KPclass)
        ' Rerolls are random and may repeat the old values. Up to 30 clicks are tried, and the
        ' loop stops at the first change to row 3.
        For i = 1 To 30
            f.KPPratingReroll.PerformClick()
            If Snap(f.KPclass)(3) <> before(3) Then Exit For
        Next
        Dim after = Snap(f.KPclass)
        Assert.NotEqual(before(3), after(3))
        Assert.Equal(f.KPclass(0, 3).Value, before(3).Split(","c)(0))
        ' Row 3 is copied back so that the next assert checks every other row is unchanged.
        after(3) = before(3)
        Assert.Equal(before, after)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangePickerWritesItsRatingAndTotalIntoTheSelectedRow()
        Dim f = Made("LB", "5")
        Pick(f, "LB", 2)
        ' This chooses a value that differs from the current blitz cell: 100 if the cell is 95,
        ' otherwise 95.
        f.LBchangeBlitz.SelectedItem = If(f.LBclass(3, 2).Value = 95, "100", "95")
        Assert.Equal(CInt(f.LBchangeBlitz.SelectedItem), f.LBclass(3, 2).Value)
        Assert.Equal(f.LBclass(1, 2).Value + f.LBclass(2, 2).Value + f.LBclass(3, 2).Value, f.LBclass(4, 2).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub NoCountPickedMakesNoRows()
        Dim f As New Draftclassmaker()
        f.Show()
        f.DBallReroll.PerformClick()
        f.KPallReroll.PerformClick()
        Assert.Equal(0, f.DBclass.Rows.Count + f.KPclass.Rows.Count)
        f.Close()
    End Sub
End Class
