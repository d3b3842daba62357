Imports System.Math
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finishes a muffed catch on a free kick or a punt. It first records the kicker and the
    ''' returner, then picks the recovering side and writes the texts, possession, down, distance
    ''' and clock. When vposssb is visible the visitors are kicking, so the home side is the
    ''' returning side throughout.
    ''' </summary>
    Sub SafetypuntmuffENDaction()
        ' Only 1 keeps the ball for the receiving side, and every other value hands it to the
        ' kicking side. Changing these bounds changes the recovery odds.
        Dim fumb As Integer = Dice.Next(1, 3)


        ' This literal is also printed in the summary lines. The free-kick and punt paths split
        ' only on an exact match, so any rewording must keep the two the same.
        If puntORsafety = "sends the free kick" Then
            If vposssb.Visible = True Then
                ' The kicker is matched by name against vraw(223), 232, 241 and 250. Anyone else
                ' falls to the fifth counter pair.
                If playerchooser.SelectedItem = vraw(223) Then
                    ' Only the second counter rises, because the muff leaves vK1TB unchanged. The
                    ' cell shows both counters as "first / second", so 2 and 5 display as "2 / 5".
                    vK1KO = vK1KO + 1
                    ' Rows 0 and 1 take the kicker when they are blank or already hold his name.
                    ' Otherwise rows 2 and 3 are searched by name, and a new row is added when
                    ' neither matches.
                    If vSpecialist(0, 0).Value = "" Or vSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 0).Value = playerchooser.SelectedItem
                        vSpecialist(1, 0).Value = vK1TB & " / " & vK1KO
                    ElseIf vSpecialist(0, 1).Value = "" Or vSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 1).Value = playerchooser.SelectedItem
                        vSpecialist(1, 1).Value = vK1TB & " / " & vK1KO
                    Else
                        ' With only two rows the kicker has no row yet, so one is added. Later
                        ' kicks find that row by name at its index.
                        If vSpecialist.RowCount = 2 Then
                            Dim row1 As String() = New String() {playerchooser.SelectedItem, vK1TB & " / " & vK1KO}
                            vSpecialist.Rows.Add(row1)
                        ElseIf vSpecialist.RowCount = 3 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK1TB & " / " & vK1KO
                            Else
                                Dim row1 As String() = New String() {playerchooser.SelectedItem, vK1TB & " / " & vK1KO}
                                vSpecialist.Rows.Add(row1)
                            End If
                        ElseIf vSpecialist.RowCount = 4 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK1TB & " / " & vK1KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK1TB & " / " & vK1KO
                            Else
                                Dim row1 As String() = New String() {playerchooser.SelectedItem, vK1TB & " / " & vK1KO}
                                vSpecialist.Rows.Add(row1)
                            End If
                        Else
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK1TB & " / " & vK1KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK1TB & " / " & vK1KO
                            Else
                                vSpecialist(1, 4).Value = vK1TB & " / " & vK1KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = vraw(232) Then
                    vK2KO = vK2KO + 1
                    If vSpecialist(0, 0).Value = "" Or vSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 0).Value = playerchooser.SelectedItem
                        vSpecialist(1, 0).Value = vK2TB & " / " & vK2KO
                    ElseIf vSpecialist(0, 1).Value = "" Or vSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 1).Value = playerchooser.SelectedItem
                        vSpecialist(1, 1).Value = vK2TB & " / " & vK2KO
                    Else
                        If vSpecialist.RowCount = 2 Then
                            Dim row2 As String() = New String() {playerchooser.SelectedItem, vK2TB & " / " & vK2KO}
                            vSpecialist.Rows.Add(row2)
                        ElseIf vSpecialist.RowCount = 3 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK2TB & " / " & vK2KO
                            Else
                                Dim row2 As String() = New String() {playerchooser.SelectedItem, vK2TB & " / " & vK2KO}
                                vSpecialist.Rows.Add(row2)
                            End If
                        ElseIf vSpecialist.RowCount = 4 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK2TB & " / " & vK2KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK2TB & " / " & vK2KO
                            Else
                                Dim row2 As String() = New String() {playerchooser.SelectedItem, vK2TB & " / " & vK2KO}
                                vSpecialist.Rows.Add(row2)
                            End If
                        Else
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK2TB & " / " & vK2KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK2TB & " / " & vK2KO
                            Else
                                vSpecialist(1, 4).Value = vK2TB & " / " & vK2KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = vraw(241) Then
                    vK3KO = vK3KO + 1
                    If vSpecialist(0, 0).Value = "" Or vSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 0).Value = playerchooser.SelectedItem
                        vSpecialist(1, 0).Value = vK3TB & " / " & vK3KO
                    ElseIf vSpecialist(0, 1).Value = "" Or vSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 1).Value = playerchooser.SelectedItem
                        vSpecialist(1, 1).Value = vK3TB & " / " & vK3KO
                    Else
                        If vSpecialist.RowCount = 2 Then
                            Dim row3 As String() = New String() {playerchooser.SelectedItem, vK3TB & " / " & vK3KO}
                            vSpecialist.Rows.Add(row3)
                        ElseIf vSpecialist.RowCount = 3 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK3TB & " / " & vK3KO
                            Else
                                Dim row3 As String() = New String() {playerchooser.SelectedItem, vK3TB & " / " & vK3KO}
                                vSpecialist.Rows.Add(row3)
                            End If
                        ElseIf vSpecialist.RowCount = 4 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK3TB & " / " & vK3KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK3TB & " / " & vK3KO
                            Else
                                Dim row3 As String() = New String() {playerchooser.SelectedItem, vK3TB & " / " & vK3KO}
                                vSpecialist.Rows.Add(row3)
                            End If
                        Else
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK3TB & " / " & vK3KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK3TB & " / " & vK3KO
                            Else
                                vSpecialist(1, 4).Value = vK3TB & " / " & vK3KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = vraw(250) Then
                    vK4KO = vK4KO + 1
                    If vSpecialist(0, 0).Value = "" Or vSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 0).Value = playerchooser.SelectedItem
                        vSpecialist(1, 0).Value = vK4TB & " / " & vK4KO
                    ElseIf vSpecialist(0, 1).Value = "" Or vSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 1).Value = playerchooser.SelectedItem
                        vSpecialist(1, 1).Value = vK4TB & " / " & vK4KO
                    Else
                        If vSpecialist.RowCount = 2 Then
                            Dim row4 As String() = New String() {playerchooser.SelectedItem, vK4TB & " / " & vK4KO}
                            vSpecialist.Rows.Add(row4)
                        ElseIf vSpecialist.RowCount = 3 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK4TB & " / " & vK4KO
                            Else
                                Dim row4 As String() = New String() {playerchooser.SelectedItem, vK4TB & " / " & vK4KO}
                                vSpecialist.Rows.Add(row4)
                            End If
                        ElseIf vSpecialist.RowCount = 4 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK4TB & " / " & vK4KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK4TB & " / " & vK4KO
                            Else
                                Dim row4 As String() = New String() {playerchooser.SelectedItem, vK4TB & " / " & vK4KO}
                                vSpecialist.Rows.Add(row4)
                            End If
                        Else
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK4TB & " / " & vK4KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK4TB & " / " & vK4KO
                            Else
                                vSpecialist(1, 4).Value = vK4TB & " / " & vK4KO
                            End If
                        End If
                    End If

                Else
                    vK5KO = vK5KO + 1
                    If vSpecialist(0, 0).Value = "" Or vSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 0).Value = playerchooser.SelectedItem
                        vSpecialist(1, 0).Value = vK5TB & " / " & vK5KO
                    ElseIf vSpecialist(0, 1).Value = "" Or vSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        vSpecialist(0, 1).Value = playerchooser.SelectedItem
                        vSpecialist(1, 1).Value = vK5TB & " / " & vK5KO
                    Else
                        If vSpecialist.RowCount = 2 Then
                            Dim row5 As String() = New String() {playerchooser.SelectedItem, vK5TB & " / " & vK5KO}
                            vSpecialist.Rows.Add(row5)
                        ElseIf vSpecialist.RowCount = 3 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK5TB & " / " & vK5KO
                            Else
                                Dim row5 As String() = New String() {playerchooser.SelectedItem, vK5TB & " / " & vK5KO}
                                vSpecialist.Rows.Add(row5)
                            End If
                        ElseIf vSpecialist.RowCount = 4 Then
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK5TB & " / " & vK5KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK5TB & " / " & vK5KO
                            Else
                                Dim row5 As String() = New String() {playerchooser.SelectedItem, vK5TB & " / " & vK5KO}
                                vSpecialist.Rows.Add(row5)
                            End If
                        Else
                            If vSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 2).Value = vK5TB & " / " & vK5KO
                            ElseIf vSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                vSpecialist(1, 3).Value = vK5TB & " / " & vK5KO
                            Else
                                vSpecialist(1, 4).Value = vK5TB & " / " & vK5KO
                            End If
                        End If
                    End If

                End If


                ' Only two returner rows are kept. A name matching neither row goes into row 0
                ' while that row's count is not numeric, and otherwise into row 1. This relies on
                ' row 0's count cell starting out blank.
                If kickreturner = hKRdata(0, 0).Value Then
                    hKRdata(1, 0).Value = hKRdata(1, 0).Value + 1
                ElseIf kickreturner = hKRdata(0, 1).Value Then
                    hKRdata(1, 1).Value = hKRdata(1, 1).Value + 1
                Else
                    If IsNumeric(hKRdata(1, 0).Value) = False Then
                        hKRdata(0, 0).Value = kickreturner
                        ' A new entry starts with one attempt and zeros in columns 2 to 4.
                        hKRdata(1, 0).Value = 1
                        hKRdata(2, 0).Value = 0
                        hKRdata(3, 0).Value = 0
                        hKRdata(4, 0).Value = 0
                    Else
                        hKRdata(0, 1).Value = kickreturner
                        hKRdata(1, 1).Value = 1
                        hKRdata(2, 1).Value = 0
                        hKRdata(3, 1).Value = 0
                        hKRdata(4, 1).Value = 0
                    End If
                End If
                hKRdata.Refresh()
            Else

                ' Mirror of the visitors' block, writing to hSpecialist and the h counters.
                If playerchooser.SelectedItem = hraw(223) Then
                    hK1KO = hK1KO + 1
                    If hSpecialist(0, 0).Value = "" Or hSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 0).Value = playerchooser.SelectedItem
                        hSpecialist(1, 0).Value = hK1TB & " / " & hK1KO
                    ElseIf hSpecialist(0, 1).Value = "" Or hSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 1).Value = playerchooser.SelectedItem
                        hSpecialist(1, 1).Value = hK1TB & " / " & hK1KO
                    Else
                        If hSpecialist.RowCount = 2 Then
                            Dim row1 As String() = New String() {playerchooser.SelectedItem, hK1TB & " / " & hK1KO}
                            hSpecialist.Rows.Add(row1)
                        ElseIf hSpecialist.RowCount = 3 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK1TB & " / " & hK1KO
                            Else
                                Dim row1 As String() = New String() {playerchooser.SelectedItem, hK1TB & " / " & hK1KO}
                                hSpecialist.Rows.Add(row1)
                            End If
                        ElseIf hSpecialist.RowCount = 4 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK1TB & " / " & hK1KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK1TB & " / " & hK1KO
                            Else
                                Dim row1 As String() = New String() {playerchooser.SelectedItem, hK1TB & " / " & hK1KO}
                                hSpecialist.Rows.Add(row1)
                            End If
                        Else
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK1TB & " / " & hK1KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK1TB & " / " & hK1KO
                            Else
                                hSpecialist(1, 4).Value = hK1TB & " / " & hK1KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = hraw(232) Then
                    hK2KO = hK2KO + 1
                    If hSpecialist(0, 0).Value = "" Or hSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 0).Value = playerchooser.SelectedItem
                        hSpecialist(1, 0).Value = hK2TB & " / " & hK2KO
                    ElseIf hSpecialist(0, 1).Value = "" Or hSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 1).Value = playerchooser.SelectedItem
                        hSpecialist(1, 1).Value = hK2TB & " / " & hK2KO
                    Else
                        If hSpecialist.RowCount = 2 Then
                            Dim row2 As String() = New String() {playerchooser.SelectedItem, hK2TB & " / " & hK2KO}
                            hSpecialist.Rows.Add(row2)
                        ElseIf hSpecialist.RowCount = 3 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK2TB & " / " & hK2KO
                            Else
                                Dim row2 As String() = New String() {playerchooser.SelectedItem, hK2TB & " / " & hK2KO}
                                hSpecialist.Rows.Add(row2)
                            End If
                        ElseIf hSpecialist.RowCount = 4 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK2TB & " / " & hK2KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK2TB & " / " & hK2KO
                            Else
                                Dim row2 As String() = New String() {playerchooser.SelectedItem, hK2TB & " / " & hK2KO}
                                hSpecialist.Rows.Add(row2)
                            End If
                        Else
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK2TB & " / " & hK2KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK2TB & " / " & hK2KO
                            Else
                                hSpecialist(1, 4).Value = hK2TB & " / " & hK2KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = hraw(241) Then
                    hK3KO = hK3KO + 1
                    If hSpecialist(0, 0).Value = "" Or hSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 0).Value = playerchooser.SelectedItem
                        hSpecialist(1, 0).Value = hK3TB & " / " & hK3KO
                    ElseIf hSpecialist(0, 1).Value = "" Or hSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 1).Value = playerchooser.SelectedItem
                        hSpecialist(1, 1).Value = hK3TB & " / " & hK3KO
                    Else
                        If hSpecialist.RowCount = 2 Then
                            Dim row3 As String() = New String() {playerchooser.SelectedItem, hK3TB & " / " & hK3KO}
                            hSpecialist.Rows.Add(row3)
                        ElseIf hSpecialist.RowCount = 3 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK3TB & " / " & hK3KO
                            Else
                                Dim row3 As String() = New String() {playerchooser.SelectedItem, hK3TB & " / " & hK3KO}
                                hSpecialist.Rows.Add(row3)
                            End If
                        ElseIf hSpecialist.RowCount = 4 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK3TB & " / " & hK3KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK3TB & " / " & hK3KO
                            Else
                                Dim row3 As String() = New String() {playerchooser.SelectedItem, hK3TB & " / " & hK3KO}
                                hSpecialist.Rows.Add(row3)
                            End If
                        Else
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK3TB & " / " & hK3KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK3TB & " / " & hK3KO
                            Else
                                hSpecialist(1, 4).Value = hK3TB & " / " & hK3KO
                            End If
                        End If
                    End If

                ElseIf playerchooser.SelectedItem = hraw(250) Then
                    hK4KO = hK4KO + 1
                    If hSpecialist(0, 0).Value = "" Or hSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 0).Value = playerchooser.SelectedItem
                        hSpecialist(1, 0).Value = hK4TB & " / " & hK4KO
                    ElseIf hSpecialist(0, 1).Value = "" Or hSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 1).Value = playerchooser.SelectedItem
                        hSpecialist(1, 1).Value = hK4TB & " / " & hK4KO
                    Else
                        If hSpecialist.RowCount = 2 Then
                            Dim row4 As String() = New String() {playerchooser.SelectedItem, hK4TB & " / " & hK4KO}
                            hSpecialist.Rows.Add(row4)
                        ElseIf hSpecialist.RowCount = 3 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK4TB & " / " & hK4KO
                            Else
                                Dim row4 As String() = New String() {playerchooser.SelectedItem, hK4TB & " / " & hK4KO}
                                hSpecialist.Rows.Add(row4)
                            End If
                        ElseIf hSpecialist.RowCount = 4 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK4TB & " / " & hK4KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK4TB & " / " & hK4KO
                            Else
                                Dim row4 As String() = New String() {playerchooser.SelectedItem, hK4TB & " / " & hK4KO}
                                hSpecialist.Rows.Add(row4)
                            End If
                        Else
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK4TB & " / " & hK4KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK4TB & " / " & hK4KO
                            Else
                                hSpecialist(1, 4).Value = hK4TB & " / " & hK4KO
                            End If
                        End If
                    End If

                Else
                    hK5KO = hK5KO + 1
                    If hSpecialist(0, 0).Value = "" Or hSpecialist(0, 0).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 0).Value = playerchooser.SelectedItem
                        hSpecialist(1, 0).Value = hK5TB & " / " & hK5KO
                    ElseIf hSpecialist(0, 1).Value = "" Or hSpecialist(0, 1).Value = playerchooser.SelectedItem Then
                        hSpecialist(0, 1).Value = playerchooser.SelectedItem
                        hSpecialist(1, 1).Value = hK5TB & " / " & hK5KO
                    Else
                        If hSpecialist.RowCount = 2 Then
                            Dim row5 As String() = New String() {playerchooser.SelectedItem, hK5TB & " / " & hK5KO}
                            hSpecialist.Rows.Add(row5)
                        ElseIf hSpecialist.RowCount = 3 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK5TB & " / " & hK5KO
                            Else
                                Dim row5 As String() = New String() {playerchooser.SelectedItem, hK5TB & " / " & hK5KO}
                                hSpecialist.Rows.Add(row5)
                            End If
                        ElseIf hSpecialist.RowCount = 4 Then
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK5TB & " / " & hK5KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK5TB & " / " & hK5KO
                            Else
                                Dim row5 As String() = New String() {playerchooser.SelectedItem, hK5TB & " / " & hK5KO}
                                hSpecialist.Rows.Add(row5)
                            End If
                        Else
                            If hSpecialist(0, 2).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 2).Value = hK5TB & " / " & hK5KO
                            ElseIf hSpecialist(0, 3).Value = playerchooser.SelectedItem Then
                                hSpecialist(1, 3).Value = hK5TB & " / " & hK5KO
                            Else
                                hSpecialist(1, 4).Value = hK5TB & " / " & hK5KO
                            End If
                        End If
                    End If

                End If


                ' Same two-row placement rule as hKRdata. Only the count in column 1
                ' changes.
                If kickreturner = vKRData(0, 0).Value Then
                    vKRData(1, 0).Value = vKRData(1, 0).Value + 1
                    vKRData(2, 0).Value = vKRData(2, 0).Value + 0
                    vKRData(3, 0).Value = vKRData(3, 0).Value + 0
                    vKRData(4, 0).Value = vKRData(4, 0).Value + 0
                ElseIf kickreturner = vKRData(0, 1).Value Then
                    vKRData(1, 1).Value = vKRData(1, 1).Value + 1
                    vKRData(2, 1).Value = vKRData(2, 1).Value + 0
                    vKRData(3, 1).Value = vKRData(3, 1).Value + 0
                    vKRData(4, 1).Value = vKRData(4, 1).Value + 0
                Else
                    If IsNumeric(vKRData(1, 0).Value) = False Then
                        vKRData(0, 0).Value = kickreturner
                        vKRData(1, 0).Value = 1
                        vKRData(2, 0).Value = 0
                        vKRData(3, 0).Value = 0
                        vKRData(4, 0).Value = 0
                    Else
                        vKRData(0, 1).Value = kickreturner
                        vKRData(1, 1).Value = 1
                        vKRData(2, 1).Value = 0
                        vKRData(3, 1).Value = 0
                        vKRData(4, 1).Value = 0
                    End If
                End If
                vKRData.Refresh()
            End If

        Else
            ' Punt muffs update the punt-return tables. The home table is used when the visitors
            ' punted.
            If vposssb.Visible = True Then
                If kickreturner = hPRdata(0, 0).Value Then
                    hPRdata(1, 0).Value = hPRdata(1, 0).Value + 1
                ElseIf kickreturner = hPRdata(0, 1).Value Then
                    hPRdata(1, 1).Value = hPRdata(1, 1).Value + 1
                Else
                    If IsNumeric(hPRdata(1, 0).Value) = False Then
                        hPRdata(0, 0).Value = kickreturner
                        hPRdata(1, 0).Value = 1
                        hPRdata(2, 0).Value = 0
                        hPRdata(3, 0).Value = 0
                        hPRdata(4, 0).Value = 0
                    Else
                        hPRdata(0, 1).Value = kickreturner
                        hPRdata(1, 1).Value = 1
                        hPRdata(2, 1).Value = 0
                        hPRdata(3, 1).Value = 0
                        hPRdata(4, 1).Value = 0
                    End If
                End If
                hPRdata.Refresh()
            Else
                If kickreturner = vPRdata(0, 0).Value Then
                    vPRdata(1, 0).Value = vPRdata(1, 0).Value + 1
                ElseIf kickreturner = vPRdata(0, 1).Value Then
                    vPRdata(1, 1).Value = vPRdata(1, 1).Value + 1
                Else
                    If IsNumeric(vPRdata(1, 0).Value) = False Then
                        vPRdata(0, 0).Value = kickreturner
                        vPRdata(1, 0).Value = 1
                        vPRdata(2, 0).Value = 0
                        vPRdata(3, 0).Value = 0
                        vPRdata(4, 0).Value = 0
                    Else
                        vPRdata(0, 1).Value = kickreturner
                        vPRdata(1, 1).Value = 1
                        vPRdata(2, 1).Value = 0
                        vPRdata(3, 1).Value = 0
                        vPRdata(4, 1).Value = 0
                    End If
                End If
                vPRdata.Refresh()
            End If
        End If
        If fumb = 1 Then
            ' Called ahead of the texts below, which read fumbleretainer.
            specialfumblekept()
            soundwhistle()

            If vposssb.Visible = True Then
                pbp.Text = "The " & hraw(0) & " recover the fumble..." & " " & fumbleretainer & " fell on top of it."
                ' A free kick has no down, so the line opens with "- & --" in place of down and
                ' distance.
                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained")
                Else
                    ' Down and Distancesb still hold the values from before the kick at this
                    ' point. Both are reset further down.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained by " & fumbleretainer)
                End If
                ' Called before the header line so that timetosumm is current.
                Timeforsum()
                ' The leader's score comes first, followed by the leader's name. For example,
                ' vscore 7 and hscore 14 give "14-7 " plus hraw(27). A tie prints visitor-home
                ' with no name.
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                ' The header names the home side, which now holds the ball.
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
            Else
                pbp.Text = "The " & vraw(0) & " recover the fumble..." & " " & fumbleretainer & " fell on top of it."
                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed but retained by " & fumbleretainer)
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                ' The header names the visitors, who now hold the ball.
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
            End If
            ' The receivers keep the ball at the spot with a fresh 10 yards.
            Yardlinetoballon()
            Distance = 10
            Distancesb.Text = Distance
            If vposssb.Visible = True Then
                BalltoHometeam()
            Else
                BalltoVisteam()
            End If
        Else
            ' Called ahead of the texts below, which read fumbleretainer.
            specialfumblename()
            Soundscore()
            If vposssb.Visible = True Then
                ' The kicking side recovers, so the receiving returner is charged in column 4.
                pbp.Text = "The " & vraw(0) & " recover the fumble! " & fumbleretainer & "!"
                If puntORsafety = "sends the free kick" Then
                    ' The returner update above already put kickreturner in row 0 or row 1. If row
                    ' 0 does not match, the name must be in row 1.
                    If kickreturner = hKRdata(0, 0).Value Then
                        hKRdata(4, 0).Value = hKRdata(4, 0).Value + 1
                    Else
                        hKRdata(4, 1).Value = hKRdata(4, 1).Value + 1
                    End If
                Else
                    If kickreturner = hPRdata(0, 0).Value Then
                        hPRdata(4, 0).Value = hPRdata(4, 0).Value + 1
                    Else
                        hPRdata(4, 1).Value = hPRdata(4, 1).Value + 1
                    End If
                End If
                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")

                ' The turnover is charged to the home side, whose returner lost the ball.
                hturn = hturn + 1

                ' The goal check below reads yardline only after both of these calls.
                BalltoVisteam()
                Yardlinetoballon()
                ' Short of 90, the visitors get 10 yards. From 90 on, Distance -1 with "G" marks
                ' goal to go. The home side uses the mirrored threshold of 10.
                If yardline < 90 Then
                    Distance = 10
                    Distancesb.Text = Distance.ToString
                    Distancesb.Refresh()
                Else
                    Distance = -1
                    Distancesb.Text = "G"
                    Distancesb.Refresh()
                End If
            Else
                pbp.Text = "The " & hraw(0) & " recover the fumble! " & fumbleretainer & "!"

                If puntORsafety = "sends the free kick" Then
                    ' As above, kickreturner is known to sit in row 0 or row 1 of the table
                    ' updated earlier.
                    If kickreturner = vKRData(0, 0).Value Then
                        vKRData(4, 0).Value = vKRData(4, 0).Value + 1
                    Else
                        vKRData(4, 1).Value = vKRData(4, 1).Value + 1
                    End If
                Else
                    If kickreturner = vPRdata(0, 0).Value Then
                        vPRdata(4, 0).Value = vPRdata(4, 0).Value + 1
                    Else
                        vPRdata(4, 1).Value = vPRdata(4, 1).Value + 1
                    End If
                End If

                If puntORsafety = "sends the free kick" Then
                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", catch muffed and lost - " & fumbleretainer & " recovers")
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")

                ' The turnover is charged to the visitors, whose returner lost the ball.
                vturn = vturn + 1

                BalltoHometeam()
                Yardlinetoballon()
                ' This is the mirror of the visitors' check: goal to go once yardline is 10 or
                ' less.
                If yardline > 10 Then
                    Distance = 10
                    Distancesb.Text = Distance.ToString
                    Distancesb.Refresh()
                Else
                    Distance = -1
                    Distancesb.Text = "G"
                    Distancesb.Refresh()
                End If
            End If

        End If
        ' Refresh repaints immediately rather than waiting for the next paint.
        Gamesummary.Refresh()
        pbp.Refresh()
        ' Pause before the next play. A speeed of 1990 gives 4975 ms, and other speeds are
        ' tripled, so 1000 gives 3000.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If

        ' Either recovery starts a new series. The reset comes after the summary lines so that
        ' they print the down the play began on.
        Down = 1
        downsb.Text = Down
        downsb.Refresh()
        ' Clock runs before Checkendhalfgame, so the check follows this play's clock step.
        Clock()
        Checkendhalfgame()
    End Sub

End Class
