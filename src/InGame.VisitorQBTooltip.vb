' Builds hover text for the combo box vQBComboBox1 from the form's shared string array vraw and
' assigns it through ToolTip1. On each mouse move, the handler finds which player slot in vraw
' holds the name currently selected and reads that slot's fields at fixed offsets. Quarterback
' slots produce a pass, audible and run line with a mobile or pocket label. Running back and
' receiver slots produce a fixed 70/D line with two values of their own. Every branch turns a
' zero-based year count into an ordinal label before the text is assembled, so vraw must already
' be filled, with numeric year fields, before the box is hovered.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles MouseMove on vQBComboBox1 but ignores sender and e. The result depends only on
    ''' SelectedItem and the current contents of vraw, so the text is rebuilt from scratch on every
    ''' movement of the pointer.
    ''' </summary>
    Private Sub vQBCombobox1_MouseMove(sender As Object, e As MouseEventArgs) Handles vQBComboBox1.MouseMove
        ' In the quarterback branches this holds the mobile or pocket prefix with its opening
        ' parenthesis. In the receiver and running back branches it is reused to carry the slot's
        ' field at offset +1 from the name.
        Dim vQBrating As String = ""
        Dim vtooltip As String = ""
        ' Set to the stored count plus one, so a stored 0 becomes 1 and prints as Rookie.
        Dim vyear As Integer = 0
        Dim vyrstring As String = ""
        ' Select Case tests the cases top to bottom and takes the first match. If the same name
        ' sits in two slots, the earlier group wins: quarterback first, then receiver, then
        ' running back. If no slot matches, vtooltip stays empty.
        Select Case vQBComboBox1.SelectedItem
            ' Quarterback slots are eight entries apart, starting at 28 (28, 36, 44, 52). Within a
            ' slot the name is at +0, pass at +1, audible at +2, run at +3, the mobile flag at +5,
            ' the text shown after the run rating at +6 and the year count at +7.
            Case vraw(28)
                ' Only the exact string "1" selects the mobile label; any other value, including
                ' an empty one, gives the pocket label.
                If vraw(33) = "1" Then
                    vQBrating = "mobile QB ("
                Else
                    vQBrating = "pocket QB ("
                End If
                ' CInt throws if the field is not numeric text, so the year field must be filled
                ' for every slot whose name can be selected.
                vyear = CInt(vraw(35)) + 1
                ' The suffix is chosen by the exact value. 1 is Rookie, and values ending in 1, 2
                ' or 3 take st, nd or rd. 11, 12 and 13 are not listed, so they fall to th.
                ' Examples: stored "1" gives 2 and "2nd year", stored "10" gives 11 and "11th
                ' year", and stored "20" gives 21 and "21st year".
                Select Case vyear
                    Case 1
                        vyrstring = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        vyrstring = vyear.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        vyrstring = vyear.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        vyrstring = vyear.ToString & "rd year"
                    Case Else
                        vyrstring = vyear.ToString & "th year"
                End Select
                ' Example with made-up values: name Smith, pass 80, audible 70, flag "1", run 60,
                ' offset +6 holding X and year "0" give "QB Smith 80 pass rating / 70 audible
                ' rating - mobile QB (60 run rating) X - Rookie". The opening parenthesis comes
                ' from vQBrating and the closing one from the literal here.
                vtooltip = "QB " & vQBComboBox1.SelectedItem & " " & vraw(29) & " pass rating / " & vraw(30) & " audible rating - " & vQBrating & vraw(31) & " run rating) " & vraw(34) & " - " & vyrstring
            ' Second quarterback slot, with the same layout as the first shifted by eight: flag at
            ' 41, year at 43, pass, audible and run at 37 to 39.
            Case vraw(36)
                If vraw(41) = "1" Then
                    vQBrating = "mobile QB ("
                Else
                    vQBrating = "pocket QB ("
                End If
                vyear = CInt(vraw(43)) + 1
                Select Case vyear
                    Case 1
                        vyrstring = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        vyrstring = vyear.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        vyrstring = vyear.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        vyrstring = vyear.ToString & "rd year"
                    Case Else
                        vyrstring = vyear.ToString & "th year"
                End Select
                vtooltip = "QB " & vQBComboBox1.SelectedItem & " " & vraw(37) & " pass rating / " & vraw(38) & " audible rating - " & vQBrating & vraw(39) & " run rating) " & vraw(42) & " - " & vyrstring
            ' Third quarterback slot, based at 44.
            Case vraw(44)
                If vraw(49) = "1" Then
                    vQBrating = "mobile QB ("
                Else
                    vQBrating = "pocket QB ("
                End If
                vyear = CInt(vraw(51)) + 1
                Select Case vyear
                    Case 1
                        vyrstring = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        vyrstring = vyear.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        vyrstring = vyear.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        vyrstring = vyear.ToString & "rd year"
                    Case Else
                        vyrstring = vyear.ToString & "th year"
                End Select
                vtooltip = "QB " & vQBComboBox1.SelectedItem & " " & vraw(45) & " pass rating / " & vraw(46) & " audible rating - " & vQBrating & vraw(47) & " run rating) " & vraw(50) & " - " & vyrstring
            ' Fourth quarterback slot, based at 52, and the last one read with the quarterback
            ' layout.
            Case vraw(52)
                If vraw(57) = "1" Then
                    vQBrating = "mobile QB ("
                Else
                    vQBrating = "pocket QB ("
                End If
                vyear = CInt(vraw(59)) + 1
                Select Case vyear
                    Case 1
                        vyrstring = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        vyrstring = vyear.ToString & "st year"
                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        vyrstring = vyear.ToString & "nd year"
                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        vyrstring = vyear.ToString & "rd year"
                    Case Else
                        vyrstring = vyear.ToString & "th year"
                End Select
                vtooltip = "QB " & vQBComboBox1.SelectedItem & " " & vraw(53) & " pass rating / " & vraw(54) & " audible rating - " & vQBrating & vraw(55) & " run rating) " & vraw(58) & " - " & vyrstring
            ' Receiver slots are eleven entries apart, from 115 to 192, giving eight names. This
            ' outer case only decides the group. The inner Select Case below compares again to
            ' pick the exact slot.
            Case vraw(115), vraw(126), vraw(137), vraw(148), vraw(159), vraw(170), vraw(181), vraw(192)
                ' Receives the slot's field at offset +9, printed after the run rating.
                Dim vWRrating As String = ""


                ' The same SelectedItem is compared with the same eight names in the same order,
                ' so the slot chosen here is the first receiver slot whose name is equal.
                Select Case vQBComboBox1.SelectedItem
                    Case vraw(115)
                        ' Each inner case reads name+1, name+9 and name+10. For 115 that is 116,
                        ' 124 and 125, and every later slot adds eleven to all three.
                        vQBrating = vraw(116)
                        vWRrating = vraw(124)
                        vyear = CInt(vraw(125)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select

                    ' Slot 126 reads 127, 135 and 136 with the same year handling as the slot
                    ' above.
                    Case vraw(126)
                        vQBrating = vraw(127)
                        vWRrating = vraw(135)
                        vyear = CInt(vraw(136)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(137)
                        vQBrating = vraw(138)
                        vWRrating = vraw(146)
                        vyear = CInt(vraw(147)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(148)
                        vQBrating = vraw(149)
                        vWRrating = vraw(157)
                        vyear = CInt(vraw(158)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(159)
                        vQBrating = vraw(160)
                        vWRrating = vraw(168)
                        vyear = CInt(vraw(169)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(170)
                        vQBrating = vraw(171)
                        vWRrating = vraw(179)
                        vyear = CInt(vraw(180)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(181)
                        vQBrating = vraw(182)
                        vWRrating = vraw(190)
                        vyear = CInt(vraw(191)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    ' Slot 192 is the last receiver slot and reads 193, 201 and 202.
                    Case vraw(192)
                        vQBrating = vraw(193)
                        vWRrating = vraw(201)
                        vyear = CInt(vraw(202)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                End Select
                ' The pass and audible values are literal text here ("70" and "D"), not read from
                ' vraw. Only the +1 field, the +9 field and the year vary. Example: fields "55"
                ' and Y with year "2" give "WR name 70 pass rating / D audible rating - 55 run
                ' rating. Y - 3rd year".
                vtooltip = "WR " & vQBComboBox1.SelectedItem & " 70 pass rating / D audible rating - " & vQBrating & " run rating. " & vWRrating & " - " & vyrstring
            ' Running back slots run from 60 to 104, eleven apart, giving five names, with the
            ' same +1, +9 and +10 offsets as the receivers. Because this case comes after the
            ' receiver case, a name also present in a receiver slot is shown with the WR text.
            Case vraw(60), vraw(71), vraw(82), vraw(93), vraw(104)
                Dim vRBrating As String = ""

                Select Case vQBComboBox1.SelectedItem
                    ' Slot 60 reads 61, 69 and 70, slot 71 reads 72, 80 and 81, and each later
                    ' slot adds eleven to all three.
                    Case vraw(60)
                        vQBrating = vraw(61)
                        vRBrating = vraw(69)
                        ' As in the other branches, CInt requires numeric text, and the +1 turns a
                        ' stored count of 0 into Rookie.
                        vyear = CInt(vraw(70)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(71)
                        vQBrating = vraw(72)
                        vRBrating = vraw(80)
                        vyear = CInt(vraw(81)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(82)
                        vQBrating = vraw(83)
                        vRBrating = vraw(91)
                        vyear = CInt(vraw(92)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(93)
                        vQBrating = vraw(94)
                        vRBrating = vraw(102)
                        vyear = CInt(vraw(103)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                    Case vraw(104)
                        vQBrating = vraw(105)
                        vRBrating = vraw(113)
                        vyear = CInt(vraw(114)) + 1
                        Select Case vyear
                            Case 1
                                vyrstring = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                vyrstring = vyear.ToString & "st year"
                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                vyrstring = vyear.ToString & "nd year"
                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                vyrstring = vyear.ToString & "rd year"
                            Case Else
                                vyrstring = vyear.ToString & "th year"
                        End Select
                End Select
                ' Same fixed 70/D text as the receiver branch, prefixed RB, with vRBrating in the
                ' place vWRrating takes there.
                vtooltip = "RB " & vQBComboBox1.SelectedItem & " 70 pass rating / D audible rating - " & vQBrating & " run rating. " & vRBrating & " - " & vyrstring
        End Select
        ' The text follows whichever item is selected at the moment of the move, not the item
        ' under the pointer. When no slot matched, the empty string set at the start is what gets
        ' assigned.
        ToolTip1.SetToolTip(vQBComboBox1, vtooltip)
    End Sub
End Class
