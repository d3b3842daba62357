' Rerolls defensive player ratings held in three DataGridViews on the Draftclassmaker form, one
' button handler per grid. Each handler walks every row, takes fresh rolls from Dice.Next(1, 101)
' and maps each roll through a banded Select Case table to a fixed rating written into numbered
' cells. The DB grid also sets a linked pair of columns from a single roll, while the LB and DL
' grids add columns 1 to 3 into a total in column 4. After the loop each handler sorts its grid
' descending, clears the selection and hides that grid's edit panel.
Partial Public Class Draftclassmaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid rewritten by DLratingReroll_Click, which uses columns 1 to 4 of every row and sorts on
    ''' column 4.
    ''' </summary>
    Friend WithEvents DLclass As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Gives each DB row four independent rolls: one each for columns 1, 2 and 3, and one more that
    ''' sets columns 4 and 5 together.
    ''' </summary>
    Private Sub DBratingReroll_Click(sender As Object, e As EventArgs) Handles DBratingReroll.Click
        For d = 0 To DBclass.Rows.Count - 1
            ' Most bands map to higher ratings in steps of 3, with narrower bands at the top. For
            ' example, a roll of 45 falls in 39 To 49 and writes 73, and Case Else takes every
            ' roll not matched above and writes 100.
            Dim rating = Dice.Next(1, 101)
            Select Case rating
                Case 1 To 38
                    DBclass.Item(1, d).Value = 70
                Case 39 To 49
                    DBclass.Item(1, d).Value = 73
                Case 50 To 59
                    DBclass.Item(1, d).Value = 76
                Case 60 To 67
                    DBclass.Item(1, d).Value = 79
                Case 68 To 73
                    DBclass.Item(1, d).Value = 82
                Case 74 To 80
                    DBclass.Item(1, d).Value = 85
                Case 81 To 86
                    DBclass.Item(1, d).Value = 88
                Case 87 To 91
                    DBclass.Item(1, d).Value = 91
                Case 92 To 95
                    DBclass.Item(1, d).Value = 94
                Case 96 To 98
                    DBclass.Item(1, d).Value = 97
                Case Else
                    DBclass.Item(1, d).Value = 100
            End Select
            ' The same variable is reused, but a new roll is taken, so column 2 does not depend on
            ' column 1.
            rating = Dice.Next(1, 101)
            Select Case rating
                ' Column 2 uses uneven steps with single-value bands at the top. For example, a
                ' roll of 84 falls in 84 To 91 and writes 78, and a roll of 99 writes 95.
                Case 0 To 60
                    DBclass.Item(2, d).Value = 70
                Case 61 To 83
                    DBclass.Item(2, d).Value = 74
                Case 84 To 91
                    DBclass.Item(2, d).Value = 78
                Case 92 To 94
                    DBclass.Item(2, d).Value = 82
                Case 95 To 97
                    DBclass.Item(2, d).Value = 86
                Case 98
                    DBclass.Item(2, d).Value = 90
                Case 99
                    DBclass.Item(2, d).Value = 95
                Case Else
                    DBclass.Item(2, d).Value = 100
            End Select
            rating = Dice.Next(1, 101)
            Select Case rating
                ' For example, a roll of 75 falls in 73 To 82 and writes 80. The steps run by 4,
                ' then by 2 up to 84, and then jump to 90.
                Case 0 To 40
                    DBclass.Item(3, d).Value = 70
                Case 41 To 56
                    DBclass.Item(3, d).Value = 74
                Case 57 To 72
                    DBclass.Item(3, d).Value = 78
                Case 73 To 82
                    DBclass.Item(3, d).Value = 80
                Case 83 To 89
                    DBclass.Item(3, d).Value = 82
                Case 90 To 94
                    DBclass.Item(3, d).Value = 84
                Case 95 To 96
                    DBclass.Item(3, d).Value = 90
                Case 97 To 98
                    DBclass.Item(3, d).Value = 95
                Case Else
                    DBclass.Item(3, d).Value = 100
            End Select
            ' One roll picks a combination for both columns 4 and 5, so the pair comes from the
            ' table rows as a unit. For example, 91 gives 85 and 80, and 97 gives 100 and 90.
            rating = Dice.Next(1, 101)
            Select Case rating
                Case 1 To 60
                    DBclass.Item(4, d).Value = 70
                    DBclass.Item(5, d).Value = 70
                Case 61 To 72
                    DBclass.Item(4, d).Value = 80
                    DBclass.Item(5, d).Value = 70
                Case 73 To 84
                    DBclass.Item(4, d).Value = 70
                    DBclass.Item(5, d).Value = 80
                Case 85 To 86
                    DBclass.Item(4, d).Value = 80
                    DBclass.Item(5, d).Value = 80
                Case 87 To 88
                    DBclass.Item(4, d).Value = 70
                    DBclass.Item(5, d).Value = 85
                Case 89 To 90
                    DBclass.Item(4, d).Value = 85
                    DBclass.Item(5, d).Value = 70
                Case 91
                    DBclass.Item(4, d).Value = 85
                    DBclass.Item(5, d).Value = 80
                Case 92
                    DBclass.Item(4, d).Value = 80
                    DBclass.Item(5, d).Value = 85
                Case 93
                    DBclass.Item(4, d).Value = 85
                    DBclass.Item(5, d).Value = 85
                Case 94
                    DBclass.Item(4, d).Value = 90
                    DBclass.Item(5, d).Value = 85
                Case 95
                    DBclass.Item(4, d).Value = 85
                    DBclass.Item(5, d).Value = 90
                Case 96
                    DBclass.Item(4, d).Value = 90
                    DBclass.Item(5, d).Value = 90
                Case 97
                    DBclass.Item(4, d).Value = 100
                    DBclass.Item(5, d).Value = 90
                Case 98
                    DBclass.Item(4, d).Value = 90
                    DBclass.Item(5, d).Value = 100
                Case 99
                    DBclass.Item(4, d).Value = 100
                    DBclass.Item(5, d).Value = 100
                ' Any roll not matched above gives the same 70 and 70 as the 1 To 60 band.
                Case Else
                    DBclass.Item(4, d).Value = 70
                    DBclass.Item(5, d).Value = 70
            End Select
        Next
        ' DB rows are ordered by the column 1 rating, highest first, and not by a total.
        DBclass.Sort(DBclass.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' Runs after every row has been rewritten and reordered, so no row remains selected and
        ' the edit panel is closed once the reroll finishes.
        DBclass.ClearSelection()
        DBeditPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Rolls columns 1 to 3 for each LB row on separate tables, then stores their sum in column 4
    ''' and sorts on it.
    ''' </summary>
    Private Sub LBratingReroll_Click(sender As System.Object, e As System.EventArgs) Handles LBratingReroll.Click
        For d = 0 To LBclass.Rows.Count - 1
            Dim rating = Dice.Next(1, 101)
            ' For example, a roll of 70 falls in 69 To 75 and writes 79, and a roll of 99 falls in
            ' 98 To 99 and writes 97.
            Select Case rating
                Case 0 To 50
                    LBclass.Item(1, d).Value = 70
                Case 51 To 60
                    LBclass.Item(1, d).Value = 73
                Case 61 To 68
                    LBclass.Item(1, d).Value = 76
                Case 69 To 75
                    LBclass.Item(1, d).Value = 79
                Case 76 To 84
                    LBclass.Item(1, d).Value = 82
                Case 85 To 89
                    LBclass.Item(1, d).Value = 85
                Case 90 To 93
                    LBclass.Item(1, d).Value = 88
                Case 94 To 95
                    LBclass.Item(1, d).Value = 91
                Case 96 To 97
                    LBclass.Item(1, d).Value = 94
                Case 98 To 99
                    LBclass.Item(1, d).Value = 97
                Case Else
                    LBclass.Item(1, d).Value = 100
            End Select
            rating = Dice.Next(1, 101)
            ' For example, a roll of 80 falls in 75 To 82 and writes 82.
            Select Case rating
                Case 0 To 50
                    LBclass.Item(2, d).Value = 70
                Case 51 To 63
                    LBclass.Item(2, d).Value = 74
                Case 64 To 74
                    LBclass.Item(2, d).Value = 78
                Case 75 To 82
                    LBclass.Item(2, d).Value = 82
                Case 83 To 90
                    LBclass.Item(2, d).Value = 86
                Case 91 To 95
                    LBclass.Item(2, d).Value = 90
                Case 96 To 97
                    LBclass.Item(2, d).Value = 95
                Case Else
                    LBclass.Item(2, d).Value = 100
            End Select
            rating = Dice.Next(1, 101)
            ' Same table as column 3 in the DL handler. For example, a roll of 60 falls in 56 To
            ' 72 and writes 78.
            Select Case rating
                Case 0 To 38
                    LBclass.Item(3, d).Value = 70
                Case 39 To 55
                    LBclass.Item(3, d).Value = 74
                Case 56 To 72
                    LBclass.Item(3, d).Value = 78
                Case 73 To 78
                    LBclass.Item(3, d).Value = 80
                Case 79 To 84
                    LBclass.Item(3, d).Value = 82
                Case 85 To 90
                    LBclass.Item(3, d).Value = 84
                Case 91 To 94
                    LBclass.Item(3, d).Value = 90
                Case 95 To 97
                    LBclass.Item(3, d).Value = 95
                Case Else
                    LBclass.Item(3, d).Value = 100
            End Select
            ' Reads back the three values just written and converts each with CInt before adding.
            ' For example, 79 + 82 + 78 = 239. With every table floored at 70 and capped at 100,
            ' the total lies between 210 and 300.
            LBclass.Item(4, d).Value = CInt(LBclass.Item(1, d).Value) + CInt(LBclass.Item(2, d).Value) + CInt(LBclass.Item(3, d).Value)
        Next
        ' LB rows are ordered by the column 4 total, highest first.
        LBclass.Sort(LBclass.Columns(4), System.ComponentModel.ListSortDirection.Descending)
        LBclass.ClearSelection()
        LBeditPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Rerolls DL rows in the same way as LB: columns 1 to 3 are set, their sum goes into column 4,
    ''' and the grid sorts on that total. Column 1 is not drawn from a table here.
    ''' </summary>
    Private Sub DLratingReroll_Click(sender As System.Object, e As System.EventArgs) Handles DLratingReroll.Click
        For d = 0 To DLclass.Rows.Count - 1
            Dim rating = Dice.Next(1, 101)
            ' Every DL row gets 70 in column 1 whatever was rolled, so only columns 2 and 3 vary.
            DLclass.Item(1, d).Value = 70
            rating = Dice.Next(1, 101)
            ' For example, a roll of 85 falls in 81 To 88 and writes 86.
            Select Case rating
                Case 0 To 40
                    DLclass.Item(2, d).Value = 70
                Case 41 To 58
                    DLclass.Item(2, d).Value = 74
                Case 59 To 71
                    DLclass.Item(2, d).Value = 78
                Case 72 To 80
                    DLclass.Item(2, d).Value = 82
                Case 81 To 88
                    DLclass.Item(2, d).Value = 86
                Case 89 To 94
                    DLclass.Item(2, d).Value = 90
                Case 95 To 97
                    DLclass.Item(2, d).Value = 95
                Case Else
                    DLclass.Item(2, d).Value = 100
            End Select
            rating = Dice.Next(1, 101)
            Select Case rating
                Case 0 To 38
                    DLclass.Item(3, d).Value = 70
                Case 39 To 55
                    DLclass.Item(3, d).Value = 74
                Case 56 To 72
                    DLclass.Item(3, d).Value = 78
                Case 73 To 78
                    DLclass.Item(3, d).Value = 80
                Case 79 To 84
                    DLclass.Item(3, d).Value = 82
                Case 85 To 90
                    DLclass.Item(3, d).Value = 84
                Case 91 To 94
                    DLclass.Item(3, d).Value = 90
                Case 95 To 97
                    DLclass.Item(3, d).Value = 95
                Case Else
                    DLclass.Item(3, d).Value = 100
            End Select
            ' Since column 1 is always 70, the total is 70 plus columns 2 and 3, between 210 and
            ' 270. For example, 70 + 86 + 78 = 234.
            DLclass.Item(4, d).Value = CInt(DLclass.Item(1, d).Value) + CInt(DLclass.Item(2, d).Value) + CInt(DLclass.Item(3, d).Value)
        Next
        ' DL rows are ordered by the column 4 total, highest first, before the selection is
        ' cleared and the panel hidden.
        DLclass.Sort(DLclass.Columns(4), System.ComponentModel.ListSortDirection.Descending)
        DLclass.ClearSelection()
        DLeditPanel.Visible = False
    End Sub
End Class
