' Copies a saved team, already split into the string array hraw, into the controls of the team
' editor when the form loads. Each field sits at a fixed index from 0 to 515: team colors first,
' then helmets, roster blocks per position, coaching styles, starters, stadium and climate,
' offensive line and level. The array must therefore hold at least 516 entries. Helmet entries are
' resolved three ways: as a mirrored copy, as a named built-in image, or as a file beside the
' loaded team file, and the Flipper choice links the two helmets. Some stored codes are turned
' into combo box indexes or checkbox states, and CalcRatings runs only after every control is
' filled.
Imports System.IO

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event. hraw must hold at least 516 entries, and every value read
    ''' through CInt must parse as an integer. Each helmet entry must have at least four characters,
    ''' otherwise an exception leaves the handler. Combo boxes set through SelectedItem depend on
    ''' the stored text matching one of their items exactly.
    ''' </summary>
    Private Sub Teameditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FillStadiums(presetplacelist)
        FillNames()


        ' All four creation flags are cleared on every load, so flags left from editing a previous
        ' team do not carry over.
        Ocreatechecked = False
        Dcreatechecked = False
        Screatechecked = False
        OLcreatechecked = False


        ' The defaults assume both helmets come from built-in images and neither is mirrored. The
        ' helmet branches below switch these flags for file-based or flipped helmets.
        vPreloadhelmet = True
        hPreloadhelmet = True
        CreatorVflip = False
        CreatorHflip = False


        ' Indexes 1 to 18 are three groups of six values, each a background red, green and blue
        ' followed by a foreground red, green and blue. The nameback/namefore boxes use 1 to 6,
        ' roadback/roadfore use 7 to 12, and Homeback/Homefore use 13 to 18. The values go in as
        ' text with no range check here.
        Teamname.Text = hraw(0)
        namebackR.Text = hraw(1)
        namebackG.Text = hraw(2)
        namebackB.Text = hraw(3)
        nameforeR.Text = hraw(4)
        nameforeG.Text = hraw(5)
        nameforeB.Text = hraw(6)
        roadbackr.Text = hraw(7)
        roadbackg.Text = hraw(8)
        roadbackb.Text = hraw(9)
        roadforer.Text = hraw(10)
        roadforeg.Text = hraw(11)
        roadforeb.Text = hraw(12)
        Homebackr.Text = hraw(13)
        Homebackg.Text = hraw(14)
        Homebackb.Text = hraw(15)
        Homeforer.Text = hraw(16)
        Homeforeg.Text = hraw(17)
        Homeforeb.Text = hraw(18)

        ' Copies whatever colors teamcolors holds at this moment onto nameSTARTERS.
        nameSTARTERS.ForeColor = teamcolors.ForeColor
        nameSTARTERS.BackColor = teamcolors.BackColor

        ' An X in slot 19 marks a team saved without a third color. Slots 20 to 24 stay reserved
        ' in that case, because every later field keeps a fixed index.
        If hraw(19) = "X" Then
            Check3rd.Checked = False
            ' With no stored third color, the boxes get a black background and a 250, 250, 250
            ' foreground as defaults.
            ThirdbackR.Text = "0"
            ThirdbackG.Text = "0"
            ThirdbackB.Text = "0"
            thirdforer.Text = "250"
            thirdforeG.Text = "250"
            ThirdforeB.Text = "250"
        Else
            Check3rd.Checked = True
            ' With a stored third color, slots 19 to 24 hold the background red, green and blue,
            ' then the foreground red, green and blue.
            ThirdbackR.Text = hraw(19)
            ThirdbackG.Text = hraw(20)
            ThirdbackB.Text = hraw(21)
            thirdforer.Text = hraw(22)
            thirdforeG.Text = hraw(23)
            ThirdforeB.Text = hraw(24)
        End If

        'helment choice selection
        If hraw(25) <> "flip" And hraw(25).Substring(0, 4) <> "My.R" Then
            ' Reached when the visitor entry is a plain file name. The path is built from the
            ' folder of the file currently named in this form's own OpenFileDialog2, which is
            ' replaced with the main menu's file only further down. Because And evaluates both
            ' sides, Substring(0, 4) runs even for flip, so every helmet entry must be at least
            ' four characters long.
            vhelmetload = Path.GetDirectoryName(OpenFileDialog2.FileName) + "\" + hraw(25)
        End If
        If hraw(26) <> "flip" And hraw(26).Substring(0, 4) <> "My.R" Then
            ' The same rule applies to the home entry in slot 26, and it has the same
            ' four-character requirement.
            hhelmetload = Path.GetDirectoryName(OpenFileDialog2.FileName) + "\" + hraw(26)
        End If
        ' Flipper index 1 means the visitor helmet mirrors the home one, index 0 the reverse, and
        ' index 2 that neither is mirrored. If both slots hold flip, the visitor test wins and
        ' index 1 is chosen.
        If hraw(25) = "flip" Then
            Flipper.SelectedIndex = 1
        ElseIf hraw(26) = "flip" Then
            Flipper.SelectedIndex = 0
        Else
            Flipper.SelectedIndex = 2
        End If
        ' From here on OpenFileDialog2 names the team file opened through the main menu. Every
        ' helmet path built below resolves against that file's folder, while the two paths built
        ' just above used the earlier name.
        OpenFileDialog2.FileName = MainMenu.OpenFileDialog2.FileName
        ' PreloadHelmet ends up checked when at least one helmet is a built-in resource. flip
        ' counts as not built-in, so flip paired with a file name leaves the box unchecked.
        If hraw(25).Substring(0, 4) <> "My.R" And hraw(26).Substring(0, 4) <> "My.R" Then
            PreloadHelmet.Checked = False
        Else
            PreloadHelmet.Checked = True
        End If


        'VISITOR helmets
        If hraw(25) <> "flip" And hraw(25).Substring(0, 4) = "My.R" Then
            ' Remove(0, 13) drops the first 13 characters, the resource prefix, leaving the bare
            ' key. For a key of Atlanta1, the select below produces Atlanta 1 to match the list's
            ' display text.
            Dim vhelmettype As String = hraw(25).Remove(0, 13)
            ' Each key gains a space before its trailing number or letter-number code, so
            ' LosAngelesC1 becomes Los Angeles C1. A key not listed here falls through Case Else
            ' unchanged and is offered to the list as it is.
            Select Case vhelmettype
                Case "Atlanta1"
                    vhelmettype = "Atlanta 1"
                Case "Atlanta2"
                    vhelmettype = "Atlanta 2"
                Case "Arizona1"
                    vhelmettype = "Arizona 1"
                Case "Atlanta3"
                    vhelmettype = "Atlanta 3"
                Case "Baltimore1"
                    vhelmettype = "Baltimore 1"
                Case "Buffalo1"
                    vhelmettype = "Buffalo 1"
                Case "Buffalo2"
                    vhelmettype = "Buffalo 2"
                Case "Carolina1"
                    vhelmettype = "Carolina 1"
                Case "Chicago1"
                    vhelmettype = "Chicago 1"
                Case "Cincinnati1"
                    vhelmettype = "Cincinnati 1"
                Case "Cleveland1"
                    vhelmettype = "Cleveland 1"
                Case "Cleveland2"
                    vhelmettype = "Cleveland 2"
                Case "Dallas1"
                    vhelmettype = "Dallas 1"
                Case "Dallas2"
                    vhelmettype = "Dallas 2"
                Case "Denver1"
                    vhelmettype = "Denver 1"
                Case "Denver2"
                    vhelmettype = "Denver 2"
                Case "Detroit1"
                    vhelmettype = "Detroit 1"
                Case "GreenBay1"
                    vhelmettype = "Green Bay 1"
                Case "Houston1"
                    vhelmettype = "Houston 1"
                Case "Houston2"
                    vhelmettype = "Houston 2"
                Case "Houston3"
                    vhelmettype = "Houston 3"
                Case "Indianapolis1"
                    vhelmettype = "Indianapolis 1"
                Case "Jacksonville1"
                    vhelmettype = "Jacksonville 1"
                Case "Jacksonville2"
                    vhelmettype = "Jacksonville 2"
                Case "KansasCity1"
                    vhelmettype = "Kansas City 1"
                Case "LasVegas1"
                    vhelmettype = "Las Vegas 1"
                Case "LosAngelesC1"
                    vhelmettype = "Los Angeles C1"
                Case "LosAngelesC2"
                    vhelmettype = "Los Angeles C2"
                Case "LosAngelesR1"
                    vhelmettype = "Los Angeles R1"
                Case "LosAngelesR2"
                    vhelmettype = "Los Angeles R2"
                Case "Miami1"
                    vhelmettype = "Miami 1"
                Case "Miami2"
                    vhelmettype = "Miami 2"
                Case "Minnesota1"
                    vhelmettype = "Minnesota 1"
                Case "Minnesota2"
                    vhelmettype = "Minnesota 2"
                Case "NewEngland1"
                    vhelmettype = "New England 1"
                Case "NewEngland2"
                    vhelmettype = "New England 2"
                Case "NewOrleans1"
                    vhelmettype = "New Orleans 1"
                Case "NewOrleans2"
                    vhelmettype = "New Orleans 2"
                Case "NewYorkG1"
                    vhelmettype = "New York G1"
                Case "NewYorkJ1"
                    vhelmettype = "New York J1"
                Case "NewYorkJ2"
                    vhelmettype = "New York J2"
                Case "NewYorkJ3"
                    vhelmettype = "New York J3"
                Case "Philadelphia1"
                    vhelmettype = "Philadelphia 1"
                Case "Philadelphia2"
                    vhelmettype = "Philadelphia 2"
                Case "Pittsburgh1"
                    vhelmettype = "Pittsburgh 1"
                Case "SanDiego1"
                    vhelmettype = "San Diego 1"
                Case "SanFrancisco1"
                    vhelmettype = "San Francisco 1"
                Case "Seattle1"
                    vhelmettype = "Seattle 1"
                Case "Seattle2"
                    vhelmettype = "Seattle 2"
                Case "Seattle3"
                    vhelmettype = "Seattle 3"
                Case "TampaBay1"
                    vhelmettype = "Tampa Bay 1"
                Case "TampaBay2"
                    vhelmettype = "Tampa Bay 2"
                Case "TampaBay3"
                    vhelmettype = "Tampa Bay 3"
                Case "Tennessee1"
                    vhelmettype = "Tennessee 1"
                Case "Tennessee2"
                    vhelmettype = "Tennessee 2"
                Case "Washington1"
                    vhelmettype = "Washington 1"
                Case Else

            End Select
            ' The visitor helmet comes from the built-in list, so it is marked as neither flipped
            ' nor loaded from a file.
            VhelmetPL.SelectedItem = vhelmettype
            CreatorVflip = False
            CreatorVfromfile = False
            vPreloadhelmet = True
            'VISITOR helmets from files
        ElseIf hraw(25) <> "flip" And hraw(25).Substring(0, 4) <> "My.R" Then
            ' For a file-based visitor helmet, vhelmetload is set again, now relative to the main
            ' menu's team file. This replaces the value set before the Flipper choice.
            vhelmetload = Path.GetDirectoryName(OpenFileDialog2.FileName) + "\" + hraw(25)
            Dim vhelmettype As String = hraw(25)
            ' A missing file does not stop loading: the visitor template image is shown instead,
            ' while vhelmetload still holds the path to the absent file.
            If System.IO.File.Exists(New FileInfo(OpenFileDialog2.FileName).DirectoryName + "\" + hraw(25)) = False Then
                PictureBox1.Image = My.Resources.VISITORtemplate
            Else
                ' Image.FromFile keeps the file open for as long as the image lives in
                ' PictureBox1.
                PictureBox1.Image = Image.FromFile(New FileInfo(OpenFileDialog2.FileName).DirectoryName + "\" + hraw(25))
            End If
            PictureBox1.Refresh()
            CreatorVflip = False
            CreatorVfromfile = True
            vPreloadhelmet = False
            ' Flipper index 0 means the home helmet mirrors the visitor one. The handler is
            ' therefore run directly here, once PictureBox1 holds the image, and the home flags
            ' are then marked as a flipped, file-based copy.
            If Flipper.SelectedIndex = 0 Then
                Flipper_SelectedIndexChanged(Nothing, Nothing)
                CreatorHfromfile = True
                CreatorHflip = True
                hPreloadhelmet = False
            End If

        End If

        'HOME helmets
        If hraw(26) <> "flip" And hraw(26).Substring(0, 4) = "My.R" Then
            ' The home entry is trimmed in hraw itself, not in a copy, so afterwards hraw holds
            ' the bare key. Besides the 13-character prefix, one trailing character is dropped,
            ' which the visitor key does not lose. For example, a prefix, then Dallas1, then one
            ' more character is reduced to Dallas1.
            hraw(26) = hraw(26).Remove(0, 13)
            hraw(26) = hraw(26).Substring(0, hraw(26).Length - 1)
            Dim hhelmettype As String = hraw(26)
            ' This is the same key-to-display-name mapping as for the visitor helmet. Both lists
            ' need the same entries when a helmet is added.
            Select Case hhelmettype
                Case "Atlanta1"
                    hhelmettype = "Atlanta 1"
                Case "Atlanta2"
                    hhelmettype = "Atlanta 2"
                Case "Arizona1"
                    hhelmettype = "Arizona 1"
                Case "Atlanta3"
                    hhelmettype = "Atlanta 3"
                Case "Baltimore1"
                    hhelmettype = "Baltimore 1"
                Case "Buffalo1"
                    hhelmettype = "Buffalo 1"
                Case "Buffalo2"
                    hhelmettype = "Buffalo 2"
                Case "Carolina1"
                    hhelmettype = "Carolina 1"
                Case "Chicago1"
                    hhelmettype = "Chicago 1"
                Case "Cincinnati1"
                    hhelmettype = "Cincinnati 1"
                Case "Cleveland1"
                    hhelmettype = "Cleveland 1"
                Case "Cleveland2"
                    hhelmettype = "Cleveland 2"
                Case "Dallas1"
                    hhelmettype = "Dallas 1"
                Case "Dallas2"
                    hhelmettype = "Dallas 2"
                Case "Denver1"
                    hhelmettype = "Denver 1"
                Case "Denver2"
                    hhelmettype = "Denver 2"
                Case "Detroit1"
                    hhelmettype = "Detroit 1"
                Case "GreenBay1"
                    hhelmettype = "Green Bay 1"
                Case "Houston1"
                    hhelmettype = "Houston 1"
                Case "Houston2"
                    hhelmettype = "Houston 2"
                Case "Houston3"
                    hhelmettype = "Houston 3"
                Case "Indianapolis1"
                    hhelmettype = "Indianapolis 1"
                Case "Jacksonville1"
                    hhelmettype = "Jacksonville 1"
                Case "Jacksonville2"
                    hhelmettype = "Jacksonville 2"
                Case "KansasCity1"
                    hhelmettype = "Kansas City 1"
                Case "LasVegas1"
                    hhelmettype = "Las Vegas 1"
                Case "LosAngelesC1"
                    hhelmettype = "Los Angeles C1"
                Case "LosAngelesC2"
                    hhelmettype = "Los Angeles C2"
                Case "LosAngelesR1"
                    hhelmettype = "Los Angeles R1"
                Case "LosAngelesR2"
                    hhelmettype = "Los Angeles R2"
                Case "Miami1"
                    hhelmettype = "Miami 1"
                Case "Miami2"
                    hhelmettype = "Miami 2"
                Case "Minnesota1"
                    hhelmettype = "Minnesota 1"
                Case "Minnesota2"
                    hhelmettype = "Minnesota 2"
                Case "NewEngland1"
                    hhelmettype = "New England 1"
                Case "NewEngland2"
                    hhelmettype = "New England 2"
                Case "NewOrleans1"
                    hhelmettype = "New Orleans 1"
                Case "NewOrleans2"
                    hhelmettype = "New Orleans 2"
                Case "NewYorkG1"
                    hhelmettype = "New York G1"
                Case "NewYorkJ1"
                    hhelmettype = "New York J1"
                Case "NewYorkJ2"
                    hhelmettype = "New York J2"
                Case "NewYorkJ3"
                    hhelmettype = "New York J3"
                Case "Philadelphia1"
                    hhelmettype = "Philadelphia 1"
                Case "Philadelphia2"
                    hhelmettype = "Philadelphia 2"
                Case "Pittsburgh1"
                    hhelmettype = "Pittsburgh 1"
                Case "SanDiego1"
                    hhelmettype = "San Diego 1"
                Case "SanFrancisco1"
                    hhelmettype = "San Francisco 1"
                Case "Seattle1"
                    hhelmettype = "Seattle 1"
                Case "Seattle2"
                    hhelmettype = "Seattle 2"
                Case "Seattle3"
                    hhelmettype = "Seattle 3"
                Case "TampaBay1"
                    hhelmettype = "Tampa Bay 1"
                Case "TampaBay2"
                    hhelmettype = "Tampa Bay 2"
                Case "TampaBay3"
                    hhelmettype = "Tampa Bay 3"
                Case "Tennessee1"
                    hhelmettype = "Tennessee 1"
                Case "Tennessee2"
                    hhelmettype = "Tennessee 2"
                Case "Washington1"
                    hhelmettype = "Washington 1"
                Case Else
            End Select
            ' The home helmet comes from the built-in list, so it is marked as neither flipped nor
            ' loaded from a file.
            HhelmetPL.SelectedItem = hhelmettype
            CreatorHflip = False
            CreatorHfromfile = False
            hPreloadhelmet = True
            'HOME helmets from files
        ElseIf hraw(26) <> "flip" And hraw(26).Substring(0, 4) <> "My.R" Then
            ' A file-based home helmet is resolved against the folder of the main menu's team
            ' file, just like the visitor one.
            hhelmetload = Path.GetDirectoryName(OpenFileDialog2.FileName) + "\" + hraw(26)
            Dim hhelmettype As String = hraw(26)
            ' A missing home file falls back to the home template image, and hhelmetload still
            ' keeps the path.
            If System.IO.File.Exists(New FileInfo(OpenFileDialog2.FileName).DirectoryName + "\" + hraw(26)) = False Then
                PictureBox2.Image = My.Resources.HOMEtemplate
            Else
                PictureBox2.Image = Image.FromFile(New FileInfo(OpenFileDialog2.FileName).DirectoryName + "\" + hraw(26))
            End If
            CreatorHflip = False
            CreatorHfromfile = True
            hPreloadhelmet = False
            PictureBox2.Refresh()
            ' Index 1 means the visitor helmet mirrors the home one. Visitor flags change here
            ' only when the home helmet is from a file. A built-in home helmet with a flipped
            ' visitor keeps CreatorVflip False and vPreloadhelmet True from the top of the method.
            If Flipper.SelectedIndex = 1 Then
                Flipper_SelectedIndexChanged(Nothing, Nothing)
                CreatorVflip = True
                CreatorVfromfile = True
                vPreloadhelmet = False
            End If
        End If


        'Starting QB information
        Teamabb.Text = hraw(27)
        ' Four QB blocks follow slot 27, eight slots each: name, pass, Aud, run, car, the mob
        ' flag, notes and exp. They sit at 28-35, 36-43, 44-51 and 52-59.
        QB1name.Text = hraw(28)
        QB1pass.SelectedItem = hraw(29)
        QB1Aud.SelectedItem = hraw(30)
        QB1run.SelectedItem = hraw(31)
        QB1car.Text = hraw(32)
        ' Only the text 0 or 1 changes the mob checkbox. Any other text leaves the box in whatever
        ' state it already had.
        If hraw(33) = "0" Then
            QB1mob.Checked = False
        ElseIf hraw(33) = "1" Then
            QB1mob.Checked = True
        End If
        QB1notes.Text = hraw(34)
        QB1exp.Text = hraw(35)
        QB2name.Text = hraw(36)
        QB2pass.SelectedItem = hraw(37)
        QB2Aud.SelectedItem = hraw(38)
        QB2run.SelectedItem = hraw(39)
        QB2car.Text = hraw(40)
        If hraw(41) = "0" Then
            QB2mob.Checked = False
        ElseIf hraw(41) = "1" Then
            QB2mob.Checked = True
        End If
        QB2notes.Text = hraw(42)
        QB2exp.Text = hraw(43)
        QB3name.Text = hraw(44)
        QB3pass.SelectedItem = hraw(45)
        QB3Aud.SelectedItem = hraw(46)
        QB3run.SelectedItem = hraw(47)
        QB3car.Text = hraw(48)
        If hraw(49) = "0" Then
            QB3mob.Checked = False
        ElseIf hraw(49) = "1" Then
            QB3mob.Checked = True
        End If
        QB3notes.Text = hraw(50)
        QB3exp.Text = hraw(51)
        QB4name.Text = hraw(52)
        QB4pass.SelectedItem = hraw(53)
        QB4Aud.SelectedItem = hraw(54)
        QB4run.SelectedItem = hraw(55)
        QB4car.Text = hraw(56)
        If hraw(57) = "0" Then
            QB4mob.Checked = False
        ElseIf hraw(57) = "1" Then
            QB4mob.Checked = True
        End If
        QB4notes.Text = hraw(58)
        QB4exp.Text = hraw(59)

        ' RB1 to RB5 take eleven slots each from 60: name, run, fml, style, car, recrat, rec, kr,
        ' pr, notes and exp. RB1 uses 60-70 and RB5 ends at 114.
        RB1name.Text = hraw(60)
        RB1run.SelectedItem = hraw(61)
        RB1fml.Text = hraw(62)
        RB1style.SelectedItem = hraw(63)
        RB1car.Text = hraw(64)
        RB1recrat.SelectedItem = hraw(65)
        RB1rec.Text = hraw(66)
        RB1kr.SelectedItem = hraw(67)
        RB1pr.SelectedItem = hraw(68)
        RB1notes.Text = hraw(69)
        RB1exp.Text = hraw(70)
        RB2name.Text = hraw(71)
        RB2run.SelectedItem = hraw(72)
        RB2fml.Text = hraw(73)
        RB2style.SelectedItem = hraw(74)
        RB2car.Text = hraw(75)
        RB2recrat.SelectedItem = hraw(76)
        RB2rec.Text = hraw(77)
        RB2kr.SelectedItem = hraw(78)
        RB2pr.SelectedItem = hraw(79)
        RB2notes.Text = hraw(80)
        RB2exp.Text = hraw(81)
        RB3name.Text = hraw(82)
        RB3run.SelectedItem = hraw(83)
        RB3fml.Text = hraw(84)
        RB3style.SelectedItem = hraw(85)
        RB3car.Text = hraw(86)
        RB3recrat.SelectedItem = hraw(87)
        RB3rec.Text = hraw(88)
        RB3kr.SelectedItem = hraw(89)
        RB3pr.SelectedItem = hraw(90)
        RB3notes.Text = hraw(91)
        RB3exp.Text = hraw(92)
        RB4name.Text = hraw(93)
        RB4run.SelectedItem = hraw(94)
        RB4fml.Text = hraw(95)
        RB4style.SelectedItem = hraw(96)
        RB4car.Text = hraw(97)
        RB4recrat.SelectedItem = hraw(98)
        RB4rec.Text = hraw(99)
        RB4kr.SelectedItem = hraw(100)
        RB4pr.SelectedItem = hraw(101)
        RB4notes.Text = hraw(102)
        RB4exp.Text = hraw(103)
        RB5name.Text = hraw(104)
        RB5run.SelectedItem = hraw(105)
        RB5fml.Text = hraw(106)
        RB5style.SelectedItem = hraw(107)
        RB5car.Text = hraw(108)
        RB5recrat.SelectedItem = hraw(109)
        RB5rec.Text = hraw(110)
        RB5kr.SelectedItem = hraw(111)
        RB5pr.SelectedItem = hraw(112)
        RB5notes.Text = hraw(113)
        RB5exp.Text = hraw(114)

        ' WR1 to WR8 repeat the same eleven-slot layout, filling 115 to 202. WR1 uses 115-125 and
        ' WR2 starts at 126.
        WR1name.Text = hraw(115)
        WR1run.SelectedItem = hraw(116)
        WR1fml.Text = hraw(117)
        WR1style.SelectedItem = hraw(118)
        WR1car.Text = hraw(119)
        WR1recrat.SelectedItem = hraw(120)
        WR1rec.Text = hraw(121)
        WR1kr.SelectedItem = hraw(122)
        WR1pr.SelectedItem = hraw(123)
        WR1notes.Text = hraw(124)
        WR1exp.Text = hraw(125)

        WR2name.Text = hraw(126)
        WR2run.SelectedItem = hraw(127)
        WR2fml.Text = hraw(128)
        WR2style.SelectedItem = hraw(129)
        WR2car.Text = hraw(130)
        WR2recrat.SelectedItem = hraw(131)
        WR2rec.Text = hraw(132)
        WR2kr.SelectedItem = hraw(133)
        WR2pr.SelectedItem = hraw(134)
        WR2notes.Text = hraw(135)
        WR2exp.Text = hraw(136)
        WR3name.Text = hraw(137)
        WR3run.SelectedItem = hraw(138)
        WR3fml.Text = hraw(139)
        WR3style.SelectedItem = hraw(140)
        WR3car.Text = hraw(141)
        WR3recrat.SelectedItem = hraw(142)
        WR3rec.Text = hraw(143)
        WR3kr.SelectedItem = hraw(144)
        WR3pr.SelectedItem = hraw(145)
        WR3notes.Text = hraw(146)
        WR3exp.Text = hraw(147)
        WR4name.Text = hraw(148)
        WR4run.SelectedItem = hraw(149)
        WR4fml.Text = hraw(150)
        WR4style.SelectedItem = hraw(151)
        WR4car.Text = hraw(152)
        WR4recrat.SelectedItem = hraw(153)
        WR4rec.Text = hraw(154)
        WR4kr.SelectedItem = hraw(155)
        WR4pr.SelectedItem = hraw(156)
        WR4notes.Text = hraw(157)
        WR4exp.Text = hraw(158)
        WR5name.Text = hraw(159)
        WR5run.SelectedItem = hraw(160)
        WR5fml.Text = hraw(161)
        WR5style.SelectedItem = hraw(162)
        WR5car.Text = hraw(163)
        WR5recrat.SelectedItem = hraw(164)
        WR5rec.Text = hraw(165)
        WR5kr.SelectedItem = hraw(166)
        WR5pr.SelectedItem = hraw(167)
        WR5notes.Text = hraw(168)
        WR5exp.Text = hraw(169)
        WR6name.Text = hraw(170)
        WR6run.SelectedItem = hraw(171)
        WR6fml.Text = hraw(172)
        WR6style.SelectedItem = hraw(173)
        WR6car.Text = hraw(174)
        WR6recrat.SelectedItem = hraw(175)
        WR6rec.Text = hraw(176)
        WR6kr.SelectedItem = hraw(177)
        WR6pr.SelectedItem = hraw(178)
        WR6notes.Text = hraw(179)
        WR6exp.Text = hraw(180)
        WR7name.Text = hraw(181)
        WR7run.SelectedItem = hraw(182)
        WR7fml.Text = hraw(183)
        WR7style.SelectedItem = hraw(184)
        WR7car.Text = hraw(185)
        WR7recrat.SelectedItem = hraw(186)
        WR7rec.Text = hraw(187)
        WR7kr.SelectedItem = hraw(188)
        WR7pr.SelectedItem = hraw(189)
        WR7notes.Text = hraw(190)
        WR7exp.Text = hraw(191)
        WR8name.Text = hraw(192)
        WR8run.SelectedItem = hraw(193)
        WR8fml.Text = hraw(194)
        WR8style.SelectedItem = hraw(195)
        WR8car.Text = hraw(196)
        WR8recrat.SelectedItem = hraw(197)
        WR8rec.Text = hraw(198)
        WR8kr.SelectedItem = hraw(199)
        WR8pr.SelectedItem = hraw(200)
        WR8notes.Text = hraw(201)
        WR8exp.Text = hraw(202)

        ' KR1 to KR4 use five slots each (name, kr, pr, notes and exp) and occupy 203 to 222.
        KR1name.Text = hraw(203)
        KR1kr.SelectedItem = hraw(204)
        KR1pr.SelectedItem = hraw(205)
        KR1notes.Text = hraw(206)
        KR1exp.Text = hraw(207)
        KR2name.Text = hraw(208)
        KR2kr.SelectedItem = hraw(209)
        KR2pr.SelectedItem = hraw(210)
        KR2notes.Text = hraw(211)
        KR2exp.Text = hraw(212)
        KR3name.Text = hraw(213)
        KR3kr.SelectedItem = hraw(214)
        KR3pr.SelectedItem = hraw(215)
        KR3notes.Text = hraw(216)
        KR3exp.Text = hraw(217)
        KR4name.Text = hraw(218)
        KR4kr.SelectedItem = hraw(219)
        KR4pr.SelectedItem = hraw(220)
        KR4notes.Text = hraw(221)
        KR4exp.Text = hraw(222)
        ' K1 to K5 use nine slots each, from 223 to 267. Only punt is chosen from a list; short,
        ' mid, long, lg and tb go in as plain text.
        K1name.Text = hraw(223)
        K1punt.SelectedItem = hraw(224)
        K1short.Text = hraw(225)
        K1mid.Text = hraw(226)
        K1long.Text = hraw(227)
        K1lg.Text = hraw(228)
        K1tb.Text = hraw(229)
        K1notes.Text = hraw(230)
        K1exp.Text = hraw(231)
        K2name.Text = hraw(232)
        K2punt.SelectedItem = hraw(233)
        K2short.Text = hraw(234)
        K2mid.Text = hraw(235)
        K2long.Text = hraw(236)
        K2lg.Text = hraw(237)
        K2tb.Text = hraw(238)
        K2notes.Text = hraw(239)
        K2exp.Text = hraw(240)
        K3name.Text = hraw(241)
        K3punt.SelectedItem = hraw(242)
        K3short.Text = hraw(243)
        K3mid.Text = hraw(244)
        K3long.Text = hraw(245)
        K3lg.Text = hraw(246)
        K3tb.Text = hraw(247)
        K3notes.Text = hraw(248)
        K3exp.Text = hraw(249)
        K4name.Text = hraw(250)
        K4punt.SelectedItem = hraw(251)
        K4short.Text = hraw(252)
        K4mid.Text = hraw(253)
        K4long.Text = hraw(254)
        K4lg.Text = hraw(255)
        K4tb.Text = hraw(256)
        K4notes.Text = hraw(257)
        K4exp.Text = hraw(258)

        K5name.Text = hraw(259)
        K5punt.SelectedItem = hraw(260)
        K5short.Text = hraw(261)
        K5mid.Text = hraw(262)
        K5long.Text = hraw(263)
        K5lg.Text = hraw(264)
        K5tb.Text = hraw(265)
        K5notes.Text = hraw(266)
        K5exp.Text = hraw(267)

        ' DB1 to DB6 use nine slots each, from 268 to 321. Unlike the LB and DL blocks, they also
        ' carry kr and pr.
        DB1name.Text = hraw(268)
        DB1pass.SelectedItem = hraw(269)
        DB1run.SelectedItem = hraw(270)
        DB1blitz.SelectedItem = hraw(271)
        DB1tkl.Text = hraw(272)
        DB1kr.SelectedItem = hraw(273)
        DB1pr.SelectedItem = hraw(274)
        DB1notes.Text = hraw(275)
        DB1exp.Text = hraw(276)
        DB2name.Text = hraw(277)
        DB2pass.SelectedItem = hraw(278)
        DB2run.SelectedItem = hraw(279)
        DB2blitz.SelectedItem = hraw(280)
        DB2tkl.Text = hraw(281)
        DB2kr.SelectedItem = hraw(282)
        DB2pr.SelectedItem = hraw(283)
        DB2notes.Text = hraw(284)
        DB2exp.Text = hraw(285)
        DB3name.Text = hraw(286)
        DB3pass.SelectedItem = hraw(287)
        DB3run.SelectedItem = hraw(288)
        DB3blitz.SelectedItem = hraw(289)
        DB3tkl.Text = hraw(290)
        DB3kr.SelectedItem = hraw(291)
        DB3pr.SelectedItem = hraw(292)
        DB3notes.Text = hraw(293)
        DB3exp.Text = hraw(294)
        DB4name.Text = hraw(295)
        DB4pass.SelectedItem = hraw(296)
        DB4run.SelectedItem = hraw(297)
        DB4blitz.SelectedItem = hraw(298)
        DB4tkl.Text = hraw(299)
        DB4kr.SelectedItem = hraw(300)
        DB4pr.SelectedItem = hraw(301)
        DB4notes.Text = hraw(302)
        DB4exp.Text = hraw(303)
        DB5name.Text = hraw(304)
        DB5pass.SelectedItem = hraw(305)
        DB5run.SelectedItem = hraw(306)
        DB5blitz.SelectedItem = hraw(307)
        DB5tkl.Text = hraw(308)
        DB5kr.SelectedItem = hraw(309)
        DB5pr.SelectedItem = hraw(310)
        DB5notes.Text = hraw(311)
        DB5exp.Text = hraw(312)
        DB6name.Text = hraw(313)
        DB6pass.SelectedItem = hraw(314)
        DB6run.SelectedItem = hraw(315)
        DB6blitz.SelectedItem = hraw(316)
        DB6tkl.Text = hraw(317)
        DB6kr.SelectedItem = hraw(318)
        DB6pr.SelectedItem = hraw(319)
        DB6notes.Text = hraw(320)
        DB6exp.Text = hraw(321)

        ' LB1 to LB6 use seven slots each (name, pass, run, blitz, tkl, notes and exp), from 322
        ' to 363.
        LB1name.Text = hraw(322)
        LB1pass.SelectedItem = hraw(323)
        LB1run.SelectedItem = hraw(324)
        LB1blitz.SelectedItem = hraw(325)
        LB1tkl.Text = hraw(326)
        LB1notes.Text = hraw(327)
        LB1exp.Text = hraw(328)
        LB2name.Text = hraw(329)
        LB2pass.SelectedItem = hraw(330)
        LB2run.SelectedItem = hraw(331)
        LB2blitz.SelectedItem = hraw(332)
        LB2tkl.Text = hraw(333)
        LB2notes.Text = hraw(334)
        LB2exp.Text = hraw(335)
        LB3name.Text = hraw(336)
        LB3pass.SelectedItem = hraw(337)
        LB3run.SelectedItem = hraw(338)
        LB3blitz.SelectedItem = hraw(339)
        LB3tkl.Text = hraw(340)
        LB3notes.Text = hraw(341)
        LB3exp.Text = hraw(342)
        LB4name.Text = hraw(343)
        LB4pass.SelectedItem = hraw(344)
        LB4run.SelectedItem = hraw(345)
        LB4blitz.SelectedItem = hraw(346)
        LB4tkl.Text = hraw(347)
        LB4notes.Text = hraw(348)
        LB4exp.Text = hraw(349)
        LB5name.Text = hraw(350)
        LB5pass.SelectedItem = hraw(351)
        LB5run.SelectedItem = hraw(352)
        LB5blitz.SelectedItem = hraw(353)
        LB5tkl.Text = hraw(354)
        LB5notes.Text = hraw(355)
        LB5exp.Text = hraw(356)
        LB6name.Text = hraw(357)
        LB6pass.SelectedItem = hraw(358)
        LB6run.SelectedItem = hraw(359)
        LB6blitz.SelectedItem = hraw(360)
        LB6tkl.Text = hraw(361)
        LB6notes.Text = hraw(362)
        LB6exp.Text = hraw(363)

        ' DL1 to DL6 repeat the LB layout from 364 to 405. This is the last roster block; the
        ' coaching fields start at 406.
        DL1name.Text = hraw(364)
        DL1pass.SelectedItem = hraw(365)
        DL1run.SelectedItem = hraw(366)
        DL1blitz.SelectedItem = hraw(367)
        DL1tkl.Text = hraw(368)
        DL1notes.Text = hraw(369)
        DL1exp.Text = hraw(370)
        DL2name.Text = hraw(371)
        DL2pass.SelectedItem = hraw(372)
        DL2run.SelectedItem = hraw(373)
        DL2blitz.SelectedItem = hraw(374)
        DL2TKL.Text = hraw(375)
        DL2notes.Text = hraw(376)
        DL2exp.Text = hraw(377)
        DL3name.Text = hraw(378)
        DL3pass.SelectedItem = hraw(379)
        DL3run.SelectedItem = hraw(380)
        DL3blitz.SelectedItem = hraw(381)
        DL3tkl.Text = hraw(382)
        DL3notes.Text = hraw(383)
        DL3exp.Text = hraw(384)
        DL4name.Text = hraw(385)
        DL4pass.SelectedItem = hraw(386)
        DL4run.SelectedItem = hraw(387)
        DL4blitz.SelectedItem = hraw(388)
        DL4tkl.Text = hraw(389)
        DL4notes.Text = hraw(390)
        DL4exp.Text = hraw(391)
        DL5name.Text = hraw(392)
        DL5pass.SelectedItem = hraw(393)
        DL5run.SelectedItem = hraw(394)
        DL5blitz.SelectedItem = hraw(395)
        DL5tkl.Text = hraw(396)
        DL5notes.Text = hraw(397)
        DL5exp.Text = hraw(398)
        DL6name.Text = hraw(399)
        DL6pass.SelectedItem = hraw(400)
        DL6run.SelectedItem = hraw(401)
        DL6blitz.SelectedItem = hraw(402)
        DL6tkl.Text = hraw(403)
        DL6notes.Text = hraw(404)
        DL6exp.Text = hraw(405)


        Coachname.Text = hraw(406)
        ' The offensive style code maps to a list index as 2 minus the value: -2 gives 4, -1 gives
        ' 3, 0 gives 2 and 1 gives 1. Any other text selects index 0, and for 2 that also matches
        ' the same formula.
        Select Case hraw(407)
            Case "-2"
                offpstyle.SelectedIndex = 4
            Case "-1"
                offpstyle.SelectedIndex = 3
            Case "0"
                offpstyle.SelectedIndex = 2
            Case "1"
                offpstyle.SelectedIndex = 1
            Case Else
                offpstyle.SelectedIndex = 0
        End Select

        ' Only the exact text 4-3 selects index 1. Slot 433 is a single fourth defensive starter:
        ' with 4-3 it fills DLstarter4 and hides LBstarter4, otherwise it fills LBstarter4 and
        ' hides DLstarter4. Either way, only one of the two boxes is visible.
        Select Case hraw(408)
            Case "4-3"
                defpstyle.SelectedIndex = 1
                DLstarter4.Text = hraw(433)
                DLstarter4.Visible = True
                LBstarter4.Visible = False
            Case Else
                defpstyle.SelectedIndex = 0
                LBstarter4.Text = hraw(433)
                DLstarter4.Visible = False
                LBstarter4.Visible = True
        End Select
        DLstarter4.Refresh()
        LBstarter4.Refresh()
        ' baseDstarters follows the defense choice by index, so both lists must keep their entries
        ' in the same order.
        baseDstarters.SelectedIndex = defpstyle.SelectedIndex
        ' The blitz text Mid gives index 1 and Low gives index 2. Anything else selects index 0.
        Select Case hraw(409)
            Case "Mid"
                blitzstyle.SelectedIndex = 1
            Case "Low"
                blitzstyle.SelectedIndex = 2
            Case Else
                blitzstyle.SelectedIndex = 0
        End Select
        ' The starters fill slots 410 to 432 in a fixed order, with slot 433 already placed above
        ' according to the formation.
        QBstarter1.Text = hraw(410)
        RBstarter1.Text = hraw(411)
        RBstarter2.Text = hraw(412)
        WRstarter1.Text = hraw(413)
        WRstarter2.Text = hraw(414)
        WRstarter3.Text = hraw(415)
        Pstarter1.Text = hraw(416)
        Kstarter1.Text = hraw(417)
        KOSstarter1.Text = hraw(418)
        KRstarter1.Text = hraw(419)
        KRstarter2.Text = hraw(420)
        PRstarter1.Text = hraw(421)
        PRstarter2.Text = hraw(422)
        DBstarter1.Text = hraw(423)
        DBstarter2.Text = hraw(424)
        DBstarter3.Text = hraw(425)
        DBstarter4.Text = hraw(426)
        LBstarter1.Text = hraw(427)
        LBstarter2.Text = hraw(428)
        LBstarter3.Text = hraw(429)
        DLstarter1.Text = hraw(430)
        DLstarter2.Text = hraw(431)
        DLstarter3.Text = hraw(432)

        CheckBox1.Checked = False
        CheckBox2.Checked = True

        'stadium info
        citynameload.Text = hraw(434)
        ' Slots 434 to 437 go in as plain text: citynameload, Stadiumnameload, Attendance and
        ' Capacity.
        Stadiumnameload.Text = hraw(435)
        Attendance.Text = hraw(436)
        Capacity.Text = hraw(437)
        ' Slot 438 packs the roof type into the January value. Exactly 1000 means a dome and shows
        ' 1000 in JANTedit. Above 2000 means a retractable roof with 2000 added, so 2045 shows 45,
        ' and exactly 2000 counts as open. The text test runs first, so 1000 never reaches CInt,
        ' but any other value must parse as an integer.
        If hraw(438) = "1000" Then
            isadome.Checked = True
            isretractable.Checked = False
            JANTedit.Text = hraw(438)
        ElseIf CInt(hraw(438)) > 2000 Then
            isadome.Checked = False
            isretractable.Checked = True
            JANTedit.Text = CStr(CInt(hraw(438)) - 2000)
        Else
            isadome.Checked = False
            isretractable.Checked = False
            JANTedit.Text = hraw(438)
        End If
        ' Slots 439 to 449 fill FEBTedit through DECTedit. Unlike January, these carry no roof
        ' encoding.
        FEBTedit.Text = hraw(439)
        MARTedit.Text = hraw(440)
        APRTedit.Text = hraw(441)
        MAYTedit.Text = hraw(442)
        JUNTedit.Text = hraw(443)
        JULTedit.Text = hraw(444)
        AUGTedit.Text = hraw(445)
        SEPTedit.Text = hraw(446)
        OCTTedit.Text = hraw(447)
        NOVTedit.Text = hraw(448)
        DECTedit.Text = hraw(449)
        ' A second row of twelve monthly values, JANRedit to DECRedit, comes from slots 450 to 461
        ' as plain text.
        JANRedit.Text = hraw(450)
        FEBRedit.Text = hraw(451)
        MARRedit.Text = hraw(452)
        APRRedit.Text = hraw(453)
        MAYRedit.Text = hraw(454)
        JUNRedit.Text = hraw(455)
        JULRedit.Text = hraw(456)
        AUGRedit.Text = hraw(457)
        SEPRedit.Text = hraw(458)
        OCTRedit.Text = hraw(459)
        NOVRedit.Text = hraw(460)
        DECRedit.Text = hraw(461)
        ' Here any text other than 1 clears the box. This differs from the mob flags, where
        ' unknown text leaves the box untouched.
        If hraw(462) = "1" Then
            windy.Checked = True
        Else
            windy.Checked = False
        End If
        If hraw(463) = "1" Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If

        ' PenPG must match one of its items exactly. TextBox59 and the accent red, green and blue
        ' come from slots 465 to 468.
        PenPG.SelectedItem = hraw(464)
        TextBox59.Text = hraw(465)
        accentR.Text = hraw(466)
        accentG.Text = hraw(467)
        accentB.Text = hraw(468)
        ' Copies Accent's current back color onto accentSTARTERS.
        accentSTARTERS.BackColor = Accent.BackColor

        ' OL1 to OL8 take five slots each from 469 to 508: name, run, pass, notes and exp.
        OL1name.Text = hraw(469)
        ' A name of zero or one character marks an unused slot. Its run and pass codes are not
        ' parsed, both lists go to index 1, and notes and exp are cleared. The slot width stays
        ' five either way.
        If OL1name.Text.Length > 1 Then
            ' The stored codes map to indexes as 1 minus the value: 1 gives 0, 0 gives 1 and -1
            ' gives 2. An index outside the list's range makes SelectedIndex throw, and
            ' non-numeric text makes CInt throw.
            OL1run.SelectedIndex = CInt(hraw(470)) * -1 + 1
            OL1pass.SelectedIndex = CInt(hraw(471)) * -1 + 1
            OL1notes.Text = hraw(472)
            OL1exp.Text = hraw(473)
        Else
            ' Index 1 here is the same index a stored 0 would give.
            OL1run.SelectedIndex = 1
            OL1pass.SelectedIndex = 1
            OL1notes.Text = ""
            OL1exp.Text = ""
        End If
        OL2name.Text = hraw(474)
        If OL2name.Text.Length > 1 Then
            OL2run.SelectedIndex = CInt(hraw(475)) * -1 + 1
            OL2pass.SelectedIndex = CInt(hraw(476)) * -1 + 1
            OL2notes.Text = hraw(477)
            OL2exp.Text = hraw(478)
        Else
            OL2run.SelectedIndex = 1
            OL2pass.SelectedIndex = 1
            OL2notes.Text = ""
            OL2exp.Text = ""
        End If
        OL3name.Text = hraw(479)
        If OL3name.Text.Length > 1 Then
            OL3run.SelectedIndex = CInt(hraw(480)) * -1 + 1
            OL3pass.SelectedIndex = CInt(hraw(481)) * -1 + 1
            OL3notes.Text = hraw(482)
            OL3exp.Text = hraw(483)
        Else
            OL3run.SelectedIndex = 1
            OL3pass.SelectedIndex = 1
            OL3notes.Text = ""
            OL3exp.Text = ""
        End If
        OL4name.Text = hraw(484)
        If OL4name.Text.Length > 1 Then
            OL4run.SelectedIndex = CInt(hraw(485)) * -1 + 1
            OL4pass.SelectedIndex = CInt(hraw(486)) * -1 + 1
            OL4notes.Text = hraw(487)
            OL4exp.Text = hraw(488)
        Else
            OL4run.SelectedIndex = 1
            OL4pass.SelectedIndex = 1
            OL4notes.Text = ""
            OL4exp.Text = ""
        End If
        OL5name.Text = hraw(489)

        If OL5name.Text.Length > 1 Then
            OL5run.SelectedIndex = CInt(hraw(490)) * -1 + 1
            OL5pass.SelectedIndex = CInt(hraw(491)) * -1 + 1
            OL5notes.Text = hraw(492)
            OL5exp.Text = hraw(493)
        Else
            OL5run.SelectedIndex = 1
            OL5pass.SelectedIndex = 1
            OL5notes.Text = ""
            OL5exp.Text = ""
        End If

        OL6name.Text = hraw(494)
        If OL6name.Text.Length > 1 Then
            OL6run.SelectedIndex = CInt(hraw(495)) * -1 + 1
            OL6pass.SelectedIndex = CInt(hraw(496)) * -1 + 1
            OL6notes.Text = hraw(497)
            OL6exp.Text = hraw(498)
        Else
            OL6run.SelectedIndex = 1
            OL6pass.SelectedIndex = 1
            OL6notes.Text = ""
            OL6exp.Text = ""
        End If
        OL7name.Text = hraw(499)
        If OL7name.Text.Length > 1 Then
            OL7run.SelectedIndex = CInt(hraw(500)) * -1 + 1
            OL7pass.SelectedIndex = CInt(hraw(501)) * -1 + 1
            OL7notes.Text = hraw(502)
            OL7exp.Text = hraw(503)
        Else
            OL7run.SelectedIndex = 1
            OL7pass.SelectedIndex = 1
            OL7notes.Text = ""
            OL7exp.Text = ""
        End If
        OL8name.Text = hraw(504)
        If OL8name.Text.Length > 1 Then
            OL8run.SelectedIndex = CInt(hraw(505)) * -1 + 1
            OL8pass.SelectedIndex = CInt(hraw(506)) * -1 + 1
            OL8notes.Text = hraw(507)
            OL8exp.Text = hraw(508)
        Else
            OL8run.SelectedIndex = 1
            OL8pass.SelectedIndex = 1
            OL8notes.Text = ""
            OL8exp.Text = ""
        End If
        ' Slots 509 to 513 fill OLstarter1 through OLstarter5.
        OLstarter1.Text = hraw(509)
        OLstarter2.Text = hraw(510)
        OLstarter3.Text = hraw(511)
        OLstarter4.Text = hraw(512)
        OLstarter5.Text = hraw(513)

        ' Slot 514 is used directly as the Level index, so 0 selects the first entry. Slot 515
        ' must match a SeasonLength item as text.
        Level.SelectedIndex = CInt(hraw(514))
        SeasonLength.SelectedItem = hraw(515)
        ' CalcRatings is the last step, called only after every control above, including both
        ' helmets and the OL rows, has been set.
        CalcRatings()
    End Sub
End Class
