' Manages helmet image selection and team depth-chart editing on the team creator form. When
' PreloadHelmet is checked, the Flipper choice decides which preset helmet lists are visible and
' re-runs their change handlers. When it is unchecked, Flipper either shows both file loaders or
' flips one side's image to make the other, using the CreatorHflip, CreatorHfromfile, CreatorVflip
' and CreatorVfromfile flags so an already flipped image is not flipped again. The second name
' picker writes starter slot 2 for whichever position group editPOS1 names, clears any other slot
' holding the same player, and then calls CalcRatings. The base defense choice swaps the fourth LB
' slot for a fourth DL slot and keeps defpstyle on the same index.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the image loaded from vhelmetload and mirrored when Flipper is on its last index
    ''' and PreloadHelmet is unchecked.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives the image loaded from hhelmetload and mirrored when Flipper is index 1 and
    ''' PreloadHelmet is unchecked.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Private Sub Flipper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flipper.SelectedIndexChanged
        ' With presets, index 0 shows only VhelmetPL, index 1 shows only HhelmetPL, and any other
        ' index shows both lists. Each shown list's own change handler is called directly with
        ' Nothing for sender and e.
        If PreloadHelmet.Checked = True Then
            Helmetwarning.Visible = False
            If Flipper.SelectedIndex = 0 Then
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = False
                VhelmetPL.Visible = True
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            ElseIf Flipper.SelectedIndex = 1 Then
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = True
                VhelmetPL.Visible = False
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            Else
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = True
                VhelmetPL.Visible = True
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            End If
        Else
            Helmetwarning.Visible = True
            ' Without presets, index 2 shows both file loaders and flips nothing.
            If Flipper.SelectedIndex = 2 Then
                Vizhelmload.Visible = True
                HomHelmLoad.Visible = True
                HhelmetPL.Visible = False
                VhelmetPL.Visible = False
            ElseIf Flipper.SelectedIndex = 1 Then
                ' CreatorHflip and CreatorHfromfile are both set only at the end of the opposite
                ' branch, so the home-side image was itself made by flipping and is refused here.
                If CreatorHflip = True And CreatorHfromfile = True Then
                    MsgBox("Cannot re-flip image that has already been flipped.", , "Helmet error")
                Else
                    ' If the home helmet is not from a file, this only copies the home preset
                    ' index to the visitor list, and no image is flipped.
                    If CreatorHfromfile <> True Then
                        VhelmetPL.SelectedIndex = HhelmetPL.SelectedIndex
                    Else
                        ' The old image is captured before it is replaced and disposed afterward.
                        ' This frees it, including the lock Image.FromFile keeps on its file.
                        Dim oldPic1 As Image = PictureBox1.Image
                        PictureBox1.Image = Image.FromFile(hhelmetload)
                        If oldPic1 IsNot Nothing Then oldPic1.Dispose()
                        ' RotateFlip changes the bitmap in place, so the loaded file itself is
                        ' left unmirrored.
                        PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                        ' These flags make the check in the other branch refuse to mirror this
                        ' result back.
                        CreatorVflip = True
                        CreatorVfromfile = True
                    End If
                    ' Afterward only the home loader stays visible, and both preset lists are
                    ' hidden.
                    Vizhelmload.Visible = False
                    HomHelmLoad.Visible = True
                    HhelmetPL.Visible = False
                    VhelmetPL.Visible = False
                End If
            Else
                ' This mirrors the index 1 path with the sides swapped. It fills PictureBox2 from
                ' vhelmetload, sets the H flags and leaves only the visitor loader visible.
                If CreatorVflip = True And CreatorVfromfile = True Then
                    MsgBox("Cannot re-flip image that has already been flipped.", , "Helmet error")
                Else
                    If CreatorVfromfile <> True Then
                        HhelmetPL.SelectedIndex = VhelmetPL.SelectedIndex
                    Else
                        Dim oldPic2 As Image = PictureBox2.Image
                        PictureBox2.Image = Image.FromFile(vhelmetload)
                        If oldPic2 IsNot Nothing Then oldPic2.Dispose()
                        PictureBox2.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                        CreatorHflip = True
                        CreatorHfromfile = True
                    End If
                    Vizhelmload.Visible = True
                    HomHelmLoad.Visible = False
                    HhelmetPL.Visible = False
                    VhelmetPL.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' editPOS1 names the position group in the editor, and this picker always feeds that group's
    ''' slot 2. When a name is picked, the same name is cleared from any other slot in the group by
    ''' setting that slot's picker to "(none)". RB, KR and PR check one other slot, WR checks two,
    ''' DB, LB and DL check three, and OL checks four.
    ''' </summary>
    Private Sub editNAME2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME2.SelectedIndexChanged
        If editPOS1.Text = "RB A" Then
            If editNAME2.SelectedItem = "(none)" Then
                RBstarter2.Text = "(none)"
            Else
                ' The name is the text before " [", so "J. Smith [85]" gives "J. Smith". Any item
                ' other than "(none)" must contain " ["; otherwise IndexOf returns -1 and
                ' Substring throws.
                RBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                ' Comparing label texts stops one player from starting in two slots of the same
                ' group.
                If RBstarter2.Text = RBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "WR A" Then
            If editNAME2.SelectedItem = "(none)" Then
                WRstarter2.Text = "(none)"
            Else
                WRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If WRstarter2.Text = WRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If WRstarter2.Text = WRstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DB" Then
            If editNAME2.SelectedItem = "(none)" Then
                DBstarter2.Text = "(none)"
            Else
                DBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If DBstarter2.Text = DBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DBstarter2.Text = DBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DBstarter2.Text = DBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "LB" Then
            If editNAME2.SelectedItem = "(none)" Then
                LBstarter2.Text = "(none)"
            Else
                LBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If LBstarter2.Text = LBstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If LBstarter2.Text = LBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If LBstarter2.Text = LBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DL" Then
            If editNAME2.SelectedItem = "(none)" Then
                DLstarter2.Text = "(none)"
            Else
                DLstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If DLstarter2.Text = DLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If DLstarter2.Text = DLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DLstarter2.Text = DLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "OL" Then
            If editNAME2.SelectedItem = "(none)" Then
                OLstarter2.Text = "(none)"
            Else
                OLstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If OLstarter2.Text = OLstarter3.Text Then
                    editNAME3.SelectedItem = "(none)"
                End If
                If OLstarter2.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter2.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
                If OLstarter2.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "KR A" Then
            If editNAME2.SelectedItem = "(none)" Then
                KRstarter2.Text = "(none)"
            Else
                KRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If KRstarter2.Text = KRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "PR A" Then
            If editNAME2.SelectedItem = "(none)" Then
                PRstarter2.Text = "(none)"
            Else
                PRstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                If PRstarter2.Text = PRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        End If
        ' This runs for every selection, even when editPOS1 matches no listed group and no label
        ' changed.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Index 0 shows the fourth LB slot and its label and hides the fourth DL slot. Any other index
    ''' does the reverse.
    ''' </summary>
    Private Sub baseDstarters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baseDstarters.SelectedIndexChanged
        If baseDstarters.SelectedIndex = 0 Then
            LBstarter4.Visible = True
            DLstarter4.Visible = False
            Label180.Visible = True
            Label184.Visible = False
            ' Editor row 4 is changed only while the editor is open on LB or DL, so that row
            ' appears only when the group has a fourth slot.
            If editPOS1.Text = "LB" And editPOS1.Visible = True Then
                editPOS4.Visible = True
                editNAME4.Visible = True
            ElseIf editPOS1.Text = "DL" And editPOS1.Visible = True Then
                editPOS4.Visible = False
                editNAME4.Visible = False
            End If
        Else
            LBstarter4.Visible = False
            DLstarter4.Visible = True
            Label180.Visible = False
            Label184.Visible = True
            If editPOS1.Text = "LB" And editPOS1.Visible = True Then
                editPOS4.Visible = False
                editNAME4.Visible = False
            ElseIf editPOS1.Text = "DL" And editPOS1.Visible = True Then
                editPOS4.Visible = True
                editNAME4.Visible = True
            End If
        End If
        ' defpstyle is set to the same index, so its items must follow the same order as
        ' baseDstarters.
        defpstyle.SelectedIndex = baseDstarters.SelectedIndex
        CalcRatings()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Every tab switch calls Cleardepth.
        Cleardepth()
    End Sub

    Private Sub RBstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBstarter2.DoubleClick
        ' Double-clicking RB slot 2 does the same as double-clicking Label143.
        Label143_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub WRstarter3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WRstarter3.DoubleClick
        ' WR slots 2 and 3 share slot 1's double-click handling and pass Nothing for sender and e.
        WRstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub WRstarter2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WRstarter2.DoubleClick
        WRstarter1_DoubleClick(Nothing, Nothing)
    End Sub

End Class
