Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the tooltip text on every mouse move, so it always matches the current selection.
    ''' Branches are tried in order, and the first slot whose name equals the selection wins.
    ''' Quarterback slots are checked before running back and receiver slots, so a name stored in
    ''' both kinds of slot is shown as a quarterback.
    ''' </summary>
    Private Sub hQBCombobox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hQBCombobox1.MouseMove

        ' In the quarterback branches this holds the play-style prefix ending in an open
        ' parenthesis. In the running back and receiver branches it holds the run rating read
        ' straight from the record, so what it means depends on which branch ran.
        Dim QBRate As String = ""
        ' This is rebuilt from scratch on each call and is the only value handed to SetToolTip.
        ' Every matching branch assigns it a complete string, so nothing from an earlier mouse
        ' move carries over.
        Dim QB As String = ""
        ' Holds the stored experience plus one. A stored -1 gives 0 and falls to Case Else as "0th
        ' year". A stored 100 gives 101 and shows "101th year", because the suffix lists stop at
        ' 93.
        Dim QBExp As Integer = 0
        ' Only the Select Case on QBExp sets this. Its Case Else catches every unlisted value, so
        ' the text is filled whenever QBExp has been computed.
        Dim QBTxt As String = ""


        ' Quarterback records start at hraw(28), 36, 44 and 52, eight entries apart. Counting from
        ' the name at base: pass rating is base+1, audible base+2, run base+3, the mobile flag
        ' base+5, the text after the run rating base+6 and experience base+7.
        If hQBCombobox1.SelectedItem = hraw(28) Then
            ' Only the exact string "1" counts as mobile. Any other value, including an empty one,
            ' gives pocket.
            If hraw(33) = "1" Then
                ' The open parenthesis is closed by the " run rating) " text in the string built
                ' below, so a run rating of 60 reads as "mobile QB (60 run rating)".
                QBRate = "mobile QB ("
            Else
                QBRate = "pocket QB ("
            End If
            ' Stored experience counts from zero, so 0 shows as "Rookie" and 4 as "5th year". CInt
            ' throws on a non-numeric value, which ends the handler before SetToolTip and leaves
            ' the previous tooltip text in place.
            QBExp = CInt(hraw(35)) + 1
            ' 11, 12 and 13 are left out of the st/nd/rd lists so they fall through to "th".
            ' Stored 10 gives "11th year", and stored 20 gives "21st year".
            Select Case QBExp
                ' Only 1 maps to "Rookie", which is why no case produces "1st year".
                Case 1
                    QBTxt = "Rookie"
                Case 21, 31, 41, 51, 61, 71, 81, 91
                    QBTxt = QBExp.ToString & "st year"
                Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                    QBTxt = QBExp.ToString & "nd year"
                Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                    QBTxt = QBExp.ToString & "rd year"
                Case Else
                    QBTxt = QBExp.ToString & "th year"
            End Select
            ' With name N, pass rating 80, audible B, the pocket flag, run rating 60, trailing
            ' text T and stored experience 0, this gives "QB N 80 pass rating / B audible rating -
            ' pocket QB (60 run rating) T - Rookie". The entry at base+4, hraw(32), is not read.
            QB = "QB " & hQBCombobox1.SelectedItem & " " & hraw(29) & " pass rating / " & hraw(30) & " audible rating - " & QBRate & hraw(31) & " run rating) " & hraw(34) & " - " & QBTxt
        ElseIf hQBCombobox1.SelectedItem = hraw(36) Then
            ' This is the second quarterback slot, with base 36. The flag is at 41 and experience
            ' at 43. The ratings are at 37, 38 and 39, with the trailing text at 42.
            If hraw(41) = "1" Then
                QBRate = "mobile QB ("
            Else
                QBRate = "pocket QB ("
            End If
            QBExp = CInt(hraw(43)) + 1
            Select Case QBExp
                Case 1
                    QBTxt = "Rookie"
                Case 21, 31, 41, 51, 61, 71, 81, 91
                    QBTxt = QBExp.ToString & "st year"
                Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                    QBTxt = QBExp.ToString & "nd year"
                Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                    QBTxt = QBExp.ToString & "rd year"
                Case Else
                    QBTxt = QBExp.ToString & "th year"
            End Select
            QB = "QB " & hQBCombobox1.SelectedItem & " " & hraw(37) & " pass rating / " & hraw(38) & " audible rating - " & QBRate & hraw(39) & " run rating) " & hraw(42) & " - " & QBTxt
        ElseIf hQBCombobox1.SelectedItem = hraw(44) Then
            ' This is the third quarterback slot, with base 44. The flag is at 49 and experience
            ' at 51. The ratings are at 45, 46 and 47, with the text at 50.
            If hraw(49) = "1" Then
                QBRate = "mobile QB ("
            Else
                QBRate = "pocket QB ("
            End If
            QBExp = CInt(hraw(51)) + 1
            Select Case QBExp
                Case 1
                    QBTxt = "Rookie"
                Case 21, 31, 41, 51, 61, 71, 81, 91
                    QBTxt = QBExp.ToString & "st year"
                Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                    QBTxt = QBExp.ToString & "nd year"
                Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                    QBTxt = QBExp.ToString & "rd year"
                Case Else
                    QBTxt = QBExp.ToString & "th year"
            End Select
            QB = "QB " & hQBCombobox1.SelectedItem & " " & hraw(45) & " pass rating / " & hraw(46) & " audible rating - " & QBRate & hraw(47) & " run rating) " & hraw(50) & " - " & QBTxt
        ElseIf hQBCombobox1.SelectedItem = hraw(52) Then
            ' This is the fourth and last quarterback slot, with base 52, and it ends at its
            ' experience entry, hraw(59). The running back records begin right after, at hraw(60).
            If hraw(57) = "1" Then
                QBRate = "mobile QB ("
            Else
                QBRate = "pocket QB ("
            End If
            QBExp = CInt(hraw(59)) + 1
            Select Case QBExp
                Case 1
                    QBTxt = "Rookie"
                Case 21, 31, 41, 51, 61, 71, 81, 91
                    QBTxt = QBExp.ToString & "st year"
                Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                    QBTxt = QBExp.ToString & "nd year"
                Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                    QBTxt = QBExp.ToString & "rd year"
                Case Else
                    QBTxt = QBExp.ToString & "th year"
            End Select
            ' This string reads its ratings from 53, 54 and 55 and its text from 58. It skips 56,
            ' just as every quarterback slot skips its base+4 entry.
            QB = "QB " & hQBCombobox1.SelectedItem & " " & hraw(53) & " pass rating / " & hraw(54) & " audible rating - " & QBRate & hraw(55) & " run rating) " & hraw(58) & " - " & QBTxt
        ElseIf hQBCombobox1.SelectedItem = hraw(115) OrElse hQBCombobox1.SelectedItem = hraw(126) OrElse hQBCombobox1.SelectedItem = hraw(137) OrElse hQBCombobox1.SelectedItem = hraw(148) OrElse hQBCombobox1.SelectedItem = hraw(159) OrElse hQBCombobox1.SelectedItem = hraw(170) OrElse hQBCombobox1.SelectedItem = hraw(181) OrElse hQBCombobox1.SelectedItem = hraw(192) Then
            ' Receiver records start at hraw(115), 126, 137, 148, 159, 170, 181 and 192, eleven
            ' entries apart. Counting from the name at base, base+1 is the run rating, base+9 is
            ' the trailing text and base+10 is experience. This guard runs before the running back
            ' guard, so a name stored in both a receiver slot and a running back slot is shown as
            ' WR.
            Dim RBAud As String = ""
            ' The guard above makes sure one of these cases matches, so RBAud, QBRate and QBExp
            ' are always set before the string is built.
            Select Case hQBCombobox1.SelectedItem
                ' Select Case tests its cases from top to bottom. If two receiver slots hold the
                ' same name, the lower-indexed slot supplies the values, in the same order the
                ' guard checked them.
                Case hraw(115)
                    QBRate = hraw(116)
                    ' This is base+9, which is 124 for base 115. Experience comes from base+10,
                    ' which is 125.
                    RBAud = hraw(124)
                    QBExp = CInt(hraw(125)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the second receiver slot, with base 126: run rating at 127, text at 135
                ' and experience at 136.
                Case hraw(126)
                    QBRate = hraw(127)
                    RBAud = hraw(135)
                    QBExp = CInt(hraw(136)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the third receiver slot, with base 137: run rating at 138, text at 146
                ' and experience at 147.
                Case hraw(137)
                    QBRate = hraw(138)
                    RBAud = hraw(146)
                    QBExp = CInt(hraw(147)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the fourth receiver slot, with base 148: run rating at 149, text at 157
                ' and experience at 158.
                Case hraw(148)
                    QBRate = hraw(149)
                    RBAud = hraw(157)
                    QBExp = CInt(hraw(158)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the fifth receiver slot, with base 159: run rating at 160, text at 168
                ' and experience at 169.
                Case hraw(159)
                    QBRate = hraw(160)
                    RBAud = hraw(168)
                    QBExp = CInt(hraw(169)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the sixth receiver slot, with base 170: run rating at 171, text at 179
                ' and experience at 180.
                Case hraw(170)
                    QBRate = hraw(171)
                    RBAud = hraw(179)
                    QBExp = CInt(hraw(180)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the seventh receiver slot, with base 181: run rating at 182, text at 190
                ' and experience at 191.
                Case hraw(181)
                    QBRate = hraw(182)
                    RBAud = hraw(190)
                    QBExp = CInt(hraw(191)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the last receiver slot, with base 192, so the receiver block ends at
                ' hraw(202).
                Case hraw(192)
                    QBRate = hraw(193)
                    RBAud = hraw(201)
                    QBExp = CInt(hraw(202)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
            End Select

            ' In this branch QBRate holds the run rating rather than a play style. The pass and
            ' audible figures are fixed text, not read from the record.
            QB = "WR " & hQBCombobox1.SelectedItem & " 70 pass rating / D audible rating - " & QBRate & " run rating. " & RBAud & " - " & QBTxt

        ElseIf hQBCombobox1.SelectedItem = hraw(60) OrElse hQBCombobox1.SelectedItem = hraw(71) OrElse hQBCombobox1.SelectedItem = hraw(82) OrElse hQBCombobox1.SelectedItem = hraw(93) OrElse hQBCombobox1.SelectedItem = hraw(104) Then
            ' Running back records start at hraw(60), 71, 82, 93 and 104, eleven entries apart,
            ' with the same offsets as receivers. For example, with run rating 55, text T and
            ' stored experience 3, a running back named N shows as "RB N 70 pass rating / D
            ' audible rating - 55 run rating. T - 4th year".
            Dim QBAud As String = ""

            ' The guard above makes sure one of these cases matches, so QBAud, QBRate and QBExp
            ' are always set here.
            Select Case hQBCombobox1.SelectedItem
                ' This is the first running back slot, with base 60: run rating at 61, text at 69
                ' and experience at 70. If two running back slots share a name, the earlier case
                ' wins.
                Case hraw(60)
                    QBRate = hraw(61)
                    QBAud = hraw(69)
                    QBExp = CInt(hraw(70)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the second running back slot, with base 71: run rating at 72, text at 80
                ' and experience at 81.
                Case hraw(71)
                    QBRate = hraw(72)
                    QBAud = hraw(80)
                    QBExp = CInt(hraw(81)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the third running back slot, with base 82: run rating at 83, text at 91
                ' and experience at 92.
                Case hraw(82)
                    QBRate = hraw(83)
                    QBAud = hraw(91)
                    QBExp = CInt(hraw(92)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the fourth running back slot, with base 93: run rating at 94, text at
                ' 102 and experience at 103.
                Case hraw(93)
                    QBRate = hraw(94)
                    QBAud = hraw(102)
                    QBExp = CInt(hraw(103)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
                ' This is the last running back slot, with base 104. Its experience entry at 114
                ' sits just before the first receiver name at 115, so the running back and
                ' receiver blocks are adjacent.
                Case hraw(104)
                    QBRate = hraw(105)
                    QBAud = hraw(113)
                    QBExp = CInt(hraw(114)) + 1
                    Select Case QBExp
                        Case 1
                            QBTxt = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            QBTxt = QBExp.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            QBTxt = QBExp.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            QBTxt = QBExp.ToString & "rd year"
                        Case Else
                            QBTxt = QBExp.ToString & "th year"
                    End Select
            End Select

            ' As with receivers, QBRate carries the run rating, and the pass and audible figures
            ' are fixed text.
            QB = "RB " & hQBCombobox1.SelectedItem & " 70 pass rating / D audible rating - " & QBRate & " run rating. " & QBAud & " - " & QBTxt
        End If
        ' When no slot matches, QB is still empty, so the tooltip is set to an empty string and
        ' replaces any text from an earlier selection.
        ToolTip1.SetToolTip(Me.hQBCombobox1, QB)

    End Sub

End Class
