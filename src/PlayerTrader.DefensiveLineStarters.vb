' Fills a four-row editing panel for the defensive-line starters when the first starter label is
' double-clicked, taking every value from one of two parallel text arrays, vraw or hraw, chosen by
' saveisV. After Cleardepth runs, each of the four position boxes is set to DL and each of the
' four name pickers is rebuilt with the same list: up to six roster entries read from a fixed
' block of the chosen array, then a trailing "(none)". The four starter labels take their colors
' from the same array, and each picker then preselects the entry whose name equals its label's
' current text. Only after that are the pickers and position boxes made visible, the fourth pair
' only when the fourth starter label is itself visible.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only for a double-click on DLstarter1, yet it rebuilds all four pickers; DLstarter2 to
    ''' DLstarter4 only supply the text that each picker is matched against. The two branches below
    ''' are the same code with vraw swapped for hraw, so a change to the index layout or the entry
    ''' format must be made in both. The text built for each entry must also stay identical between
    ''' the add step and the select step, because selection works by exact string equality.
    ''' </summary>
    Private Sub DLstarter1_DoubleClick(sender As Object, e As EventArgs) Handles DLstarter1.DoubleClick
        ' Cleardepth runs before anything else, so for any control this handler writes afterwards,
        ' the handler's value is the one left standing.
        Cleardepth()
        ' All four position boxes get the same text, DL, whichever array is used below.
        editPOS1.Text = "DL"
        editPOS2.Text = "DL"
        editPOS3.Text = "DL"
        editPOS4.Text = "DL"
        ' The lists are emptied first because every later step only appends; without this, a
        ' second double-click would stack a second copy of each entry and a second "(none)" under
        ' the first.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()
        ' saveisV picks the source array for the whole method, and both arrays are read at the
        ' same indices, so they must share one layout.
        If saveisV Then
            ' VX1 to VX6 hold the six raw name cells, one per roster slot; the labels are compared
            ' with these raw names, not with the formatted list entries.
            Dim VX1 As String
            Dim VX2 As String
            Dim VX3 As String
            Dim VX4 As String
            Dim VX5 As String
            Dim VX6 As String
            ' The six slots sit seven cells apart starting at 364: 364, 371, 378, 385, 392 and
            ' 399. Within a slot the name is at the base index, and the three numbers shown with
            ' P, R and B follow at base+1, base+2 and base+3; cells base+4 to base+6 are not read
            ' here.
            VX1 = vraw(364)
            VX2 = vraw(371)
            VX3 = vraw(378)
            VX4 = vraw(385)
            VX5 = vraw(392)
            VX6 = vraw(399)
            ' Cells 10, 11 and 12 give the red, green and blue of the text color, and cells 7, 8
            ' and 9 those of the background; the same pair goes on all four labels. Each cell is
            ' converted to an integer for Color.FromArgb, so it must hold a whole number from 0 to
            ' 255, or the conversion or FromArgb throws and the method stops with the pickers
            ' already emptied and not refilled.
            DLstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DLstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            DLstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DLstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            DLstarter3.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DLstarter3.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            DLstarter4.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DLstarter4.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            ' A slot is listed only when its name has at least two characters, so an empty or
            ' one-character name leaves no entry, and the list can hold anywhere from zero to six
            ' players before "(none)".
            If vraw(364).Length > 1 Then
                ' Entries follow a fixed pattern: a name AB with 80, 75 and 60 in the next three
                ' cells becomes "AB [80P 75R 60B ]", with a space before the closing bracket. All
                ' four pickers get the same string in the same order.
                editNAME1.Items.Add(vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
                editNAME2.Items.Add(vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
                editNAME3.Items.Add(vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
                editNAME4.Items.Add(vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
            End If
            ' Second slot, base 371, listed under the same length rule and built in the same
            ' pattern.
            If vraw(371).Length > 1 Then
                editNAME1.Items.Add(vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                editNAME2.Items.Add(vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                editNAME3.Items.Add(vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                editNAME4.Items.Add(vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
            End If
            ' Third slot, base 378, reading cells 379 to 381 for the three numbers.
            If vraw(378).Length > 1 Then
                editNAME1.Items.Add(vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                editNAME2.Items.Add(vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                editNAME3.Items.Add(vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                editNAME4.Items.Add(vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
            End If
            ' Fourth slot, base 385, reading cells 386 to 388.
            If vraw(385).Length > 1 Then
                editNAME1.Items.Add(vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                editNAME2.Items.Add(vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                editNAME3.Items.Add(vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                editNAME4.Items.Add(vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
            End If
            ' Fifth slot, base 392, reading cells 393 to 395.
            If vraw(392).Length > 1 Then
                editNAME1.Items.Add(vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                editNAME2.Items.Add(vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                editNAME3.Items.Add(vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                editNAME4.Items.Add(vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
            End If
            ' Last slot, base 399; its third number at cell 402 is the highest index this method
            ' reads, so the array must hold at least 403 cells.
            If vraw(399).Length > 1 Then
                editNAME1.Items.Add(vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                editNAME2.Items.Add(vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                editNAME3.Items.Add(vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                editNAME4.Items.Add(vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
            End If
            ' "(none)" always goes last, after any player entries, so every picker holds at least
            ' one item even when no slot qualifies, and it is the target of both fallbacks below.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")
            ' Each label is matched against the six names in slot order and the first equal one
            ' wins, so if two slots share a name, the earlier slot's entry is the one chosen.
            ' Setting SelectedItem looks the formatted string up in the list and selects the first
            ' equal item; a string that is not in the list leaves the selection unchanged.
            If DLstarter1.Text = VX1 Then
                editNAME1.SelectedItem = (vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
            Else
                If DLstarter1.Text = VX2 Then
                    editNAME1.SelectedItem = (vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                Else
                    If DLstarter1.Text = VX3 Then
                        editNAME1.SelectedItem = (vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                    Else
                        If DLstarter1.Text = VX4 Then
                            editNAME1.SelectedItem = (vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                        Else
                            If DLstarter1.Text = VX5 Then
                                editNAME1.SelectedItem = (vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                            Else
                                If DLstarter1.Text = VX6 Then
                                    editNAME1.SelectedItem = (vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                                Else
                                    ' Reached when the label text equals none of the six names.
                                    ' The list holds at least "(none)" at this point, so the count
                                    ' test passes and "(none)" is selected.
                                    If editNAME1.Items.Count > 0 Then
                                        editNAME1.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Same matching chain for the second label and picker. Each label is matched on its
            ' own, so two labels with the same text select the same player in two pickers.
            If DLstarter2.Text = VX1 Then
                editNAME2.SelectedItem = (vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
            Else
                If DLstarter2.Text = VX2 Then
                    editNAME2.SelectedItem = (vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                Else
                    If DLstarter2.Text = VX3 Then
                        editNAME2.SelectedItem = (vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                    Else
                        If DLstarter2.Text = VX4 Then
                            editNAME2.SelectedItem = (vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                        Else
                            If DLstarter2.Text = VX5 Then
                                editNAME2.SelectedItem = (vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                            Else
                                If DLstarter2.Text = VX6 Then
                                    editNAME2.SelectedItem = (vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                                Else
                                    If editNAME2.Items.Count > 0 Then
                                        editNAME2.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Third label and picker, matched against the same six names in the same order.
            If DLstarter3.Text = VX1 Then
                editNAME3.SelectedItem = (vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
            Else
                If DLstarter3.Text = VX2 Then
                    editNAME3.SelectedItem = (vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                Else
                    If DLstarter3.Text = VX3 Then
                        editNAME3.SelectedItem = (vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                    Else
                        If DLstarter3.Text = VX4 Then
                            editNAME3.SelectedItem = (vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                        Else
                            If DLstarter3.Text = VX5 Then
                                editNAME3.SelectedItem = (vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                            Else
                                If DLstarter3.Text = VX6 Then
                                    editNAME3.SelectedItem = (vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                                Else
                                    If editNAME3.Items.Count > 0 Then
                                        editNAME3.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' The fourth picker is filled and preselected even when the fourth label is hidden; it
            ' then stays hidden because of the visibility check at the end.
            If DLstarter4.Text = VX1 Then
                editNAME4.SelectedItem = (vraw(364) + " [" + vraw(365) + "P " + vraw(366) + "R " + vraw(367) + "B ]")
            Else
                If DLstarter4.Text = VX2 Then
                    editNAME4.SelectedItem = (vraw(371) + " [" + vraw(372) + "P " + vraw(373) + "R " + vraw(374) + "B ]")
                Else
                    If DLstarter4.Text = VX3 Then
                        editNAME4.SelectedItem = (vraw(378) + " [" + vraw(379) + "P " + vraw(380) + "R " + vraw(381) + "B ]")
                    Else
                        If DLstarter4.Text = VX4 Then
                            editNAME4.SelectedItem = (vraw(385) + " [" + vraw(386) + "P " + vraw(387) + "R " + vraw(388) + "B ]")
                        Else
                            If DLstarter4.Text = VX5 Then
                                editNAME4.SelectedItem = (vraw(392) + " [" + vraw(393) + "P " + vraw(394) + "R " + vraw(395) + "B ]")
                            Else
                                If DLstarter4.Text = VX6 Then
                                    editNAME4.SelectedItem = (vraw(399) + " [" + vraw(400) + "P " + vraw(401) + "R " + vraw(402) + "B ]")
                                Else
                                    If editNAME4.Items.Count > 0 Then
                                        editNAME4.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' A label that matched a slot left out of the list selects nothing, so those pickers
            ' fall back to "(none)".
            If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
            ' For example, with an empty label text and an empty first-slot name, the first test
            ' in the chain matches, but that slot's formatted string was never added.
            ' SelectedIndex therefore stays at -1 from the earlier Clear, and this check moves it
            ' to "(none)".
            If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"
            If editNAME3.SelectedIndex < 0 Then editNAME3.SelectedItem = "(none)"
            If editNAME4.SelectedIndex < 0 Then editNAME4.SelectedItem = "(none)"
        Else
            ' Same steps as the branch above, reading hraw at the same indices; only the source
            ' array differs.
            Dim VX1 As String
            Dim VX2 As String
            Dim VX3 As String
            Dim VX4 As String
            Dim VX5 As String
            Dim VX6 As String
            ' Raw names of the six hraw slots, at the same seven-cell stride from 364.
            VX1 = hraw(364)
            VX2 = hraw(371)
            VX3 = hraw(378)
            VX4 = hraw(385)
            VX5 = hraw(392)
            VX6 = hraw(399)
            ' Label colors come from hraw cells 7 to 12, with the same 0 to 255 requirement as in
            ' the vraw branch.
            DLstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DLstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            DLstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DLstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            DLstarter3.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DLstarter3.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            DLstarter4.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DLstarter4.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            ' hraw entries are listed under the same at-least-two-characters rule and built in the
            ' same text pattern, so the select chains below can find them by exact equality.
            If hraw(364).Length > 1 Then
                editNAME1.Items.Add(hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
                editNAME2.Items.Add(hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
                editNAME3.Items.Add(hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
                editNAME4.Items.Add(hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
            End If
            If hraw(371).Length > 1 Then
                editNAME1.Items.Add(hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                editNAME2.Items.Add(hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                editNAME3.Items.Add(hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                editNAME4.Items.Add(hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
            End If
            If hraw(378).Length > 1 Then
                editNAME1.Items.Add(hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                editNAME2.Items.Add(hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                editNAME3.Items.Add(hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                editNAME4.Items.Add(hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
            End If
            If hraw(385).Length > 1 Then
                editNAME1.Items.Add(hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                editNAME2.Items.Add(hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                editNAME3.Items.Add(hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                editNAME4.Items.Add(hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
            End If
            If hraw(392).Length > 1 Then
                editNAME1.Items.Add(hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                editNAME2.Items.Add(hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                editNAME3.Items.Add(hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                editNAME4.Items.Add(hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
            End If
            If hraw(399).Length > 1 Then
                editNAME1.Items.Add(hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                editNAME2.Items.Add(hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                editNAME3.Items.Add(hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                editNAME4.Items.Add(hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
            End If
            ' Trailing "(none)" for the hraw lists, appended after the player entries as in the
            ' other branch.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")
            ' The first label is matched against the hraw names, and the first equal slot wins.
            If DLstarter1.Text = VX1 Then
                editNAME1.SelectedItem = (hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
            Else
                If DLstarter1.Text = VX2 Then
                    editNAME1.SelectedItem = (hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                Else
                    If DLstarter1.Text = VX3 Then
                        editNAME1.SelectedItem = (hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                    Else
                        If DLstarter1.Text = VX4 Then
                            editNAME1.SelectedItem = (hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                        Else
                            If DLstarter1.Text = VX5 Then
                                editNAME1.SelectedItem = (hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                            Else
                                If DLstarter1.Text = VX6 Then
                                    editNAME1.SelectedItem = (hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                                Else
                                    If editNAME1.Items.Count > 0 Then
                                        editNAME1.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Second label against the hraw names, in the same slot order.
            If DLstarter2.Text = VX1 Then
                editNAME2.SelectedItem = (hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
            Else
                If DLstarter2.Text = VX2 Then
                    editNAME2.SelectedItem = (hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                Else
                    If DLstarter2.Text = VX3 Then
                        editNAME2.SelectedItem = (hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                    Else
                        If DLstarter2.Text = VX4 Then
                            editNAME2.SelectedItem = (hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                        Else
                            If DLstarter2.Text = VX5 Then
                                editNAME2.SelectedItem = (hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                            Else
                                If DLstarter2.Text = VX6 Then
                                    editNAME2.SelectedItem = (hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                                Else
                                    If editNAME2.Items.Count > 0 Then
                                        editNAME2.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Third label against the hraw names.
            If DLstarter3.Text = VX1 Then
                editNAME3.SelectedItem = (hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
            Else
                If DLstarter3.Text = VX2 Then
                    editNAME3.SelectedItem = (hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                Else
                    If DLstarter3.Text = VX3 Then
                        editNAME3.SelectedItem = (hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                    Else
                        If DLstarter3.Text = VX4 Then
                            editNAME3.SelectedItem = (hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                        Else
                            If DLstarter3.Text = VX5 Then
                                editNAME3.SelectedItem = (hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                            Else
                                If DLstarter3.Text = VX6 Then
                                    editNAME3.SelectedItem = (hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                                Else
                                    If editNAME3.Items.Count > 0 Then
                                        editNAME3.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Fourth picker, filled from hraw even when its label is hidden.
            If DLstarter4.Text = VX1 Then
                editNAME4.SelectedItem = (hraw(364) + " [" + hraw(365) + "P " + hraw(366) + "R " + hraw(367) + "B ]")
            Else
                If DLstarter4.Text = VX2 Then
                    editNAME4.SelectedItem = (hraw(371) + " [" + hraw(372) + "P " + hraw(373) + "R " + hraw(374) + "B ]")
                Else
                    If DLstarter4.Text = VX3 Then
                        editNAME4.SelectedItem = (hraw(378) + " [" + hraw(379) + "P " + hraw(380) + "R " + hraw(381) + "B ]")
                    Else
                        If DLstarter4.Text = VX4 Then
                            editNAME4.SelectedItem = (hraw(385) + " [" + hraw(386) + "P " + hraw(387) + "R " + hraw(388) + "B ]")
                        Else
                            If DLstarter4.Text = VX5 Then
                                editNAME4.SelectedItem = (hraw(392) + " [" + hraw(393) + "P " + hraw(394) + "R " + hraw(395) + "B ]")
                            Else
                                If DLstarter4.Text = VX6 Then
                                    editNAME4.SelectedItem = (hraw(399) + " [" + hraw(400) + "P " + hraw(401) + "R " + hraw(402) + "B ]")
                                Else
                                    If editNAME4.Items.Count > 0 Then
                                        editNAME4.SelectedItem = ("(none)")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' A label that matched a slot left out of the list selects nothing, so those pickers
            ' fall back to "(none)".
            If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
            If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"
            If editNAME3.SelectedIndex < 0 Then editNAME3.SelectedItem = "(none)"
            If editNAME4.SelectedIndex < 0 Then editNAME4.SelectedItem = "(none)"
        End If
        ' Visibility is set after either branch has finished filling and selecting. The first
        ' three name and position pairs are always shown.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True
        ' The fourth pair appears only when the fourth starter label is visible, so a hidden
        ' fourth starter keeps a hidden editing row even though its picker and position box were
        ' filled above.
        If DLstarter4.Visible = True Then
            editNAME4.Visible = True
            editPOS4.Visible = True
        End If
    End Sub
End Class
