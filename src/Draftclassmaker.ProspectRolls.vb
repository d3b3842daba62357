Partial Public Class Draftclassmaker

    ' Rating tables: the highest roll (1 to 100) of each range, then the rating it gives, with the
    ' ranges GenerateDBs, GenerateLBs and GenerateDLs roll. rKRPR gives two ratings a roll, KR then PR.
    Private Shared ReadOnly rPass As Object() = {38, 70, 49, 73, 59, 76, 67, 79, 73, 82, 80, 85, 86, 88, 91, 91, 95, 94, 98, 97, 100, 100}
    Private Shared ReadOnly rLBPass As Object() = {50, 70, 60, 73, 68, 76, 75, 79, 84, 82, 89, 85, 93, 88, 95, 91, 97, 94, 99, 97, 100, 100}
    Private Shared ReadOnly rDBRun As Object() = {60, 70, 83, 74, 91, 78, 96, 82, 97, 86, 98, 90, 99, 95, 100, 100}
    Private Shared ReadOnly rLBRun As Object() = {50, 70, 63, 74, 74, 78, 82, 82, 90, 86, 95, 90, 97, 95, 100, 100}
    Private Shared ReadOnly rDLRun As Object() = {40, 70, 58, 74, 71, 78, 80, 82, 88, 86, 94, 90, 97, 95, 100, 100}
    Private Shared ReadOnly rDBBlitz As Object() = {40, 70, 56, 74, 72, 78, 82, 80, 89, 82, 94, 84, 96, 90, 98, 95, 100, 100}
    Private Shared ReadOnly rBlitz As Object() = {38, 70, 55, 74, 72, 78, 78, 80, 84, 82, 90, 84, 94, 90, 97, 95, 100, 100}
    Private Shared ReadOnly rKRPR As Object() = {60, 70, 70, 72, 80, 70, 84, 70, 80, 86, 80, 80, 88, 70, 85, 90, 85, 70, 91, 85, 80, 92, 80, 85,
        93, 85, 85, 94, 90, 85, 95, 85, 90, 96, 90, 90, 97, 100, 90, 98, 90, 100, 99, 100, 100, 100, 70, 70}
    Private Shared ReadOnly r70 As Object() = {100, 70}
    ' The other groups' ratings, in the values their pickers offer.
    Private Shared ReadOnly rRec As Object() = {40, 70, 60, 75, 75, 80, 86, 85, 94, 90, 98, 95, 100, 100}
    Private Shared ReadOnly rAUD As Object() = {50, "C", 85, "B", 100, "A"}
    Private Shared ReadOnly rMobile As Object() = {75, 0, 100, 1}
    Private Shared ReadOnly rRBStyle As Object() = {40, "Balanced", 60, "Agile", 80, "Power", 100, "Speed"}
    Private Shared ReadOnly rWRStyle As Object() = {40, "Average", 55, "Agile", 70, "Possession", 85, "Speed", 100, "Vertical"}
    Private Shared ReadOnly rPunt As Object() = {50, 70, 75, 80, 88, 85, 96, 90, 100, 100}
    Private Shared ReadOnly rShort As Object() = {30, 80, 60, 85, 85, 90, 100, 95}
    Private Shared ReadOnly rMid As Object() = {30, 65, 60, 70, 85, 75, 100, 80}
    Private Shared ReadOnly rLong As Object() = {30, 40, 60, 50, 85, 55, 100, 60}
    Private Shared ReadOnly rMax As Object() = {40, 50, 70, 53, 90, 55, 100, 58}
    Private Shared ReadOnly rTB As Object() = {40, 10, 70, 20, 90, 30, 100, 40}

    ''' <summary>
    ''' A group's rolls, three items each: the first column the roll sets, how many columns it sets,
    ''' and its table.
    ''' </summary>
    Private Function Rolls(g As String) As Object()
        Select Case g
            Case "QB" : Return {1, 1, rPass, 2, 1, rAUD, 3, 1, rDBRun, 4, 1, rMobile}
            Case "RB" : Return {1, 1, rPass, 2, 1, rRec, 3, 1, rRBStyle, 4, 2, rKRPR}
            Case "WR" : Return {1, 1, rRec, 2, 1, rDBRun, 3, 1, rWRStyle, 4, 2, rKRPR}
            Case "OL" : Return {1, 1, rPass, 2, 1, rPass}
            Case "KRPR" : Return {1, 2, rKRPR}
            Case "KP" : Return {1, 1, rPunt, 2, 1, rShort, 3, 1, rMid, 4, 1, rLong, 5, 1, rMax, 6, 1, rTB}
            Case "DB" : Return {1, 1, rPass, 2, 1, rDBRun, 3, 1, rDBBlitz, 4, 2, rKRPR}
            Case "LB" : Return {1, 1, rLBPass, 2, 1, rLBRun, 3, 1, rBlitz}
            Case Else : Return {1, 1, r70, 2, 1, rDLRun, 3, 1, rBlitz}
        End Select
    End Function

    ''' <summary>
    ''' The column holding the sum of the ratings before it, or 0 for a group that keeps no total.
    ''' </summary>
    Private Function TotalCol(g As String) As Integer
        Select Case g
            Case "OL", "KRPR" : Return 3
            Case "LB", "DL" : Return 4
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' A group's control by the prefix its names share, e.g. Part("KP", "class") is KPclass.
    ''' </summary>
    Private Function Part(g As String, s As String) As Object
        Return Controls.Find(g & s, True)(0)
    End Function

    Private Function NewName() As String
        NewName = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
        If Dice.Next(1, 51) = 25 Then
            NewName = NewName & " Jr"
        End If
    End Function

    Private Sub RollRatings(g As String, row As Integer)
        Dim grid As DataGridView = Part(g, "class")
        Dim t As Object() = Rolls(g)
        For r = 0 To UBound(t) Step 3
            Dim tb As Object() = t(r + 2), k = 0, roll = Dice.Next(1, 101)
            Do While roll > tb(k)
                k = k + 1 + t(r + 1)
            Loop
            For c = 1 To t(r + 1)
                grid(t(r) + c - 1, row).Value = tb(k + c)
            Next
        Next
        SetTotal(g, row)
    End Sub

    Private Sub SetTotal(g As String, row As Integer)
        Dim grid As DataGridView = Part(g, "class"), t = TotalCol(g)
        If t > 0 Then
            grid(t, row).Value = 0
            For c = 1 To t - 1
                grid(t, row).Value = grid(t, row).Value + CInt(grid(c, row).Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Ranks by the total, or by column 1 for a group without one, as the Generate subs do.
    ''' </summary>
    Private Sub SortClass(g As String)
        Dim grid As DataGridView = Part(g, "class")
        grid.Sort(grid.Columns(Math.Max(TotalCol(g), 1)), System.ComponentModel.ListSortDirection.Descending)
        grid.ClearSelection()
        Part(g, "editPanel").Visible = False
    End Sub

    ''' <summary>
    ''' Fills the group's grid anew with the count picked; nothing picked makes no rows.
    ''' </summary>
    Private Sub Generate(g As String)
        Select Case g
            Case "DB" : GenerateDBs()
            Case "LB" : GenerateLBs()
            Case "DL" : GenerateDLs()
            Case Else
                Dim grid As DataGridView = Part(g, "class")
                grid.Rows.Clear()
                For plc = 0 To CInt(Part(g, "_count").SelectedItem) - 1
                    grid.Rows.Add(NewName())
                    RollRatings(g, plc)
                Next
                SortClass(g)
        End Select
    End Sub

    ''' <summary>
    ''' Refills the open edit panel from the selected row, as the grid's CellClick does. The name box
    ''' and each picker carry their column in Tag.
    ''' </summary>
    Private Sub ShowProspect(g As String)
        Dim grid As DataGridView = Part(g, "class")
        Dim panel As Panel = Part(g, "editPanel")
        If panel.Visible Then
            For Each c As Control In panel.Controls
                If c.Tag IsNot Nothing Then
                    Dim v As String = grid(CInt(c.Tag), grid.CurrentRow.Index).Value.ToString
                    If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedItem = v Else c.Text = v
                End If
            Next
        End If
    End Sub

    Private Sub RerollProspect(g As String, rerollName As Boolean, rerollRatings As Boolean)
        Dim grid As DataGridView = Part(g, "class")
        Dim index As Integer = grid.CurrentRow.Index
        If rerollName Then grid(0, index).Value = NewName()
        If rerollRatings Then RollRatings(g, index)
        ShowProspect(g)
    End Sub

    ''' <summary>
    ''' The name lists are filled as TeamEditor's load fills them, unless a screen opened earlier did.
    ''' </summary>
    Private Sub Draftclassmaker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If firstname Is Nothing Then FillNames()
    End Sub

    ' Picking a count makes the class, as the group's new class button does.
    Private Sub allReroll_Click(sender As Object, e As EventArgs) Handles WRallReroll.Click, OLallReroll.Click, KRPRallReroll.Click, KPallReroll.Click, DBallReroll.Click, LBallReroll.Click, DLallReroll.Click,
            QB_count.SelectedIndexChanged, RB_count.SelectedIndexChanged, WR_count.SelectedIndexChanged, OL_count.SelectedIndexChanged, KRPR_count.SelectedIndexChanged, KP_count.SelectedIndexChanged, DB_count.SelectedIndexChanged, LB_count.SelectedIndexChanged, DL_count.SelectedIndexChanged
        Generate(sender.Name.Replace("allReroll", "").Replace("_count", ""))
    End Sub

    Private Sub nameReroll_Click(sender As Object, e As EventArgs) Handles WRnameReroll.Click, OLnameReroll.Click, KRPRnameReroll.Click, KPnameReroll.Click, DBnameReroll.Click, LBnameReroll.Click, DLnameReroll.Click
        Dim g As String = sender.Name.Replace("nameReroll", "")
        Dim grid As DataGridView = Part(g, "class")
        For d = 0 To grid.Rows.Count - 1
            grid(0, d).Value = NewName()
        Next
        ShowProspect(g)
    End Sub

    Private Sub ratingReroll_Click(sender As Object, e As EventArgs) Handles WRratingReroll.Click, OLratingReroll.Click, KRPRratingReroll.Click, KPratingReroll.Click
        Dim g As String = sender.Name.Replace("ratingReroll", "")
        For d = 0 To Part(g, "class").Rows.Count - 1
            RollRatings(g, d)
        Next
        SortClass(g)
    End Sub

    Private Sub PallReroll_Click(sender As Object, e As EventArgs) Handles RBPallReroll.Click, WRPallReroll.Click, OLPallReroll.Click, KRPRPallReroll.Click, KPPallReroll.Click, DBPallReroll.Click, LBPallReroll.Click, DLPallReroll.Click
        RerollProspect(sender.Name.Replace("PallReroll", ""), True, True)
    End Sub

    Private Sub PnameReroll_Click(sender As Object, e As EventArgs) Handles RBPnameReroll.Click, WRPnameReroll.Click, OLPnameReroll.Click, KRPRPnameReroll.Click, KPPnameReroll.Click, DBPnameReroll.Click, LBPnameReroll.Click, DLPnameReroll.Click
        RerollProspect(sender.Name.Replace("PnameReroll", ""), True, False)
    End Sub

    Private Sub PratingReroll_Click(sender As Object, e As EventArgs) Handles RBPratingReroll.Click, WRPratingReroll.Click, OLPratingReroll.Click, KRPRPratingReroll.Click, KPPratingReroll.Click, DBPratingReroll.Click, LBPratingReroll.Click, DLPratingReroll.Click
        RerollProspect(sender.Name.Replace("PratingReroll", ""), False, True)
    End Sub

    ''' <summary>
    ''' Same write-back rule as QBchangePass_SelectedIndexChanged, into the picker's column (its Tag);
    ''' a group's total follows.
    ''' </summary>
    Private Sub change_SelectedIndexChanged(sender As Object, e As EventArgs) Handles QBchangeAUD.SelectedIndexChanged, QBchangeRun.SelectedIndexChanged, QBchangeMobile.SelectedIndexChanged,
            RBchangeREC.SelectedIndexChanged, RBchangeStyle.SelectedIndexChanged, RBchangeKR.SelectedIndexChanged, RBchangePR.SelectedIndexChanged,
            WRchangeRec.SelectedIndexChanged, WRchangeStyle.SelectedIndexChanged, WRchangeKR.SelectedIndexChanged, WRchangePR.SelectedIndexChanged, OLchangePass.SelectedIndexChanged,
            KRPRchangeKR.SelectedIndexChanged, KRPRchangePR.SelectedIndexChanged, KPchangePunt.SelectedIndexChanged, KPchangeShort.SelectedIndexChanged, KPchangeMid.SelectedIndexChanged,
            KPchangeLong.SelectedIndexChanged, KPchangeMax.SelectedIndexChanged, KPchangeTB.SelectedIndexChanged, DBchangePass.SelectedIndexChanged, DBchangeRun.SelectedIndexChanged,
            DBchangeBlitz.SelectedIndexChanged, DBchangeKR.SelectedIndexChanged, DBchangePR.SelectedIndexChanged, LBchangePass.SelectedIndexChanged, LBchangeRun.SelectedIndexChanged,
            LBchangeBlitz.SelectedIndexChanged, DLchangePass.SelectedIndexChanged, DLchangeRun.SelectedIndexChanged, DLchangeBlitz.SelectedIndexChanged
        Dim g As String = sender.Name.Substring(0, sender.Name.IndexOf("change"))
        Dim grid As DataGridView = Part(g, "class")
        If Not grid.CurrentRow.Index = -1 And Part(g, "editPanel").Visible Then
            Dim index As Integer = grid.CurrentRow.Index

            grid(CInt(sender.Tag), index).Value = If(IsNumeric(sender.SelectedItem), CInt(sender.SelectedItem), sender.SelectedItem)
            SetTotal(g, index)
        End If
    End Sub

    ''' <summary>
    ''' The screen has no main menu button, so closing it brings the hidden main menu back.
    ''' </summary>
    Private Sub Draftclassmaker_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        For Each f As Form In Application.OpenForms
            If TypeOf f Is MainMenu Then f.Visible = True
        Next
    End Sub
End Class
