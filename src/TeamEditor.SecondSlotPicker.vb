' Event handlers for the team editor form. The Flipper handler chooses which helmet pickers or
' load controls to show, and it mirrors or flips one helmet image onto the other side. The flag
' pairs CreatorHflip/CreatorHfromfile and CreatorVflip/CreatorVfromfile are shared state that stop
' a flipped image from being flipped back. The editNAME2 handler copies the chosen player into the
' second starter label for whichever position editPOS1 names and clears duplicate slots. The
' baseDstarters handler switches the fourth front-seven slot between LB and DL, and both of these
' handlers finish by calling CalcRatings.
Imports System.IO

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox1 receives the flipped hhelmetload image, and PictureBox2 receives the flipped
    ''' vhelmetload image or the template fallback.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' With PreloadHelmet checked, only the picker lists are toggled and refreshed. Otherwise the
    ''' flip work below runs, and its result depends on the flag pairs set by earlier flips.
    ''' </summary>
    Private Sub Flipper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flipper.SelectedIndexChanged
        If PreloadHelmet.Checked Then
            Helmetwarning.Visible = False
            ' The preload handlers are called with Nothing for both arguments, so they must not
            ' depend on sender or e.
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
            ' Index 2 shows both file-load buttons and does no flipping.
            If Flipper.SelectedIndex = 2 Then
                Vizhelmload.Visible = True
                HomHelmLoad.Visible = True
                HhelmetPL.Visible = False
                VhelmetPL.Visible = False
            ElseIf Flipper.SelectedIndex = 1 Then
                ' The H flags are set only by the final branch below. After that branch has
                ' flipped a file image into PictureBox2, choosing index 1 is refused here. The two
                ' directions therefore lock each other out: choosing 1 and then 0 shows this
                ' message on the second choice.
                If (CreatorHflip = True And CreatorHfromfile = True) Then
                    MsgBox("Cannot re-flip image that has already been flipped.", 0, "Helmet error")
                Else
                    ' When no file image is involved, the V picker is matched to the H picker.
                    ' Setting SelectedIndex raises the V picker's own change event if the value
                    ' differs.
                    If CreatorHfromfile = False Then
                        VhelmetPL.SelectedIndex = HhelmetPL.SelectedIndex
                    Else
                        ' The old image is kept so it can be disposed only after the box holds the
                        ' new one, which avoids leaving the control pointing at a disposed image.
                        Dim tempimg As Image = PictureBox1.Image
                        ' The image is reloaded fresh from file each time, so choosing 1 twice
                        ' still gives a single flip rather than flipping back.
                        PictureBox1.Image = Image.FromFile(hhelmetload)
                        If tempimg IsNot Nothing Then tempimg.Dispose()
                        ' RotateNoneFlipX mirrors the image horizontally in place, changing the
                        ' loaded Image object itself.
                        PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                        ' These flags make a later choice of the final branch show the re-flip
                        ' message instead of flipping.
                        CreatorVflip = True
                        CreatorVfromfile = True
                    End If
                    Vizhelmload.Visible = False
                    HomHelmLoad.Visible = True
                    HhelmetPL.Visible = False
                    VhelmetPL.Visible = False
                End If
            Else
                ' This is the mirror of the index-1 check. It is refused once the index-1 branch
                ' has flipped a file image.
                If (CreatorVflip = True And CreatorVfromfile = True) Then
                    MsgBox("Cannot re-flip image that has already been flipped.", 0, "Helmet error")
                Else
                    If CreatorVfromfile = False Then
                        HhelmetPL.SelectedIndex = VhelmetPL.SelectedIndex
                    Else
                        Dim tempimg As Image = PictureBox2.Image
                        ' The code looks for the file named by hraw(25) in the folder of the file
                        ' last picked in OpenFileDialog2. If it is missing, both boxes get the
                        ' VISITORtemplate resource. Only PictureBox2 is flipped afterwards.
                        If Not System.IO.File.Exists(New FileInfo(OpenFileDialog2.FileName).DirectoryName & "\" & hraw(25)) Then
                            PictureBox2.Image = My.Resources.VISITORtemplate
                            PictureBox1.Image = My.Resources.VISITORtemplate
                        Else
                            PictureBox2.Image = Image.FromFile(vhelmetload)
                        End If
                        If tempimg IsNot Nothing Then tempimg.Dispose()
                        PictureBox2.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                        ' These flags block the index-1 branch from flipping the other way later.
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
    ''' editPOS1.Text decides which position group the second slot edits, and a text that matches no
    ''' group changes nothing before CalcRatings runs. Every item other than "(none)" must contain "
    ''' [": "ABC [x]" yields "ABC", and an item without it makes Substring throw. SelectedItem is an
    ''' Object, so these calls are late-bound.
    ''' </summary>
    Private Sub editNAME2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME2.SelectedIndexChanged
        If editPOS1.Text = "RB A" Then
            If editNAME2.SelectedItem = "(none)" Then
                RBstarter2.Text = "(none)"
            Else
                RBstarter2.Text = editNAME2.SelectedItem.substring(0, editNAME2.SelectedItem.indexof(" ["))
                ' A player may hold only one starter slot in a group. If the new name equals slot
                ' 1, slot 1 is set to "(none)", which raises editNAME1's own change event.
                If RBstarter2.Text = RBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "WR A" Then
            If editNAME2.SelectedItem = "(none)" Then
                WRstarter2.Text = "(none)"
            Else
                ' WR compares against slots 1 and 3 only.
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
                ' DB, LB and DL each check slots 1, 3 and 4.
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
                ' OL has five starter labels, so slot 5 is checked as well.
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
                ' The kick and punt returner groups have only two slots, so only slot 1 is
                ' checked.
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
        ' Ratings are recalculated after every change, including one that cleared another slot.
        CalcRatings()

    End Sub

    Private Sub baseDstarters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baseDstarters.SelectedIndexChanged
        ' Index 0 shows the fourth LB label and hides the fourth DL one; any other index does the
        ' reverse. The fourth edit row appears only while the editor is open and editPOS1 names
        ' the group that keeps four starters.
        If baseDstarters.SelectedIndex = 0 Then
            LBstarter4.Visible = True
            DLstarter4.Visible = False
            Label180.Visible = True
            Label184.Visible = False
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
        ' defpstyle is kept equal to this index, and the assignment raises its change event if the
        ' value differs.
        defpstyle.SelectedIndex = baseDstarters.SelectedIndex
        CalcRatings()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Any tab switch clears the depth edit state through Cleardepth.
        Cleardepth()
    End Sub

    Private Sub RBstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBstarter2.DoubleClick
        ' The double-click is routed to another label's handler with no sender, so that handler
        ' cannot tell which label was clicked.
        Label143_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub WRstarter3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WRstarter3.DoubleClick
        ' WRstarter2 and WRstarter3 share WRstarter1's double-click behaviour, and the sender is
        ' lost in the same way.
        WRstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub WRstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WRstarter2.DoubleClick
        WRstarter1_DoubleClick(Nothing, Nothing)
    End Sub

End Class
