' Builds random draft prospects for three position grids and lets the user edit any row of a grid
' through that grid's panel, which holds a name box and rating drop-downs. Each Generate method
' clears its grid and adds rows one at a time. Each row gets a name drawn from the shared
' firstname and lastname arrays through the shared Dice roller, and ratings from weighted Select
' Case bands. The method then sorts the grid and hides its edit panel. A CellClick handler shows
' the panel and copies the selected row into its controls. TextChanged and SelectedIndexChanged
' handlers copy edits back to the grid's current row only while that panel is visible, and
' KeyPress handlers reject commas in the name boxes and the class-name box.
Partial Public Class Draftclassmaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DBclass with CInt(DB_count.SelectedItem) rows, each holding a name and five rolled
    ''' ratings, then sorts so the highest column 1 rating comes first. Each rating comes from a
    ''' Dice.Next(1, 101) roll matched against bands that give low ratings wide ranges and top
    ''' ratings narrow ones.
    ''' </summary>
    Public Sub GenerateDBs()
        Dim curlevel() As String

        ' Clearing first means each new row's index equals plc while the loop runs, and every
        ' DBclass(column, plc) write below relies on that.
        DBclass.Rows.Clear()

        Dim plc As Integer = 0
        Dim innum As Integer = 0
        Dim fullname As String = ""
        ' The count is re-read on each pass. If nothing is selected, SelectedItem is Nothing, CInt
        ' gives 0 and no rows are made.
        Do While CInt(DB_count.SelectedItem) > plc
            ' Placeholder row that holds a name and five ratings. Every cell is overwritten below.
            curlevel = {"Name", "70", "70", "70", "70", "70"}

            ' Rows.Add appends, so the new row sits at index plc. Sorting waits until after the
            ' loop so this index stays correct for the writes that follow.
            DBclass.Rows.Add(curlevel)

            ' First and last names are drawn independently, with firstnameCount and LN as the
            ' upper bounds of the draws, so the same full name can be produced twice.
            fullname = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            ' Only a roll of exactly 25 from the 1-50 range adds the Jr suffix.
            If Dice.Next(1, 51) = 25 Then
                fullname = fullname & " Jr"
            End If

            DBclass(0, plc).Value = fullname


            ' Column 1 bands narrow as the rating rises. 1 To 38 spans 38 roll values for 70, 96
            ' To 98 spans three for 97, and only rolls above 98 reach 100. For example, a roll of
            ' 62 lands in 60 To 67 and gives 79.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 1 To 38
                    DBclass(1, plc).Value = 70
                Case 39 To 49
                    DBclass(1, plc).Value = 73
                Case 50 To 59
                    DBclass(1, plc).Value = 76
                Case 60 To 67
                    DBclass(1, plc).Value = 79
                Case 68 To 73
                    DBclass(1, plc).Value = 82
                Case 74 To 80
                    DBclass(1, plc).Value = 85
                Case 81 To 86
                    DBclass(1, plc).Value = 88
                Case 87 To 91
                    DBclass(1, plc).Value = 91
                Case 92 To 95
                    DBclass(1, plc).Value = 94
                Case 96 To 98
                    DBclass(1, plc).Value = 97
                Case Else
                    DBclass(1, plc).Value = 100
            End Select

            ' Column 2 uses a steeper table. 61 To 83 gives 74, the single rolls 98 and 99 give 90
            ' and 95, and anything higher falls to Case Else for 100. The 0 lower bound only
            ' widens the first band.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 60
                    DBclass(2, plc).Value = 70
                Case 61 To 83
                    DBclass(2, plc).Value = 74
                Case 84 To 91
                    DBclass(2, plc).Value = 78
                Case 92 To 94
                    DBclass(2, plc).Value = 82
                Case 95 To 97
                    DBclass(2, plc).Value = 86
                Case 98
                    DBclass(2, plc).Value = 90
                Case 99
                    DBclass(2, plc).Value = 95
                Case Else
                    DBclass(2, plc).Value = 100

            End Select

            ' Column 3 bands: a roll of 85 falls in 83 To 89 and gives 82, rolls 95 and 96 give
            ' 90, and anything past 98 gives 100.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 40
                    DBclass(3, plc).Value = 70
                Case 41 To 56
                    DBclass(3, plc).Value = 74
                Case 57 To 72
                    DBclass(3, plc).Value = 78
                Case 73 To 82
                    DBclass(3, plc).Value = 80
                Case 83 To 89
                    DBclass(3, plc).Value = 82
                Case 90 To 94
                    DBclass(3, plc).Value = 84
                Case 95 To 96
                    DBclass(3, plc).Value = 90
                Case 97 To 98
                    DBclass(3, plc).Value = 95
                Case Else
                    DBclass(3, plc).Value = 100

            End Select

            ' One roll sets columns 4 and 5 together, so the pair moves jointly. Rolls 1 To 60
            ' leave both at 70, 61 To 72 raise only column 4 to 80, 73 To 84 raise only column 5
            ' to 80, and each single roll from 91 to 99 picks a fixed pair; for example, 97 gives
            ' 100 and 90. A roll above 99 reaches Case Else, which gives the same base 70/70 pair
            ' as the first band.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 1 To 60
                    DBclass(4, plc).Value = 70
                    DBclass(5, plc).Value = 70
                Case 61 To 72
                    DBclass(4, plc).Value = 80
                    DBclass(5, plc).Value = 70
                Case 73 To 84
                    DBclass(4, plc).Value = 70
                    DBclass(5, plc).Value = 80
                Case 85 To 86
                    DBclass(4, plc).Value = 80
                    DBclass(5, plc).Value = 80
                Case 87 To 88
                    DBclass(4, plc).Value = 70
                    DBclass(5, plc).Value = 85
                Case 89 To 90
                    DBclass(4, plc).Value = 85
                    DBclass(5, plc).Value = 70
                Case 91
                    DBclass(4, plc).Value = 85
                    DBclass(5, plc).Value = 80
                Case 92
                    DBclass(4, plc).Value = 80
                    DBclass(5, plc).Value = 85
                Case 93
                    DBclass(4, plc).Value = 85
                    DBclass(5, plc).Value = 85
                Case 94
                    DBclass(4, plc).Value = 90
                    DBclass(5, plc).Value = 85
                Case 95
                    DBclass(4, plc).Value = 85
                    DBclass(5, plc).Value = 90
                Case 96
                    DBclass(4, plc).Value = 90
                    DBclass(5, plc).Value = 90
                Case 97
                    DBclass(4, plc).Value = 100
                    DBclass(5, plc).Value = 90
                Case 98
                    DBclass(4, plc).Value = 90
                    DBclass(5, plc).Value = 100
                Case 99
                    DBclass(4, plc).Value = 100
                    DBclass(5, plc).Value = 100
                Case Else
                    DBclass(4, plc).Value = 70
                    DBclass(5, plc).Value = 70

            End Select

            ' The counter must advance only after the row is fully filled, because every write
            ' above uses plc as the row index.
            plc = plc + 1
        Loop

        ' Sorting descending by column 1 puts the highest rating at the top. Every column 1 cell
        ' was overwritten during the loop, so no placeholder text takes part in the sort.
        DBclass.Sort(DBclass.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' Clearing the selection after the sort leaves no row looking chosen, which matches the
        ' edit panel being hidden next.
        DBclass.ClearSelection()

        ' Assigning 0 to Visible converts to False. The panel is hidden because the rows it could
        ' have been showing were just replaced, and while it is hidden the name and rating
        ' handlers stop writing back.
        DBeditPanel.Visible = 0
    End Sub
    ''' <summary>
    ''' Same row-building loop as GenerateDBs, applied to LBclass, but with three rolled ratings and
    ''' a column 4 total that decides the sort order.
    ''' </summary>
    Public Sub GenerateLBs()
        Dim curlevel() As String

        LBclass.Rows.Clear()

        Dim plc As Integer = 0
        Dim innum As Integer = 0
        Dim fullname As String = ""
        Do While CInt(LB_count.SelectedItem) > plc
            ' The placeholder total 210 is three 70s, matching the base ratings until column 4 is
            ' recomputed below.
            curlevel = {"Name", "70", "70", "70", "210"}

            LBclass.Rows.Add(curlevel)

            fullname = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                fullname = fullname & " Jr"
            End If

            LBclass(0, plc).Value = fullname


            ' Column 1 bands for this grid: 0 To 50 gives 70, a roll of 92 falls in 90 To 93 and
            ' gives 88, and only rolls above 99 give 100.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 50
                    LBclass(1, plc).Value = 70
                Case 51 To 60
                    LBclass(1, plc).Value = 73
                Case 61 To 68
                    LBclass(1, plc).Value = 76
                Case 69 To 75
                    LBclass(1, plc).Value = 79
                Case 76 To 84
                    LBclass(1, plc).Value = 82
                Case 85 To 89
                    LBclass(1, plc).Value = 85
                Case 90 To 93
                    LBclass(1, plc).Value = 88
                Case 94 To 95
                    LBclass(1, plc).Value = 91
                Case 96 To 97
                    LBclass(1, plc).Value = 94
                Case 98 To 99
                    LBclass(1, plc).Value = 97
                Case Else
                    LBclass(1, plc).Value = 100
            End Select

            ' Column 2 bands: a roll of 80 lands in 75 To 82 and gives 82, and rolls above 97 give
            ' 100.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 50
                    LBclass(2, plc).Value = 70
                Case 51 To 63
                    LBclass(2, plc).Value = 74
                Case 64 To 74
                    LBclass(2, plc).Value = 78
                Case 75 To 82
                    LBclass(2, plc).Value = 82
                Case 83 To 90
                    LBclass(2, plc).Value = 86
                Case 91 To 95
                    LBclass(2, plc).Value = 90
                Case 96 To 97
                    LBclass(2, plc).Value = 95
                Case Else
                    LBclass(2, plc).Value = 100

            End Select

            ' Column 3 uses the same band table as column 3 of GenerateDLs. For example, a roll of
            ' 88 falls in 85 To 90 and gives 84.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 38
                    LBclass(3, plc).Value = 70
                Case 39 To 55
                    LBclass(3, plc).Value = 74
                Case 56 To 72
                    LBclass(3, plc).Value = 78
                Case 73 To 78
                    LBclass(3, plc).Value = 80
                Case 79 To 84
                    LBclass(3, plc).Value = 82
                Case 85 To 90
                    LBclass(3, plc).Value = 84
                Case 91 To 94
                    LBclass(3, plc).Value = 90
                Case 95 To 97
                    LBclass(3, plc).Value = 95
                Case Else
                    LBclass(3, plc).Value = 100
            End Select

            ' The total has to be computed after all three ratings are set, and CInt converts the
            ' cell values before adding. Ratings of 73, 74 and 70 give a total of 217.
            LBclass(4, plc).Value = CInt(LBclass(1, plc).Value) + CInt(LBclass(2, plc).Value) + CInt(LBclass(3, plc).Value)

            plc = plc + 1
        Loop

        ' Sorting by the total rather than by a single rating puts the highest combined prospect
        ' first.
        LBclass.Sort(LBclass.Columns(4), System.ComponentModel.ListSortDirection.Descending)
        LBclass.ClearSelection()

        ' The panel is hidden for the same reason as in GenerateDBs: its rows were just replaced.
        LBeditPanel.Visible = 0
    End Sub
    ''' <summary>
    ''' Follows the GenerateLBs pattern for DLclass, but fixes column 1 at 70 for every row. Only
    ''' columns 2 and 3 are rolled, so every total is at least 210.
    ''' </summary>
    Public Sub GenerateDLs()
        Dim curlevel() As String

        DLclass.Rows.Clear()

        Dim plc As Integer = 0
        Dim innum As Integer = 0
        Dim fullname As String = ""
        Do While CInt(DL_count.SelectedItem) > plc
            curlevel = {"Name", "70", "70", "70", "210"}

            DLclass.Rows.Add(curlevel)

            fullname = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                fullname = fullname & " Jr"
            End If

            DLclass(0, plc).Value = fullname
            ' Column 1 is never rolled here, so it always adds exactly 70 to the total.
            DLclass(1, plc).Value = 70

            ' Column 2 bands: for example, a roll of 60 lands in 59 To 71 and gives 78.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 40
                    DLclass(2, plc).Value = 70
                Case 41 To 58
                    DLclass(2, plc).Value = 74
                Case 59 To 71
                    DLclass(2, plc).Value = 78
                Case 72 To 80
                    DLclass(2, plc).Value = 82
                Case 81 To 88
                    DLclass(2, plc).Value = 86
                Case 89 To 94
                    DLclass(2, plc).Value = 90
                Case 95 To 97
                    DLclass(2, plc).Value = 95
                Case Else
                    DLclass(2, plc).Value = 100

            End Select

            ' Column 3 uses the same bands as column 3 in GenerateLBs.
            innum = Dice.Next(1, 101)
            Select Case innum
                Case 0 To 38
                    DLclass(3, plc).Value = 70
                Case 39 To 55
                    DLclass(3, plc).Value = 74
                Case 56 To 72
                    DLclass(3, plc).Value = 78
                Case 73 To 78
                    DLclass(3, plc).Value = 80
                Case 79 To 84
                    DLclass(3, plc).Value = 82
                Case 85 To 90
                    DLclass(3, plc).Value = 84
                Case 91 To 94
                    DLclass(3, plc).Value = 90
                Case 95 To 97
                    DLclass(3, plc).Value = 95
                Case Else
                    DLclass(3, plc).Value = 100
            End Select

            ' With column 2 at 78 and column 3 at 84, the total is 70 + 78 + 84 = 232.
            DLclass(4, plc).Value = CInt(DLclass(1, plc).Value) + CInt(DLclass(2, plc).Value) + CInt(DLclass(3, plc).Value)

            plc = plc + 1
        Loop

        DLclass.Sort(DLclass.Columns(4), System.ComponentModel.ListSortDirection.Descending)
        DLclass.ClearSelection()

        DLeditPanel.Visible = 0
    End Sub
    ''' <summary>
    ''' Loads the clicked row into the QB edit panel only when exactly one row is selected;
    ''' otherwise it hides the panel, which also turns off the write-back handlers. The panel is
    ''' made visible before the controls are filled, so filling them can fire their change handlers.
    ''' Those handlers pass the visibility check and write the loaded values back into the same row.
    ''' </summary>
    Private Sub QBclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles QBclass.CellClick
        If QBclass.SelectedRows.Count = 1 Then
            QBeditPanel.Visible = 1
            ' The row index comes from CurrentRow. The change handlers also use CurrentRow, so
            ' loading and writing back address the same row.
            Dim index As Integer = QBclass.CurrentRow.Index

            Me.QBnamefield.Text = QBclass(0, index).Value
            ' Cell values go through ToString so they can match the drop-down items. Columns 1 to
            ' 4 feed Pass, AUD, Run and Mobile in that order.
            Me.QBchangePass.SelectedItem = QBclass(1, index).Value.ToString
            Me.QBchangePass.Visible = 1
            Me.QBchangeAUD.SelectedItem = QBclass(2, index).Value.ToString
            Me.QBchangeAUD.Visible = 1
            Me.QBchangeRun.SelectedItem = QBclass(3, index).Value.ToString
            Me.QBchangeRun.Visible = 1
            Me.QBchangeMobile.SelectedItem = QBclass(4, index).Value.ToString
            Me.QBchangeMobile.Visible = 1
        Else
            QBeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Same loading pattern for RBclass: columns 1 through 5 feed the Run, REC, Style, KR and PR
    ''' drop-downs.
    ''' </summary>
    Private Sub RBclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RBclass.CellClick
        Dim index As Integer

        If RBclass.SelectedRows.Count = 1 Then
            RBeditPanel.Visible = 1
            index = RBclass.CurrentRow.Index

            Me.RBnameField.Text = RBclass(0, index).Value
            Me.RBchangeRun.SelectedItem = RBclass(1, index).Value.ToString
            Me.RBchangeRun.Visible = 1
            Me.RBchangeREC.SelectedItem = RBclass(2, index).Value.ToString
            Me.RBchangeREC.Visible = 1
            Me.RBchangeStyle.SelectedItem = RBclass(3, index).Value.ToString
            Me.RBchangeStyle.Visible = 1
            Me.RBchangeKR.SelectedItem = RBclass(4, index).Value.ToString
            Me.RBchangeKR.Visible = 1
            Me.RBchangePR.SelectedItem = RBclass(5, index).Value.ToString
            Me.RBchangePR.Visible = 1
        Else
            RBeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Same pattern, except column 1 feeds WRchangeRec and column 2 feeds WRchangeRun.
    ''' WRchangeRun_SelectedIndexChanged writes back to column 2, which keeps the mapping
    ''' consistent.
    ''' </summary>
    Private Sub WRclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles WRclass.CellClick
        If WRclass.SelectedRows.Count = 1 Then
            WReditPanel.Visible = 1
            Dim index As Integer = WRclass.CurrentRow.Index

            Me.WRnameField.Text = WRclass(0, index).Value
            Me.WRchangeRun.SelectedItem = WRclass(2, index).Value.ToString
            Me.WRchangeRun.Visible = 1
            Me.WRchangeRec.SelectedItem = WRclass(1, index).Value.ToString
            Me.WRchangeRec.Visible = 1
            Me.WRchangeStyle.SelectedItem = WRclass(3, index).Value.ToString
            Me.WRchangeStyle.Visible = 1
            Me.WRchangeKR.SelectedItem = WRclass(4, index).Value.ToString
            Me.WRchangeKR.Visible = 1
            Me.WRchangePR.SelectedItem = WRclass(5, index).Value.ToString
            Me.WRchangePR.Visible = 1
        Else
            WReditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Only columns 1 and 2 are loaded. Column 3, the sum that OLchangeRun_SelectedIndexChanged
    ''' maintains, has no control here.
    ''' </summary>
    Private Sub OLclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles OLclass.CellClick
        If OLclass.SelectedRows.Count = 1 Then
            OLeditPanel.Visible = 1
            Dim index As Integer = OLclass.CurrentRow.Index

            Me.OLnameField.Text = OLclass(0, index).Value
            Me.OLchangeRun.SelectedItem = OLclass(1, index).Value.ToString
            Me.OLchangeRun.Visible = 1
            Me.OLchangePass.SelectedItem = OLclass(2, index).Value.ToString
            Me.OLchangePass.Visible = 1
        Else
            OLeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Loads the name and the two ratings in columns 1 and 2.
    ''' </summary>
    Private Sub KRPRclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles KRPRclass.CellClick
        If KRPRclass.SelectedRows.Count = 1 Then
            KRPReditPanel.Visible = 1
            Dim index As Integer = KRPRclass.CurrentRow.Index

            Me.KRPRnameField.Text = KRPRclass(0, index).Value
            Me.KRPRchangeKR.SelectedItem = KRPRclass(1, index).Value.ToString
            Me.KRPRchangeKR.Visible = 1
            Me.KRPRchangePR.SelectedItem = KRPRclass(2, index).Value.ToString
            Me.KRPRchangePR.Visible = 1
        Else
            KRPReditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Loads six rating columns, 1 through 6, into the Punt, Short, Mid, Long, Max and TB
    ''' drop-downs.
    ''' </summary>
    Private Sub KPclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles KPclass.CellClick
        If KPclass.SelectedRows.Count = 1 Then
            KPeditPanel.Visible = 1
            Dim index As Integer = KPclass.CurrentRow.Index

            Me.KPnameField.Text = KPclass(0, index).Value
            Me.KPchangePunt.SelectedItem = KPclass(1, index).Value.ToString
            Me.KPchangePunt.Visible = 1
            Me.KPchangeShort.SelectedItem = KPclass(2, index).Value.ToString
            Me.KPchangeShort.Visible = 1
            Me.KPchangeMid.SelectedItem = KPclass(3, index).Value.ToString
            Me.KPchangeMid.Visible = 1
            Me.KPchangeLong.SelectedItem = KPclass(4, index).Value.ToString
            Me.KPchangeLong.Visible = 1
            Me.KPchangeMax.SelectedItem = KPclass(5, index).Value.ToString
            Me.KPchangeMax.Visible = 1
            Me.KPchangeTB.SelectedItem = KPclass(6, index).Value.ToString
            Me.KPchangeTB.Visible = 1
        Else
            KPeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' The mapping follows the layout built by GenerateDBs: the column 1 sort key goes to
    ''' DBchangePass, and columns 4 and 5, which are rolled together there, go to KR and PR.
    ''' </summary>
    Private Sub DBclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DBclass.CellClick
        If DBclass.SelectedRows.Count = 1 Then
            DBeditPanel.Visible = 1
            Dim index As Integer = DBclass.CurrentRow.Index

            Me.DBnameField.Text = DBclass(0, index).Value
            Me.DBchangePass.SelectedItem = DBclass(1, index).Value.ToString
            Me.DBchangePass.Visible = 1
            Me.DBchangeRun.SelectedItem = DBclass(2, index).Value.ToString
            Me.DBchangeRun.Visible = 1
            Me.DBchangeBlitz.SelectedItem = DBclass(3, index).Value.ToString
            Me.DBchangeBlitz.Visible = 1
            Me.DBchangeKR.SelectedItem = DBclass(4, index).Value.ToString
            Me.DBchangeKR.Visible = 1
            Me.DBchangePR.SelectedItem = DBclass(5, index).Value.ToString
            Me.DBchangePR.Visible = 1
        Else
            DBeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Only columns 1 to 3 are loaded; the column 4 total built by GenerateLBs has no control here.
    ''' </summary>
    Private Sub LBclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles LBclass.CellClick
        If LBclass.SelectedRows.Count = 1 Then
            LBeditPanel.Visible = 1
            Dim index As Integer = LBclass.CurrentRow.Index

            Me.LBnameField.Text = LBclass(0, index).Value
            Me.LBchangePass.SelectedItem = LBclass(1, index).Value.ToString
            Me.LBchangePass.Visible = 1
            Me.LBchangeRun.SelectedItem = LBclass(2, index).Value.ToString
            Me.LBchangeRun.Visible = 1
            Me.LBchangeBlitz.SelectedItem = LBclass(3, index).Value.ToString
            Me.LBchangeBlitz.Visible = 1
        Else
            LBeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Loads the fixed column 1 along with the two rolled ratings; the column 4 total is not shown.
    ''' </summary>
    Private Sub DLclass_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DLclass.CellClick
        If DLclass.SelectedRows.Count = 1 Then
            DLeditPanel.Visible = 1
            Dim index As Integer = DLclass.CurrentRow.Index

            Me.DLnameField.Text = DLclass(0, index).Value
            Me.DLchangePass.SelectedItem = DLclass(1, index).Value.ToString
            Me.DLchangePass.Visible = 1
            Me.DLchangeRun.SelectedItem = DLclass(2, index).Value.ToString
            Me.DLchangeRun.Visible = 1
            Me.DLchangeBlitz.SelectedItem = DLclass(3, index).Value.ToString
            Me.DLchangeBlitz.Visible = 1
        Else
            DLeditPanel.Visible = 0
        End If
    End Sub
    ''' <summary>
    ''' Copies each text change into column 0 of the current row. Not applies to the whole
    ''' comparison, and And evaluates both sides. The visibility check keeps typing out of the grid
    ''' while no row is loaded.
    ''' </summary>
    Private Sub QBnamefield_TextChanged(sender As Object, e As EventArgs) Handles QBnamefield.TextChanged
        If Not QBclass.CurrentRow.Index = -1 And QBeditPanel.Visible Then
            Dim index As Integer = QBclass.CurrentRow.Index

            QBclass(0, index).Value = Me.QBnamefield.Text
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same name write-back as QBnamefield_TextChanged, applied to RBclass.
    ''' </summary>
    Private Sub RBnamefield_TextChanged(sender As Object, e As EventArgs) Handles RBnameField.TextChanged
        If Not RBclass.CurrentRow.Index = -1 And RBeditPanel.Visible Then
            Dim index As Integer = RBclass.CurrentRow.Index

            RBclass(0, index).Value = Me.RBnameField.Text
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same name write-back, applied to WRclass.
    ''' </summary>
    Private Sub WRnamefield_TextChanged(sender As Object, e As EventArgs) Handles WRnameField.TextChanged
        If Not WRclass.CurrentRow.Index = -1 And WReditPanel.Visible Then
            Dim index As Integer = WRclass.CurrentRow.Index

            WRclass(0, index).Value = Me.WRnameField.Text
        Else
        End If
    End Sub
    Private Sub OLnamefield_TextChanged(sender As Object, e As EventArgs) Handles OLnameField.TextChanged
        If Not OLclass.CurrentRow.Index = -1 And OLeditPanel.Visible Then
            Dim index As Integer = OLclass.CurrentRow.Index

            OLclass(0, index).Value = Me.OLnameField.Text
        Else
        End If
    End Sub
    Private Sub KRPRnamefield_TextChanged(sender As Object, e As EventArgs) Handles KRPRnameField.TextChanged
        If Not KRPRclass.CurrentRow.Index = -1 And KRPReditPanel.Visible Then
            Dim index As Integer = KRPRclass.CurrentRow.Index

            KRPRclass(0, index).Value = Me.KRPRnameField.Text
        Else
        End If
    End Sub
    Private Sub KPnamefield_TextChanged(sender As Object, e As EventArgs) Handles KPnameField.TextChanged
        If Not KPclass.CurrentRow.Index = -1 And KPeditPanel.Visible Then
            Dim index As Integer = KPclass.CurrentRow.Index

            KPclass(0, index).Value = Me.KPnameField.Text
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same name write-back, applied to DBclass. The panel is hidden after GenerateDBs, so names in
    ''' the freshly generated rows are not touched until a row is clicked.
    ''' </summary>
    Private Sub DBnamefield_TextChanged(sender As Object, e As EventArgs) Handles DBnameField.TextChanged
        If Not DBclass.CurrentRow.Index = -1 And DBeditPanel.Visible Then
            Dim index As Integer = DBclass.CurrentRow.Index

            DBclass(0, index).Value = Me.DBnameField.Text
        Else
        End If
    End Sub
    Private Sub LBnamefield_TextChanged(sender As Object, e As EventArgs) Handles LBnameField.TextChanged
        If Not LBclass.CurrentRow.Index = -1 And LBeditPanel.Visible Then
            Dim index As Integer = LBclass.CurrentRow.Index

            LBclass(0, index).Value = Me.LBnameField.Text
        Else
        End If
    End Sub
    Private Sub DLnamefield_TextChanged(sender As Object, e As EventArgs) Handles DLnameField.TextChanged
        If Not DLclass.CurrentRow.Index = -1 And DLeditPanel.Visible Then
            Dim index As Integer = DLclass.CurrentRow.Index

            DLclass(0, index).Value = Me.DLnameField.Text
        Else
        End If
    End Sub
    ''' <summary>
    ''' Character code 44 is the comma. Setting Handled to True stops the key from reaching the text
    ''' box, so a typed comma never enters the name.
    ''' </summary>
    Private Sub QBnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles QBnamefield.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub RBnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RBnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub WRnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WRnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub OLnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OLnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub KRPRnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KRPRnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub KPnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles KPnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub DBnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DBnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub LBnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LBnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    Private Sub DLnamefield_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DLnameField.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The draft class name gets the same comma filter as the player names.
    ''' </summary>
    Private Sub DraftClassName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DraftClassName.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Writes the chosen item back to column 1 as an Integer. This also runs when QBclass_CellClick
    ''' sets SelectedItem, which rewrites the value it just loaded.
    ''' </summary>
    Private Sub QBchangePass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles QBchangePass.SelectedIndexChanged
        If Not QBclass.CurrentRow.Index = -1 And QBeditPanel.Visible Then
            Dim index As Integer = QBclass.CurrentRow.Index

            QBclass(1, index).Value = CInt(QBchangePass.SelectedItem)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Writes back to column 1, the column RBclass_CellClick loads into RBchangeRun.
    ''' </summary>
    Private Sub RBchangeRun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RBchangeRun.SelectedIndexChanged
        If Not RBclass.CurrentRow.Index = -1 And RBeditPanel.Visible Then
            Dim index As Integer = RBclass.CurrentRow.Index

            RBclass(1, index).Value = CInt(RBchangeRun.SelectedItem)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Writes to column 2, the column WRclass_CellClick reads into WRchangeRun.
    ''' </summary>
    Private Sub WRchangeRun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles WRchangeRun.SelectedIndexChanged
        If Not WRclass.CurrentRow.Index = -1 And WReditPanel.Visible Then
            Dim index As Integer = WRclass.CurrentRow.Index

            WRclass(2, index).Value = CInt(WRchangeRun.SelectedItem)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Stores the new Run rating in column 1, then recomputes column 3 as column 1 plus column 2 so
    ''' it stays the sum of the two; for example, 78 and 74 give 152. Column 1 must be updated
    ''' before the sum reads it, or the total would use the old rating.
    ''' </summary>
    Private Sub OLchangeRun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OLchangeRun.SelectedIndexChanged
        If Not OLclass.CurrentRow.Index = -1 And OLeditPanel.Visible Then
            Dim index As Integer = OLclass.CurrentRow.Index

            OLclass(1, index).Value = CInt(OLchangeRun.SelectedItem)
            OLclass(3, index).Value = CInt(OLclass(1, index).Value) + CInt(OLclass(2, index).Value)
        Else
        End If
    End Sub
End Class
