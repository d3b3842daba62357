' Handles part of a team editing form: a colour pick for the road player preview, helmet image
' loading for the two sides, stadium and weather entry, and the return to the main menu. Two check
' boxes act as a pair of modes, either picking a preset place from a list or typing one in, and
' each handler sets the other box so that one mode stays checked. Picking a preset copies a
' 28-entry record from the shared wraw array into the city, stadium, roof, wind, capacity and
' monthly temperature and rain controls. Each of these values goes to a display label and to its
' matching edit box, so the two always show the same number. Key press handlers limit name boxes
' to letters, space and backspace and numeric boxes to digits and backspace, while click handlers
' clear or select box contents for quick retyping.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On cancel the fields and preview are left as they are.
    ''' </summary>
    Private Sub Roadieback_Click(sender As Object, e As EventArgs) Handles Roadieback.Click


        If ColorDialog4.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' The chosen colour is split into separate red, green and blue fields, and the same
        ' numbers go to the three text boxes and the preview background, so all three views agree.
        roadbackactiver = ColorDialog4.Color.R
        roadbackactiveg = ColorDialog4.Color.G
        roadbackactiveb = ColorDialog4.Color.B
        roadbackr.Text = roadbackactiver
        roadbackg.Text = roadbackactiveg
        roadbackb.Text = roadbackactiveb
        ' FromArgb with three arguments gives a fully opaque colour; each part is already in 0–255
        ' because it comes from a Color.
        roadplayer.BackColor = Color.FromArgb(roadbackactiver, roadbackactiveg, roadbackactiveb)
        ' Cleardepth runs only after the new preview colour is set.
        Cleardepth()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Vizhelmload.Click


        ' The text before the pipe is the label shown in the dialog; the part after it is a
        ' semicolon-separated list of patterns, all offered under that one label.
        OpenFileDialog1.Filter = "All Image Types | *.bmp;*.jpg;*.jpeg;*.gif;*.png"
        OpenFileDialog1.Title = "Please Select a helmet - facemask right"
        ' Clearing FileName keeps an earlier pick from being offered again as the default.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\IAFL\"
        ' On OK the path is kept in vhelmetload and the image is loaded from it; FromFile throws
        ' if the file cannot be read as an image, and it keeps the file open while the image is in
        ' use.
        If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            vhelmetload = OpenFileDialog1.FileName
            PictureBox1.Image = System.Drawing.Image.FromFile(vhelmetload)


        Else

            ' On any other result the built-in visitor template replaces whatever was shown, so a
            ' cancelled load does not keep an earlier custom helmet.
            PictureBox1.Image = My.Resources.VISITORtemplate


        End If


        ' These flags are set after both branches, even when the template was restored: the
        ' visitor image counts as from file and unflipped, and the preload flag is cleared.
        CreatorVflip = False
        CreatorVfromfile = True
        vPreloadhelmet = False
        PictureBox1.Refresh()
        ' With the first Flipper entry selected, the flip handler is called directly with Nothing
        ' for both arguments. The home flags are set only after it returns, so that handler sees
        ' their earlier values.
        If Flipper.SelectedIndex = 0 Then
            Flipper_SelectedIndexChanged(Nothing, Nothing)

            CreatorHfromfile = True
            CreatorHflip = True
            hPreloadhelmet = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the name colour boxes into the home colour boxes as raw text; nothing is parsed, so
    ''' whatever the source boxes hold is carried across unchanged.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Homeforer.Text = nameforeR.Text
        Homeforeg.Text = nameforeG.Text
        Homeforeb.Text = nameforeB.Text

        Homebackr.Text = namebackR.Text
        Homebackg.Text = namebackG.Text
        Homebackb.Text = namebackB.Text

    End Sub

    ''' <summary>
    ''' Mirrors the visitor loader for the home helmet, using OpenFileDialog3, PictureBox2 and the
    ''' home template. Here Flipper index 1 triggers the flip handler, after which the visitor side
    ''' is marked as flipped and from file.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles HomHelmLoad.Click
        OpenFileDialog3.Filter = "All Image Types | *.bmp;*.jpg;*.jpeg;*.gif;*.png"
        OpenFileDialog3.Title = "Please Select a helmet - facemask left"
        OpenFileDialog3.FileName = ""
        OpenFileDialog3.InitialDirectory = "C:\IAFL\"
        If OpenFileDialog3.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            hhelmetload = OpenFileDialog3.FileName
            PictureBox2.Image = System.Drawing.Image.FromFile(hhelmetload)


        Else

            PictureBox2.Image = My.Resources.HOMEtemplate


        End If

        CreatorHflip = False
        CreatorHfromfile = True
        hPreloadhelmet = False
        PictureBox2.Refresh()
        If Flipper.SelectedIndex = 1 Then
            Flipper_SelectedIndexChanged(Nothing, Nothing)

            CreatorVflip = True
            CreatorVfromfile = True
            vPreloadhelmet = False
        End If
    End Sub

    ''' <summary>
    ''' Preset mode: the list replaces the free-entry name boxes, the wind and roof options are
    ''' disabled, and all 24 monthly edit boxes are hidden, leaving only the labels.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            editornote.Visible = False
            ' Clearing CheckBox2 runs its Else branch, which sets CheckBox1 to True again; it is
            ' already True, so no further event fires and the round trip stops there.
            CheckBox2.Checked = False
            windy.Enabled = False
            presetplacelist.Visible = True

            citynameload.Visible = False
            Stadiumnameload.Visible = False
            isadome.Enabled = False
            isretractable.Enabled = False
            ' youcanrun gates the reload. When the list's selection does not match the city box
            ' text, the preset handler is run directly, so the fields match the chosen preset.
            If youcanrun Then


                If presetplacelist.SelectedItem <> citynameload.Text Then
                    presetplacelist_SelectedIndexChanged(Nothing, Nothing)
                End If
            End If
            JANTedit.Visible = False
            FEBTedit.Visible = False
            MARTedit.Visible = False
            APRTedit.Visible = False
            MAYTedit.Visible = False
            JUNTedit.Visible = False
            JULTedit.Visible = False
            AUGTedit.Visible = False
            SEPTedit.Visible = False
            OCTTedit.Visible = False
            NOVTedit.Visible = False
            DECTedit.Visible = False
            JANRedit.Visible = False
            FEBRedit.Visible = False
            MARRedit.Visible = False
            APRRedit.Visible = False
            MAYRedit.Visible = False
            JUNRedit.Visible = False
            JULRedit.Visible = False
            AUGRedit.Visible = False
            SEPRedit.Visible = False
            OCTRedit.Visible = False
            NOVRedit.Visible = False
            DECRedit.Visible = False
        Else
            ' Leaving preset mode forces CheckBox2 on, and its handler shows the editing controls.
            ' Resetting the list to index 0 raises SelectedIndexChanged whenever the index
            ' actually changes, which loads the first preset as a starting point.
            CheckBox2.Checked = True
            presetplacelist.SelectedIndex = 0
            editornote.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Custom mode reverses every change of preset mode: the name boxes, roof options, wind option
    ''' and all 24 monthly edit boxes become usable, and the list is hidden.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            editornote.Visible = True
            CheckBox1.Checked = False
            windy.Enabled = True
            presetplacelist.Visible = False
            citynameload.Visible = True
            Stadiumnameload.Visible = True
            isadome.Enabled = True
            isretractable.Enabled = True
            JANTedit.Visible = True
            FEBTedit.Visible = True
            MARTedit.Visible = True
            APRTedit.Visible = True
            MAYTedit.Visible = True
            JUNTedit.Visible = True
            JULTedit.Visible = True
            AUGTedit.Visible = True
            SEPTedit.Visible = True
            OCTTedit.Visible = True
            NOVTedit.Visible = True
            DECTedit.Visible = True
            JANRedit.Visible = True
            FEBRedit.Visible = True
            MARRedit.Visible = True
            APRRedit.Visible = True
            MAYRedit.Visible = True
            JUNRedit.Visible = True
            JULRedit.Visible = True
            AUGRedit.Visible = True
            SEPRedit.Visible = True
            OCTRedit.Visible = True
            NOVRedit.Visible = True
            DECRedit.Visible = True
        Else
            ' Unchecking CheckBox2 turns CheckBox1 back on, so unchecking either box leaves the
            ' other one checked.
            CheckBox1.Checked = True
            editornote.Visible = False
        End If
    End Sub

    Private Sub presetplacelist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles presetplacelist.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected; then no field is touched.
        If presetplacelist.SelectedIndex > -1 Then
            ' Each preset takes 28 consecutive wraw entries: 0 city, 1 stadium, 2 January
            ' temperature with a roof code, 3–13 February to December temperatures, 14–25 January
            ' to December rain, 26 wind level and 27 capacity. Preset 3, for example, starts at
            ' 84, with its capacity at 111.
            Dim i As Integer = presetplacelist.SelectedIndex * 28
            Dim k As Integer = i + 1
            citywrite.Text = wraw(i)
            citynameload.Text = citywrite.Text

            Label31.Text = wraw(k)
            Stadiumnameload.Text = Label31.Text

            ' Only a wind level of exactly 1 ticks windy; any other value clears it.
            windlevel = wraw(i + 26)
            Capacity.Text = CInt(wraw(i + 27))

            If windlevel = 1 Then
                windy.Checked = True
            Else
                windy.Checked = False
            End If

            ' The January entry also carries the roof type. Above 1000 means retractable and 2000
            ' is taken off, so 2045 gives 45. Exactly 1000 means a dome, and the January value
            ' becomes 0. Any value up to 999 is used as the temperature itself, with neither roof
            ' option set.
            Dim sunk As Integer = wraw(i + 2)

            If sunk > 1000 Then
                retractable = 1
                Domey = 0
                ' Setting these boxes raises their CheckedChanged handlers, but at most one ends
                ' up checked here, so neither handler has anything to clear.
                isadome.Checked = False
                isretractable.Checked = True
                sunk = sunk - 2000
            ElseIf sunk = 1000 Then
                Domey = 1
                retractable = 0
                isadome.Checked = True
                isretractable.Checked = False
                sunk = sunk - 1000
            Else
                isadome.Checked = False
                isretractable.Checked = False
                retractable = 0
                Domey = 0
            End If


            ' Each month label is filled first and its edit box is then copied from it. CInt
            ' rounds half to even, so an entry of "12.5" shows as 12 and "13.5" as 14.
            JANT.Text = sunk
            JANTedit.Text = JANT.Text
            FEBT.Text = CInt(wraw(i + 3))
            FEBTedit.Text = FEBT.Text
            MART.Text = CInt(wraw(i + 4))
            MARTedit.Text = MART.Text
            APRT.Text = CInt(wraw(i + 5))
            APRTedit.Text = APRT.Text
            MAYT.Text = CInt(wraw(i + 6))
            MAYTedit.Text = MAYT.Text
            JUNT.Text = CInt(wraw(i + 7))
            JUNTedit.Text = JUNT.Text
            JULT.Text = CInt(wraw(i + 8))
            JULTedit.Text = JULT.Text
            AUGT.Text = CInt(wraw(i + 9))
            AUGTedit.Text = AUGT.Text
            SEPT.Text = CInt(wraw(i + 10))
            SEPTedit.Text = SEPT.Text
            OCTT.Text = CInt(wraw(i + 11))
            OCTTedit.Text = OCTT.Text
            NOVT.Text = CInt(wraw(i + 12))
            NOVTedit.Text = NOVT.Text
            DECT.Text = CInt(wraw(i + 13))
            DECTedit.Text = DECT.Text

            ' Rain uses entries 14 to 25 in the same label-then-edit-box order.
            JANR.Text = CInt(wraw(i + 14))
            JANRedit.Text = JANR.Text
            FEBR.Text = CInt(wraw(i + 15))
            FEBRedit.Text = FEBR.Text
            MARR.Text = CInt(wraw(i + 16))
            MARRedit.Text = MARR.Text
            APRR.Text = CInt(wraw(i + 17))
            APRRedit.Text = APRR.Text
            MAYR.Text = CInt(wraw(i + 18))
            MAYRedit.Text = MAYR.Text
            JUNR.Text = CInt(wraw(i + 19))
            JUNRedit.Text = JUNR.Text
            JULR.Text = CInt(wraw(i + 20))
            JULRedit.Text = JULR.Text
            AUGR.Text = CInt(wraw(i + 21))
            AUGRedit.Text = AUGR.Text
            SEPR.Text = CInt(wraw(i + 22))
            SEPRedit.Text = SEPR.Text
            OCTR.Text = CInt(wraw(i + 23))
            OCTRedit.Text = OCTR.Text
            NOVR.Text = CInt(wraw(i + 24))
            NOVRedit.Text = NOVR.Text
            DECR.Text = CInt(wraw(i + 25))
            DECRedit.Text = DECR.Text
        End If
    End Sub

    Private Sub citynameload_Click(sender As Object, e As EventArgs) Handles citynameload.Click
        ' Clicking empties the box, and its TextChanged handler then clears citywrite as well.
        citynameload.Text = ""

    End Sub

    Private Sub citynameload_KeyPress(sender As Object, e As KeyPressEventArgs) Handles citynameload.KeyPress
        ' Allowed keys are backspace (8), space (32), a–z (97–122) and A–Z (65–90). Anything else,
        ' such as '3' (51), is turned into a null character and marked handled, so it is not
        ' inserted.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) = 32 Then

            Else
                If Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122 Then
                    If Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 90 Then
                        e.KeyChar = ChrW(0)
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub citynameload_TextChanged(sender As Object, e As EventArgs) Handles citynameload.TextChanged
        ' Keeps citywrite, which the preset loader also fills, matching every typed change.
        citywrite.Text = citynameload.Text
    End Sub

    Private Sub Stadiumnameload_Click(sender As Object, e As EventArgs) Handles Stadiumnameload.Click
        ' Same as the city box: a click empties it, and TextChanged then clears Label31.
        Stadiumnameload.Text = ""
    End Sub

    Private Sub Stadiumnameload_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Stadiumnameload.KeyPress
        ' Uses the same letters, space and backspace filter as the city name box.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) = 32 Then

            Else
                If Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122 Then
                    If Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 90 Then
                        e.KeyChar = ChrW(0)
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Stadiumnameload_TextChanged(sender As Object, e As EventArgs) Handles Stadiumnameload.TextChanged
        ' Keeps Label31, which the preset loader also fills, matching the typed stadium name.
        Label31.Text = Stadiumnameload.Text
    End Sub

    Private Sub isretractable_CheckedChanged(sender As Object, e As EventArgs) Handles isretractable.CheckedChanged
        ' Dome and retractable exclude each other: checking one clears the other. Unchecking does
        ' nothing, so both may be off.
        If isretractable.Checked Then
            If isadome.Checked Then
                isadome.Checked = False
            End If
        End If
    End Sub

    Private Sub isadome_CheckedChanged(sender As Object, e As EventArgs) Handles isadome.CheckedChanged
        If isadome.Checked Then
            If isretractable.Checked Then
                isretractable.Checked = False
            End If
        End If
    End Sub

    Private Sub JANTedit_Click(sender As Object, e As EventArgs) Handles JANTedit.Click
        ' Selecting the whole entry on click lets the next digit typed replace the old value
        ' instead of adding to it.
        JANTedit.SelectAll()
    End Sub

    Private Sub FEBTedit_Click(sender As Object, e As EventArgs) Handles FEBTedit.Click
        FEBTedit.SelectAll()
    End Sub
    Private Sub MARTedit_Click(sender As Object, e As EventArgs) Handles MARTedit.Click
        MARTedit.SelectAll()
    End Sub
    Private Sub APRTedit_Click(sender As Object, e As EventArgs) Handles APRTedit.Click
        APRTedit.SelectAll()
    End Sub
    Private Sub MAYTedit_Click(sender As Object, e As EventArgs) Handles MAYTedit.Click
        MAYTedit.SelectAll()
    End Sub
    Private Sub JUNTedit_Click(sender As Object, e As EventArgs) Handles JUNTedit.Click
        JUNTedit.SelectAll()
    End Sub
    Private Sub JULTedit_Click(sender As Object, e As EventArgs) Handles JULTedit.Click
        JULTedit.SelectAll()
    End Sub
    Private Sub AUGTedit_Click(sender As Object, e As EventArgs) Handles AUGTedit.Click
        AUGTedit.SelectAll()
    End Sub
    Private Sub SEPTedit_Click(sender As Object, e As EventArgs) Handles SEPTedit.Click
        SEPTedit.SelectAll()
    End Sub
    Private Sub OCTTedit_Click(sender As Object, e As EventArgs) Handles OCTTedit.Click
        OCTTedit.SelectAll()
    End Sub
    Private Sub NOVTedit_Click(sender As Object, e As EventArgs) Handles NOVTedit.Click
        NOVTedit.SelectAll()
    End Sub
    Private Sub DECTedit_Click(sender As Object, e As EventArgs) Handles DECTedit.Click
        DECTedit.SelectAll()
    End Sub

    Private Sub JANRedit_Click(sender As Object, e As EventArgs) Handles JANRedit.Click
        ' Rain boxes get the same select-all on click as the temperature boxes.
        JANRedit.SelectAll()
    End Sub

    Private Sub FEBRedit_Click(sender As Object, e As EventArgs) Handles FEBRedit.Click
        FEBRedit.SelectAll()
    End Sub
    Private Sub MARRedit_Click(sender As Object, e As EventArgs) Handles MARRedit.Click
        MARRedit.SelectAll()
    End Sub
    Private Sub APRRedit_Click(sender As Object, e As EventArgs) Handles APRRedit.Click
        APRRedit.SelectAll()
    End Sub
    Private Sub MAYRedit_Click(sender As Object, e As EventArgs) Handles MAYRedit.Click
        MAYRedit.SelectAll()
    End Sub
    Private Sub JUNRedit_Click(sender As Object, e As EventArgs) Handles JUNRedit.Click
        JUNRedit.SelectAll()
    End Sub
    Private Sub JULRedit_Click(sender As Object, e As EventArgs) Handles JULRedit.Click
        JULRedit.SelectAll()
    End Sub
    Private Sub AUGRedit_Click(sender As Object, e As EventArgs) Handles AUGRedit.Click
        AUGRedit.SelectAll()
    End Sub
    Private Sub SEPRedit_Click(sender As Object, e As EventArgs) Handles SEPRedit.Click
        SEPRedit.SelectAll()
    End Sub
    Private Sub OCTRedit_Click(sender As Object, e As EventArgs) Handles OCTRedit.Click
        OCTRedit.SelectAll()
    End Sub
    Private Sub NOVRedit_Click(sender As Object, e As EventArgs) Handles NOVRedit.Click
        NOVRedit.SelectAll()
    End Sub
    Private Sub DECRedit_Click(sender As Object, e As EventArgs) Handles DECRedit.Click
        DECRedit.SelectAll()
    End Sub
    Private Sub JANTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JANTedit.KeyPress
        ' Only digits 48–57 and backspace get through, so a minus sign or decimal point cannot be
        ' typed. Typed values are therefore whole numbers of zero or more, even though a preset
        ' may load a negative one.
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Capacity takes the same digits-and-backspace filter.
    ''' </summary>
    Private Sub Capacity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Capacity.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Attendance takes the same digits-and-backspace filter.
    ''' </summary>
    Private Sub Attendance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Attendance.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The remaining temperature boxes repeat January's digits-and-backspace filter, one handler
    ''' per month.
    ''' </summary>
    Private Sub FEBTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FEBTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub MARTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MARTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub APRTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles APRTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub MAYTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MAYTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub JUNTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JUNTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub JULTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JULTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub AUGTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AUGTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub SEPTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SEPTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub OCTTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OCTTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub NOVTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NOVTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DECTedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DECTedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The twelve rain boxes use the same digits-and-backspace filter as the temperature boxes.
    ''' </summary>
    Private Sub JANRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JANRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub FEBRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FEBRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub MARRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MARRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub APRRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles APRRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub MAYRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MAYRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub JUNRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JUNRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub JULRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JULRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub AUGRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AUGRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub SEPRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SEPRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub OCTRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OCTRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub NOVRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NOVRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DECRedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DECRedit.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.KeyChar = ChrW(0)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The main menu is shown before this form is disposed, so some window always stays visible.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim msgret As Integer
        ' MsgBox returns a MsgBoxResult; it is held as an Integer and compared against Yes.
        msgret = MsgBox("Unsaved changes will be lost. Are you sure you want to return to the main menu?", MsgBoxStyle.YesNo, "PELNORIX Football")
        If msgret = MsgBoxResult.Yes Then
            MainMenu.Visible = True
            Me.Dispose()
        Else
            ' On No, Show is called on a form that is already open, so it stays as it was with all
            ' edits kept.
            Me.Show()
        End If
    End Sub


    Private Function GetWebColorname() As String
        Dim workcolor As System.Drawing.Color
        ' CInt throws on empty or non-numeric text, and FromArgb throws when a part is outside
        ' 0–255. Because FromArgb makes an unnamed colour, ToHtml gives hex form, so 255, 0, 0
        ' becomes "#FF0000" rather than a colour name.
        workcolor = System.Drawing.Color.FromArgb(CInt(nameforeR.Text), CInt(nameforeG.Text), CInt(nameforeB.Text))
        ' The result is stored in nameeditforecolor as well as returned, so other code can read
        ' the last value without calling this again.
        nameeditforecolor = System.Drawing.ColorTranslator.ToHtml(workcolor).ToString()

        Return nameeditforecolor
    End Function
End Class
