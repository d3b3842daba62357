' Builds the hover tooltip for vRBComboBox1 from the player data in the shared vraw array, which
' holds fixed-width records at known offsets. Each mouse move matches the selected item against
' the name slot of every record and checks quarterback records first, then WR records, then RB
' records. The first match decides which offsets are read and which sentence template is used. The
' text is then built and attached with ToolTip1. If nothing matches, the tooltip is set to an
' empty string. Any change to the vraw layout elsewhere must keep the offsets used here in step.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Rebuilds tp from the current selection on every MouseMove event. The tooltip therefore
    ''' always reflects the item selected at that moment, and no cached text is kept between events.
    ''' </summary>
    Private Sub vRBCombobox1_MouseMove(sender As Object, e As MouseEventArgs) Handles vRBComboBox1.MouseMove
        ' ratt holds two kinds of value. In the QB branches it holds the "mobile QB (" or "pocket
        ' QB (" phrase. In the WR and RB branches it holds the raw run rating text taken from the
        ' record.
        Dim ratt As String = ""
        ' rect is an Integer, so the record strings assigned to it are converted implicitly. A
        ' slot holding non-numeric text makes that assignment throw inside this handler.
        Dim rect As Integer = 0
        ' Stays empty unless a case below matches, so an unmatched or empty selection clears the
        ' tooltip instead of leaving stale text.
        Dim tp As String = ""
        Dim yr As Integer = 0
        Dim yrr As String = ""

        ' SelectedItem is compared with each vraw name slot in case order and the first equal one
        ' wins. A name that appears in both a QB slot and a WR or RB slot always gets the QB
        ' tooltip.
        Select Case vRBComboBox1.SelectedItem
            ' The four QB records start at 28, 36, 44 and 52, a stride of 8. Each uses offsets +1
            ' for pass rating, +3 for run rating, +5 for the mobile flag, +6 for the text shown
            ' before the year, and +7 for the year count.
            Case vraw(28)
                ' Only the exact string "1" counts as mobile. Any other value, including empty or
                ' "01", gives the pocket phrase.
                If vraw(33) = "1" Then
                    ratt = "mobile QB ("
                Else
                    ratt = "pocket QB ("
                End If
                ' The stored count starts at zero, so 1 is added. A stored "0" gives yr = 1, which
                ' shows "Rookie". CInt throws if the slot is empty or not numeric.
                yr = CInt(vraw(35)) + 1
                ' Chooses the English ordinal suffix. A stored "21" gives yr = 22, so the branch
                ' for 2, 22 and the others produces "22nd year". A stored "10" gives 11, which
                ' falls to Case Else and produces "11th year".
                Select Case yr
                    Case 1
                        yrr = "Rookie"
                    ' 11, 12 and 13 are left out of these lists on purpose so that they reach Case
                    ' Else and read "11th", "12th" and "13th". The value 1 never reaches this line
                    ' because it is caught above as "Rookie".
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        yrr = yr.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        yrr = yr.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        yrr = yr.ToString & "rd year"
                    ' Every year not listed above gets "th", such as 4 to 20 and 24 to 30. The
                    ' lists stop at 93, so every value of 94 or more also takes this branch.
                    Case Else
                        yrr = yr.ToString & "th year"
                End Select
                ' Produces text such as "QB Name 85 pass rating - mobile QB (70 run rating) X -
                ' 3rd year". The opening parenthesis comes from ratt, and this line closes it.
                tp = "QB " & vRBComboBox1.SelectedItem & " " & vraw(29) & " pass rating - " & ratt & vraw(31) & " run rating) " & vraw(34) & " - " & yrr
            ' This QB record uses the same offsets as the first one, shifted by 8: the name is at
            ' 36 and the fields are at 37 to 43.
            Case vraw(36)
                If vraw(41) = "1" Then
                    ratt = "mobile QB ("
                Else
                    ratt = "pocket QB ("
                End If
                yr = CInt(vraw(43)) + 1
                Select Case yr
                    Case 1
                        yrr = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        yrr = yr.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        yrr = yr.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        yrr = yr.ToString & "rd year"
                    Case Else
                        yrr = yr.ToString & "th year"
                End Select
                tp = "QB " & vRBComboBox1.SelectedItem & " " & vraw(37) & " pass rating - " & ratt & vraw(39) & " run rating) " & vraw(42) & " - " & yrr
            ' This QB record's name is at 44 and its fields are at 45 to 51.
            Case vraw(44)
                If vraw(49) = "1" Then
                    ratt = "mobile QB ("
                Else
                    ratt = "pocket QB ("
                End If
                yr = CInt(vraw(51)) + 1
                Select Case yr
                    Case 1
                        yrr = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        yrr = yr.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        yrr = yr.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        yrr = yr.ToString & "rd year"
                    Case Else
                        yrr = yr.ToString & "th year"
                End Select
                tp = "QB " & vRBComboBox1.SelectedItem & " " & vraw(45) & " pass rating - " & ratt & vraw(47) & " run rating) " & vraw(50) & " - " & yrr
            ' This is the last QB record. Its name is at 52 and its fields are at 53 to 59, which
            ' leaves 60 onward for the RB records.
            Case vraw(52)
                If vraw(57) = "1" Then
                    ratt = "mobile QB ("
                Else
                    ratt = "pocket QB ("
                End If
                yr = CInt(vraw(59)) + 1
                Select Case yr
                    Case 1
                        yrr = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        yrr = yr.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        yrr = yr.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        yrr = yr.ToString & "rd year"
                    Case Else
                        yrr = yr.ToString & "th year"
                End Select
                tp = "QB " & vRBComboBox1.SelectedItem & " " & vraw(53) & " pass rating - " & ratt & vraw(55) & " run rating) " & vraw(58) & " - " & yrr
            ' The WR block covers eight records starting at 115, with a stride of 11 (115, 126, …,
            ' 192). The outer case only routes here, and the inner Select below must list the same
            ' eight slots so that one of them assigns the fields.
            Case vraw(115), vraw(126), vraw(137), vraw(148), vraw(159), vraw(170), vraw(181), vraw(192)
                ' qbtp is declared inside this case, so each case gets its own copy, separate from
                ' the one in the RB branch. It holds the text from offset +9 that appears after
                ' the receiver rating.
                Dim qbtp As String = ""

                ' The selected item is tested again to find which of the eight records matched.
                ' Offsets within a record are +1 for run rating, +5 for receiver rating, +9 for
                ' qbtp and +10 for the year count.
                Select Case vRBComboBox1.SelectedItem
                    Case vraw(115)
                        ratt = vraw(116)
                        qbtp = vraw(124)
                        ' The value is converted implicitly from the string at offset +5 into the
                        ' Integer rect. It is converted back to text when the tooltip string is
                        ' built.
                        rect = vraw(120)
                        ' The year logic here is the same as in the QB branches. For example, a
                        ' stored "2" gives yr = 3, which produces "3rd year".
                        yr = CInt(vraw(125)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(126)
                        ratt = vraw(127)
                        qbtp = vraw(135)
                        rect = vraw(131)
                        yr = CInt(vraw(136)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(137)
                        ratt = vraw(138)
                        qbtp = vraw(146)
                        rect = vraw(142)
                        yr = CInt(vraw(147)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(148)
                        ratt = vraw(149)
                        qbtp = vraw(157)
                        rect = vraw(153)
                        yr = CInt(vraw(158)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(159)
                        ratt = vraw(160)
                        qbtp = vraw(168)
                        rect = vraw(164)
                        yr = CInt(vraw(169)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(170)
                        ratt = vraw(171)
                        qbtp = vraw(179)
                        rect = vraw(175)
                        yr = CInt(vraw(180)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(181)
                        ratt = vraw(182)
                        qbtp = vraw(190)
                        rect = vraw(186)
                        yr = CInt(vraw(191)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    ' This is the last WR record. Its name is at 192 and its fields run to 202,
                    ' which is the highest vraw index this handler reads.
                    Case vraw(192)
                        ratt = vraw(193)
                        qbtp = vraw(201)
                        rect = vraw(197)
                        yr = CInt(vraw(202)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                End Select
                ' Produces text such as "WR Name 60 run rating. 80 receiver rating. X - Rookie".
                ' rect is turned back into text with no leading zeros.
                tp = "WR " & vRBComboBox1.SelectedItem & " " & ratt & " run rating. " & rect & " receiver rating. " & qbtp & " - " & yrr
            ' The RB block covers five records with the same 11-wide layout as the WR block: 60,
            ' 71, 82, 93 and 104. They fill the gap between the last QB record, which ends at 59,
            ' and the first WR record at 115.
            Case vraw(60), vraw(71), vraw(82), vraw(93), vraw(104)
                Dim qbtp As String = ""

                ' As in the WR branch, this inner Select picks the exact record. The offsets are
                ' again +1 for run rating, +5 for receiver rating, +9 for qbtp and +10 for the
                ' year count.
                Select Case vRBComboBox1.SelectedItem
                    Case vraw(60)
                        ratt = vraw(61)
                        qbtp = vraw(69)
                        ' rect is converted implicitly from the string at offset +5. Non-numeric
                        ' text here throws before the tooltip is set.
                        rect = vraw(65)
                        yr = CInt(vraw(70)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(71)
                        ratt = vraw(72)
                        qbtp = vraw(80)
                        rect = vraw(76)
                        yr = CInt(vraw(81)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(82)
                        ratt = vraw(83)
                        qbtp = vraw(91)
                        rect = vraw(87)
                        yr = CInt(vraw(92)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    Case vraw(93)
                        ratt = vraw(94)
                        qbtp = vraw(102)
                        rect = vraw(98)
                        yr = CInt(vraw(103)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                    ' This is the last RB record. Its name is at 104 and its fields are at 105 to
                    ' 114.
                    Case vraw(104)
                        ratt = vraw(105)
                        qbtp = vraw(113)
                        rect = vraw(109)
                        yr = CInt(vraw(114)) + 1
                        Select Case yr
                            Case 1
                                yrr = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                yrr = yr.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                yrr = yr.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                yrr = yr.ToString & "rd year"
                            Case Else
                                yrr = yr.ToString & "th year"
                        End Select
                End Select
                ' The RB template matches the WR one except for the "RB " prefix. A change to one
                ' sentence format is not applied to the other.
                tp = "RB " & vRBComboBox1.SelectedItem & " " & ratt & " run rating. " & rect & " receiver rating. " & qbtp & " - " & yrr
        End Select
        ' The tooltip is attached on every move, even when tp is empty. Setting an empty string
        ' removes the text for the control, so nothing stale is shown for an unmatched selection.
        ToolTip1.SetToolTip(vRBComboBox1, tp)
    End Sub
End Class
