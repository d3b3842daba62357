' Sets the tooltip over the FGchooser list to a one-line summary of the selected entry, rebuilding
' the text on every mouse move. The handler reads vraw when vposssb is visible and hraw otherwise.
' It matches the selected item against five name slots spaced nine apart, from 223 to 259. From
' the matched record it reads the yardage five places after the name, a text field seven places
' after, and a count eight places after, which becomes an ordinal season label. Both branches use
' the same offsets, so whichever array is read must follow that layout.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every mouse move over FGchooser, so the tooltip shows the current selection rather
    ''' than whatever was selected when the list was filled.
    ''' </summary>
    Private Sub FGChooser_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FGchooser.MouseMove
        Dim estlong As String = ""
        ' toolm stays empty when the selection matches none of the five name slots, and that empty
        ' text is what the tooltip is given at the end.
        Dim toolm As String = ""
        Dim seasonNumber As Integer = 0
        Dim toolyear As String = ""
        ' The visibility of vposssb alone decides which array is read. The two branches differ
        ' only in vraw versus hraw, so a change to one branch must be mirrored in the other.
        If vposssb.Visible = True Then
            ' Select Case stops at the first slot whose name equals the selection. If two slots
            ' hold the same name, the earlier one supplies the tooltip.
            Select Case FGchooser.SelectedItem
                Case vraw(223)
                    ' The stored count is zero-based, so one is added: "0" gives 1 and the label
                    ' "Rookie", and "4" gives 5 and "5th year". CInt raises an exception if the
                    ' slot does not hold a number.
                    seasonNumber = CInt(vraw(231)) + 1
                    Select Case seasonNumber
                        ' Season one gets a name instead of a number, so "1st year" never appears.
                        Case 1
                            toolyear = "Rookie"
                        ' Only the listed values take "st", so 11, 12 and 13 fall through to "th".
                        ' A stored "10" gives 11 and "11th year", while "20" gives 21 and "21st
                        ' year".
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        ' Everything not listed above, such as 4 through 20, 24 or 30, gets the
                        ' "th" suffix.
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    ' The tooltip is the name, the yardage from base plus five, the text from base
                    ' plus seven, and the season label, joined by " - ". For base 223 these are
                    ' slots 228, 230 and 231.
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & vraw(228) & " yards - " & vraw(230) & " - " & toolyear
                ' Second record, same layout with base 232: yardage at 237, text at 239, count at
                ' 240.
                Case vraw(232)
                    seasonNumber = CInt(vraw(240)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & vraw(237) & " yards - " & vraw(239) & " - " & toolyear
                ' Third record, base 241: yardage at 246, text at 248, count at 249.
                Case vraw(241)
                    seasonNumber = CInt(vraw(249)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & vraw(246) & " yards - " & vraw(248) & " - " & toolyear
                ' Fourth record, base 250: yardage at 255, text at 257, count at 258.
                Case vraw(250)
                    seasonNumber = CInt(vraw(258)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & vraw(255) & " yards - " & vraw(257) & " - " & toolyear
                ' Last of the five records, base 259; nothing past index 267 is read.
                Case vraw(259)
                    seasonNumber = CInt(vraw(267)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & vraw(264) & " yards - " & vraw(266) & " - " & toolyear
            End Select
        Else
            ' Same five records and offsets as the vraw branch, read from hraw when vposssb is
            ' hidden.
            Select Case FGchooser.SelectedItem
                Case hraw(223)
                    ' As in the vraw branch, the zero-based count is raised by one before the
                    ' suffix is chosen, so "2" gives 3 and "3rd year".
                    seasonNumber = CInt(hraw(231)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & hraw(228) & " yards - " & hraw(230) & " - " & toolyear
                Case hraw(232)
                    seasonNumber = CInt(hraw(240)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & hraw(237) & " yards - " & hraw(239) & " - " & toolyear
                Case hraw(241)
                    seasonNumber = CInt(hraw(249)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & hraw(246) & " yards - " & hraw(248) & " - " & toolyear
                Case hraw(250)
                    seasonNumber = CInt(hraw(258)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & hraw(255) & " yards - " & hraw(257) & " - " & toolyear
                ' Fifth hraw record, base 259: yardage at 264, text at 266, count at 267.
                Case hraw(259)
                    seasonNumber = CInt(hraw(267)) + 1
                    Select Case seasonNumber
                        Case 1
                            toolyear = "Rookie"
                        Case 21, 31, 41, 51, 61, 71, 81, 91
                            toolyear = seasonNumber.ToString & "st year"
                        Case 2, 22, 32, 42, 52, 62, 72, 82, 92
                            toolyear = seasonNumber.ToString & "nd year"
                        Case 3, 23, 33, 43, 53, 63, 73, 83, 93
                            toolyear = seasonNumber.ToString & "rd year"
                        Case Else
                            toolyear = seasonNumber.ToString & "th year"
                    End Select
                    toolm = FGchooser.SelectedItem & " - Estimated long of " & hraw(264) & " yards - " & hraw(266) & " - " & toolyear
            End Select
        End If
        ' Set once after both branches, so a single call covers every outcome, including the empty
        ' text when nothing matched.
        ToolTip1.SetToolTip(FGchooser, toolm)
    End Sub
End Class
