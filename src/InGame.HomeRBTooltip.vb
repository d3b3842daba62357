Partial Public Class InGame
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the combo box tooltip on every mouse move over the control, so the text follows
    ''' whatever SelectedItem is at that moment. The selected name is compared with fixed positions
    ''' in hraw, which this code reads as consecutive per-player blocks: four QB blocks of 8 entries
    ''' starting at 28, five RB blocks of 11 starting at 60, and eight WR blocks of 11 starting at
    ''' 115, the last one ending at 202. Each branch then reads that player's stats at fixed offsets
    ''' from the start of the matched block.
    ''' </summary>
    Private Sub hRBCombobox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles hRBComboBox1.MouseMove

        ' z1 holds a different kind of value per position: for QBs it is the mobile or pocket
        ' label with an opening parenthesis, and for RBs and WRs it is the run rating from hraw.
        Dim z1 As String = ""
        ' Receiver rating for RB and WR tooltips; it stays 0 when a QB branch runs, but it is not
        ' used in the QB string.
        Dim wr_rec_rat As Integer = 0
        Dim wr_record As String = ""
        ' Experience number after the +1 offset; it selects the ordinal wording below.
        Dim xp As Integer = 0
        Dim xp_t As String = ""

        Select Case hRBComboBox1.SelectedItem


            ' First QB block at 28: the name is at +0, the pass rating at +1, the run rating at
            ' +3, the mobility flag at +5, a text shown before the experience at +6, and the
            ' experience at +7. The QB blocks at 36, 44 and 52 use the same offsets, 8 apart.
            Case hraw(28) ' QB
                ' Only the exact string "1" gives the mobile label; any other value, including an
                ' empty one, gives pocket.
                If hraw(33) = "1" Then
                    z1 = "mobile QB ("
                Else
                    z1 = "pocket QB ("
                End If
                ' The stored value is shifted by one before display: stored 0 gives xp 1, shown as
                ' Rookie, and stored 4 gives "5th year". If the entry cannot be converted, CInt
                ' throws and the handler ends without touching the tooltip.
                xp = CInt(hraw(35)) + 1
                ' Only the listed values get st, nd or rd; 11, 12 and 13 are not listed, so 12
                ' falls to Case Else as "12th year" while 22 becomes "22nd year". The value 1 is
                ' caught first, so it reads Rookie and never "1st year".
                Select Case xp
                    Case 1
                        xp_t = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        xp_t = xp.ToString & "st year"

                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        xp_t = xp.ToString & "nd year"

                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        xp_t = xp.ToString & "rd year"

                    Case Else
                        xp_t = xp.ToString & "th year"
                End Select
                ' With illustrative values, this gives text such as "QB <name> 85 pass rating -
                ' mobile QB (70 run rating) <text> - Rookie", with the run rating inside the
                ' parenthesis that z1 opened.
                wr_record = "QB " & hRBComboBox1.SelectedItem & " " & hraw(29) & " pass rating - " & z1 & hraw(31) & " run rating) " & hraw(34) & " - " & xp_t

            ' Second QB block: the same offsets as the block at 28, shifted by 8 (flag at 41,
            ' experience at 43).
            Case hraw(36) ' QB
                If hraw(41) = "1" Then
                    z1 = "mobile QB ("
                Else
                    z1 = "pocket QB ("
                End If
                xp = CInt(hraw(43)) + 1
                Select Case xp
                    Case 1
                        xp_t = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        xp_t = xp.ToString & "st year"

                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        xp_t = xp.ToString & "nd year"

                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        xp_t = xp.ToString & "rd year"

                    Case Else
                        xp_t = xp.ToString & "th year"
                End Select
                wr_record = "QB " & hRBComboBox1.SelectedItem & " " & hraw(37) & " pass rating - " & z1 & hraw(39) & " run rating) " & hraw(42) & " - " & xp_t

            ' Third QB block at 44: flag at 49, experience at 51.
            Case hraw(44) ' QB
                If hraw(49) = "1" Then
                    z1 = "mobile QB ("
                Else
                    z1 = "pocket QB ("
                End If
                xp = CInt(hraw(51)) + 1
                Select Case xp
                    Case 1
                        xp_t = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        xp_t = xp.ToString & "st year"

                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        xp_t = xp.ToString & "nd year"

                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        xp_t = xp.ToString & "rd year"

                    Case Else
                        xp_t = xp.ToString & "th year"
                End Select
                wr_record = "QB " & hRBComboBox1.SelectedItem & " " & hraw(45) & " pass rating - " & z1 & hraw(47) & " run rating) " & hraw(50) & " - " & xp_t

            ' Fourth and last QB block at 52; its +7 entry, 59, is the final QB entry before the
            ' RB blocks begin at 60.
            Case hraw(52) ' QB
                If hraw(57) = "1" Then
                    z1 = "mobile QB ("
                Else
                    z1 = "pocket QB ("
                End If
                xp = CInt(hraw(59)) + 1
                Select Case xp
                    Case 1
                        xp_t = "Rookie"
                    Case 21, 31, 41, 51, 61, 71, 81, 91
                        xp_t = xp.ToString & "st year"

                    Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                        xp_t = xp.ToString & "nd year"

                    Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                        xp_t = xp.ToString & "rd year"

                    Case Else
                        xp_t = xp.ToString & "th year"
                End Select
                wr_record = "QB " & hRBComboBox1.SelectedItem & " " & hraw(53) & " pass rating - " & z1 & hraw(55) & " run rating) " & hraw(58) & " - " & xp_t

            ' The outer case collects all eight WR names into one branch, so the WR string at 295
            ' is built in one place. The inner Select then only chooses which block's offsets to
            ' read.
            Case hraw(115), hraw(126), hraw(137), hraw(148), hraw(159), hraw(170), hraw(181), hraw(192)
                ' Some WR
                Dim wr_rec_rat_t As String = "" 'receiver description
                ' This tests the same eight entries in the same order as the outer case, so the
                ' inner case that matches is the same one the outer case matched, and a WR block
                ' is always read here.
                Select Case hRBComboBox1.SelectedItem

                    ' First WR block at 115: the name is at +0, the run rating at +1 (into z1),
                    ' the receiver rating at +5, the description at +9 and the experience at +10.
                    ' Each later WR block repeats these offsets 11 entries further on.
                    Case hraw(115) ' WR
                        z1 = hraw(116)
                        wr_rec_rat_t = hraw(124)
                        ' The receiver rating is stored in an Integer variable; the description at
                        ' +9 is kept separately as text.
                        wr_rec_rat = hraw(120)
                        ' Same +1 experience shift as the QB branches; a non-numeric entry throws
                        ' here as well.
                        xp = CInt(hraw(125)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Second WR block at 126: run rating 127, receiver rating 131, description
                    ' 135, experience 136.
                    Case hraw(126) ' WR
                        z1 = hraw(127)
                        wr_rec_rat_t = hraw(135)
                        wr_rec_rat = hraw(131)
                        xp = CInt(hraw(136)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Third WR block at 137, with the same offsets.
                    Case hraw(137) ' WR
                        z1 = hraw(138)
                        wr_rec_rat_t = hraw(146)
                        wr_rec_rat = hraw(142)
                        xp = CInt(hraw(147)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Fourth WR block at 148, with the same offsets.
                    Case hraw(148) ' WR
                        z1 = hraw(149)
                        wr_rec_rat_t = hraw(157)
                        wr_rec_rat = hraw(153)
                        xp = CInt(hraw(158)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Fifth WR block at 159, with the same offsets.
                    Case hraw(159) ' WR
                        z1 = hraw(160)
                        wr_rec_rat_t = hraw(168)
                        wr_rec_rat = hraw(164)
                        xp = CInt(hraw(169)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Sixth WR block at 170, with the same offsets.
                    Case hraw(170) ' WR
                        z1 = hraw(171)
                        wr_rec_rat_t = hraw(179)
                        wr_rec_rat = hraw(175)
                        xp = CInt(hraw(180)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Seventh WR block at 181, with the same offsets.
                    Case hraw(181) ' WR
                        z1 = hraw(182)
                        wr_rec_rat_t = hraw(190)
                        wr_rec_rat = hraw(186)
                        xp = CInt(hraw(191)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Eighth and last WR block at 192; its experience entry, 202, is the highest
                    ' index this handler reads.
                    Case hraw(192) ' WR
                        z1 = hraw(193)
                        wr_rec_rat_t = hraw(201)
                        wr_rec_rat = hraw(197)
                        xp = CInt(hraw(202)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select
                End Select

                ' Example: run rating 80, receiver rating 75, description "deep threat" and stored
                ' experience 2 give "WR <name> 80 run rating. 75 receiver rating. deep threat -
                ' 3rd year".
                wr_record = "WR " & hRBComboBox1.SelectedItem & " " & z1 & " run rating. " & wr_rec_rat & " receiver rating. " & wr_rec_rat_t & " - " & xp_t

            ' RB blocks use the same 11-entry layout and the same offsets as WR blocks. They run
            ' from 60 to 114, directly after the last QB entry and directly before the first WR
            ' block.
            Case hraw(60), hraw(71), hraw(82), hraw(93), hraw(104) ' RB
                Dim wr_rec_rat_t As String = "" 'receiver description
                ' This repeats the outer test in the same order, so exactly the block the outer
                ' case matched is read.
                Select Case hRBComboBox1.SelectedItem
                    ' First RB block: run rating 61, receiver rating 65, description 69,
                    ' experience 70.
                    Case hraw(60)
                        z1 = hraw(61)
                        wr_rec_rat_t = hraw(69)
                        wr_rec_rat = hraw(65)
                        xp = CInt(hraw(70)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Second RB block at 71, with the same offsets 11 further on.
                    Case hraw(71)
                        z1 = hraw(72)
                        wr_rec_rat_t = hraw(80)
                        wr_rec_rat = hraw(76)
                        xp = CInt(hraw(81)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Third RB block at 82.
                    Case hraw(82)
                        z1 = hraw(83)
                        wr_rec_rat_t = hraw(91)
                        wr_rec_rat = hraw(87)
                        xp = CInt(hraw(92)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Fourth RB block at 93.
                    Case hraw(93)
                        z1 = hraw(94)
                        wr_rec_rat_t = hraw(102)
                        wr_rec_rat = hraw(98)
                        xp = CInt(hraw(103)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select

                    ' Fifth and last RB block at 104; its experience entry, 114, sits just before
                    ' the WR blocks start.
                    Case hraw(104)
                        z1 = hraw(105)
                        wr_rec_rat_t = hraw(113)
                        wr_rec_rat = hraw(109)
                        xp = CInt(hraw(114)) + 1

                        Select Case xp
                            Case 1
                                xp_t = "Rookie"
                            Case 21, 31, 41, 51, 61, 71, 81, 91
                                xp_t = xp.ToString & "st year"

                            Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                                xp_t = xp.ToString & "nd year"

                            Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                                xp_t = xp.ToString & "rd year"

                            Case Else
                                xp_t = xp.ToString & "th year"
                        End Select


                End Select
                ' This is the same string as the WR format at 295, with only the "RB" prefix
                ' changed.
                wr_record = "RB " & hRBComboBox1.SelectedItem & " " & z1 & " run rating. " & wr_rec_rat & " receiver rating. " & wr_rec_rat_t & " - " & xp_t

        End Select
        ' Every mouse move replaces the tooltip text for this control, so it is rewritten even
        ' when the selection has not changed. When nothing matched, it is set to the empty string.
        ToolTip1.SetToolTip(hRBComboBox1, wr_record)
    End Sub
End Class
