' Checks a stadium form's monthly temperatures and rainfall, capacity, city name and stadium name,
' then writes them into a team file the user picks while keeping that file's other fields. One
' click handler runs in a fixed order: it stops at the first bad field, clamps temperatures,
' zeroes the weather for a dome and builds a stadium type code. It then asks for confirmation,
' reads the team file and splits it into the comma-separated array hraw, asks again and rewrites
' the whole file. Indices 434, 435, 437 and 438 through 462 take form values, and every other
' index up to 515 is written back from hraw unchanged.
Partial Public Class StadiumEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is written until every check passes and the user answers Yes to both prompts, so any
    ''' early Exit Sub leaves the team file untouched.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Dim result As Integer
        Dim firststop As Boolean = True
        Dim utilityreturn As Integer = 0

        ' The checks run in this order: each month's temperature then its rainfall, January to
        ' December, then capacity, then the names. Only the first failing field is reported.
        ' IsNumeric accepts signed and decimal text, so "-3" and "12.5" both pass here.
        If IsNumeric(JANTedit.Text) = False Then
            result = MsgBox("The January median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(JANRedit.Text) = False Then
            result = MsgBox("The January rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(FEBTedit.Text) = False Then
            result = MsgBox("The February median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(FEBRedit.Text) = False Then
            result = MsgBox("The February rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(MARTedit.Text) = False Then
            result = MsgBox("The March median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(MARRedit.Text) = False Then
            result = MsgBox("The March rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(APRTedit.Text) = False Then
            result = MsgBox("The April median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(APRRedit.Text) = False Then
            result = MsgBox("The April rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(MAYTedit.Text) = False Then
            result = MsgBox("The May median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(MAYRedit.Text) = False Then
            result = MsgBox("The May rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(JUNTedit.Text) = False Then
            result = MsgBox("The June median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(JUNRedit.Text) = False Then
            result = MsgBox("The June rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(JULTedit.Text) = False Then
            result = MsgBox("The July median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(JULRedit.Text) = False Then
            result = MsgBox("The July rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(AUGTedit.Text) = False Then
            result = MsgBox("The August median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(AUGRedit.Text) = False Then
            result = MsgBox("The August rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(SEPTedit.Text) = False Then
            result = MsgBox("The September median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(SEPRedit.Text) = False Then
            result = MsgBox("The September rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(OCTTedit.Text) = False Then
            result = MsgBox("The October median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(OCTRedit.Text) = False Then
            result = MsgBox("The October rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(NOVTedit.Text) = False Then
            result = MsgBox("The November median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(NOVRedit.Text) = False Then
            result = MsgBox("The November rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(DECTedit.Text) = False Then
            result = MsgBox("The December median temperature is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(DECRedit.Text) = False Then
            result = MsgBox("The December rainfall average is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf IsNumeric(capacityload.Text) = False Then
            result = MsgBox("The stadium capacity is not a number.", , "PELNORIX Football")
            Exit Sub
        ElseIf Stadiumnameload.Text = "" Or Stadiumnameload.Text = " " Or Stadiumnameload.Text = "  " Then
            result = MsgBox("The stadium name is blank", , "PELNORIX Football")
            Exit Sub
        ElseIf citynameload.Text = "" Or citynameload.Text = " " Or citynameload.Text = "  " Then
            result = MsgBox("The city name is blank.", , "PELNORIX Football")
            Exit Sub
        ElseIf citynameload.Text.Contains(",") Or Stadiumnameload.Text.Contains(",") Then
            result = MsgBox("The city and stadium names cannot contain a comma.", , "PELNORIX Football")
            Exit Sub
        End If

        ' Each monthly temperature is kept within -80 to 130. For example, "150" becomes "130" and
        ' "-95" becomes "-80". Text already in range is left as typed, so "45.5" stays "45.5" in
        ' the file even though CInt rounds it to 46 for the comparison.
        If CInt(JANTedit.Text) > 130 Then
            JANTedit.Text = 130
        ElseIf CInt(JANTedit.Text) < -80 Then
            JANTedit.Text = -80
        End If

        If CInt(FEBTedit.Text) > 130 Then
            FEBTedit.Text = 130
        ElseIf CInt(FEBTedit.Text) < -80 Then
            FEBTedit.Text = -80
        End If

        If CInt(MARTedit.Text) > 130 Then
            MARTedit.Text = 130
        ElseIf CInt(MARTedit.Text) < -80 Then
            MARTedit.Text = -80
        End If

        If CInt(APRTedit.Text) > 130 Then
            APRTedit.Text = 130
        ElseIf CInt(APRTedit.Text) < -80 Then
            APRTedit.Text = -80
        End If

        If CInt(MAYTedit.Text) > 130 Then
            MAYTedit.Text = 130
        ElseIf CInt(MAYTedit.Text) < -80 Then
            MAYTedit.Text = -80
        End If

        If CInt(JUNTedit.Text) > 130 Then
            JUNTedit.Text = 130
        ElseIf CInt(JUNTedit.Text) < -80 Then
            JUNTedit.Text = -80
        End If

        If CInt(JULTedit.Text) > 130 Then
            JULTedit.Text = 130
        ElseIf CInt(JULTedit.Text) < -80 Then
            JULTedit.Text = -80
        End If

        If CInt(AUGTedit.Text) > 130 Then
            AUGTedit.Text = 130
        ElseIf CInt(AUGTedit.Text) < -80 Then
            AUGTedit.Text = -80
        End If

        If CInt(SEPTedit.Text) > 130 Then
            SEPTedit.Text = 130
        ElseIf CInt(SEPTedit.Text) < -80 Then
            SEPTedit.Text = -80
        End If

        If CInt(OCTTedit.Text) > 130 Then
            OCTTedit.Text = 130
        ElseIf CInt(OCTTedit.Text) < -80 Then
            OCTTedit.Text = -80
        End If

        If CInt(NOVTedit.Text) > 130 Then
            NOVTedit.Text = 130
        ElseIf CInt(NOVTedit.Text) < -80 Then
            NOVTedit.Text = -80
        End If

        If CInt(DECTedit.Text) > 130 Then
            DECTedit.Text = 130
        ElseIf CInt(DECTedit.Text) < -80 Then
            DECTedit.Text = -80
        End If

        ' A dome ignores outdoor weather, so all twelve temperatures and rainfalls are set to 0
        ' and wind goes to the first choice. This runs after clamping and changes the form's own
        ' boxes, so the user sees the zeros after saving.
        If isadome.Checked = True Then
            JANTedit.Text = 0
            JANRedit.Text = 0
            FEBTedit.Text = 0
            FEBRedit.Text = 0
            MARTedit.Text = 0
            MARRedit.Text = 0
            APRTedit.Text = 0
            APRRedit.Text = 0
            MAYTedit.Text = 0
            MAYRedit.Text = 0
            JUNTedit.Text = 0
            JUNRedit.Text = 0
            JULTedit.Text = 0
            JULRedit.Text = 0
            AUGTedit.Text = 0
            AUGRedit.Text = 0
            SEPTedit.Text = 0
            SEPRedit.Text = 0
            OCTTedit.Text = 0
            OCTRedit.Text = 0
            NOVTedit.Text = 0
            NOVRedit.Text = 0
            DECTedit.Text = 0
            DECRedit.Text = 0
            windSpeedBox.SelectedIndex = 0
        End If

        ' The stadium type code is written in the slot where January's temperature would go (index
        ' 438), so one number carries both the roof kind and, for open or retractable stadiums,
        ' January's temperature.
        Dim stadiumtype As Int32 = 0
        Dim secondstadiumtype As Int32 = 0

        ' Examples: a dome gives 1000; a retractable roof with January "45" gives 2045; an open
        ' stadium with January "-10" gives -10. CInt rounds decimal text, so January "45.5" on a
        ' retractable roof gives 2046.
        If isadome.Checked = True Then
            stadiumtype = 1000
        ElseIf isretractable.Checked = True Then
            stadiumtype = 2000 + CInt(JANTedit.Text)
        Else
            stadiumtype = CInt(JANTedit.Text)
        End If


        ' This first prompt comes before the file dialog. Any answer other than Yes skips the rest
        ' of the handler.
        result = MsgBox("This should only be done if you are finished making/editing a stadium, as it will irreversably overwrite a team's existing city, stadium, and weather info." & Environment.NewLine & Environment.NewLine & "Are you sure you want to perform this action?", MsgBoxStyle.YesNo, "PELNORIX Football")

        If result = vbYes Then
            Dim sdrstadium As String = ""
            OpenFileDialog1.Title = "Please Select a Team to Replace their Stadium"
            ' Clearing FileName first means a cancelled dialog leaves it empty, so the File.Exists
            ' test below fails and the handler exits without writing.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"

            ' The dialog's result is not read; cancellation is detected only through the empty
            ' FileName.
            OpenFileDialog1.ShowDialog()

            Dim readEntireFile As String = OpenFileDialog1.FileName

            If System.IO.File.Exists(readEntireFile) Then
                Dim Extension As String = System.IO.Path.GetExtension(readEntireFile)
                ' The extension comparison ignores case.
                If String.Equals(Extension, ".pelnorix", StringComparison.OrdinalIgnoreCase) Then

                    ' ReadLine drops the line breaks and the lines are joined with nothing between
                    ' them. This still keeps fields apart because every line in the layout written
                    ' below ends with a comma: "a,b," joined with "c," gives "a,b,c,".
                    Dim sr As New System.IO.StreamReader(readEntireFile)
                    If System.IO.File.Exists(readEntireFile) Then
                        Do While sr.Peek <> -1
                            sdrstadium += sr.ReadLine
                        Loop
                        ' The reader must be closed before the StreamWriter below opens the same
                        ' path for writing.
                        sr.Close()
                    Else
                        MsgBox("File Does Not Exist")
                    End If

                    ' Splitting the joined text gives field positions that do not depend on how
                    ' values were grouped into lines. The trailing comma on the last line leaves
                    ' an empty final element.
                    hraw = sdrstadium.Split(CType(",", Char))
                    Dim spl As Int32
                    For spl = 0 To UBound(hraw)
                    Next spl

                End If
            Else
                Exit Sub
            End If

            ' Field 0 of the record names the team in this second and final prompt. A No answer
            ' ends the handler with the file unchanged.
            result = MsgBox("Last chance.  Are you 100% sure that you want to overwrite the city, stadium, and weather information for the " & hraw(0) & "?", MsgBoxStyle.YesNo, "PELNORIX Football")

            If result = vbYes Then

                ' StreamWriter with only a path replaces the file's contents. The writes that
                ' follow index hraw directly up to 515, so the record read above must hold at
                ' least 516 fields.
                Dim TW As New System.IO.StreamWriter(OpenFileDialog1.FileName)
                ' Indices 0 through 433 are copied back unchanged. Because reading joins lines
                ' without separators, only the comma after each value keeps later indices in
                ' place; the grouping per line does not affect them.
                TW.WriteLine(hraw(0) & "," & hraw(1) & "," & hraw(2) & "," & hraw(3) & "," & hraw(4) & "," & hraw(5) & "," & hraw(6) & ",")
                TW.WriteLine(hraw(7) & "," & hraw(8) & "," & hraw(9) & "," & hraw(10) & "," & hraw(11) & "," & hraw(12) & ",")
                TW.WriteLine(hraw(13) & "," & hraw(14) & "," & hraw(15) & "," & hraw(16) & "," & hraw(17) & "," & hraw(18) & ",")
                TW.WriteLine(hraw(19) & "," & hraw(20) & "," & hraw(21) & "," & hraw(22) & "," & hraw(23) & "," & hraw(24) & ",")
                TW.WriteLine(hraw(25) & "," & hraw(26) & "," & hraw(27) & ",")
                TW.WriteLine(hraw(28) & "," & hraw(29) & "," & hraw(30) & "," & hraw(31) & "," & hraw(32) & "," & hraw(33) & "," & hraw(34) & "," & hraw(35) & ",")
                TW.WriteLine(hraw(36) & "," & hraw(37) & "," & hraw(38) & "," & hraw(39) & "," & hraw(40) & "," & hraw(41) & "," & hraw(42) & "," & hraw(43) & ",")
                TW.WriteLine(hraw(44) & "," & hraw(45) & "," & hraw(46) & "," & hraw(47) & "," & hraw(48) & "," & hraw(49) & "," & hraw(50) & "," & hraw(51) & ",")
                TW.WriteLine(hraw(52) & "," & hraw(53) & "," & hraw(54) & "," & hraw(55) & "," & hraw(56) & "," & hraw(57) & "," & hraw(58) & "," & hraw(59) & ",")
                TW.WriteLine(hraw(60) & "," & hraw(61) & "," & hraw(62) & "," & hraw(63) & "," & hraw(64) & "," & hraw(65) & "," & hraw(66) & "," & hraw(67) & "," & hraw(68) & "," & hraw(69) & "," & hraw(70) & ",")
                TW.WriteLine(hraw(71) & "," & hraw(72) & "," & hraw(73) & "," & hraw(74) & "," & hraw(75) & "," & hraw(76) & "," & hraw(77) & "," & hraw(78) & "," & hraw(79) & "," & hraw(80) & "," & hraw(81) & ",")
                TW.WriteLine(hraw(82) & "," & hraw(83) & "," & hraw(84) & "," & hraw(85) & "," & hraw(86) & "," & hraw(87) & "," & hraw(88) & "," & hraw(89) & "," & hraw(90) & "," & hraw(91) & "," & hraw(92) & ",")
                TW.WriteLine(hraw(93) & "," & hraw(94) & "," & hraw(95) & "," & hraw(96) & "," & hraw(97) & "," & hraw(98) & "," & hraw(99) & "," & hraw(100) & "," & hraw(101) & "," & hraw(102) & "," & hraw(103) & ",")
                TW.WriteLine(hraw(104) & "," & hraw(105) & "," & hraw(106) & "," & hraw(107) & "," & hraw(108) & "," & hraw(109) & "," & hraw(110) & "," & hraw(111) & "," & hraw(112) & "," & hraw(113) & "," & hraw(114) & ",")
                TW.WriteLine(hraw(115) & "," & hraw(116) & "," & hraw(117) & "," & hraw(118) & "," & hraw(119) & "," & hraw(120) & "," & hraw(121) & "," & hraw(122) & "," & hraw(123) & "," & hraw(124) & "," & hraw(125) & ",")
                TW.WriteLine(hraw(126) & "," & hraw(127) & "," & hraw(128) & "," & hraw(129) & "," & hraw(130) & "," & hraw(131) & "," & hraw(132) & "," & hraw(133) & "," & hraw(134) & "," & hraw(135) & "," & hraw(136) & ",")
                TW.WriteLine(hraw(137) & "," & hraw(138) & "," & hraw(139) & "," & hraw(140) & "," & hraw(141) & "," & hraw(142) & "," & hraw(143) & "," & hraw(144) & "," & hraw(145) & "," & hraw(146) & "," & hraw(147) & ",")
                TW.WriteLine(hraw(148) & "," & hraw(149) & "," & hraw(150) & "," & hraw(151) & "," & hraw(152) & "," & hraw(153) & "," & hraw(154) & "," & hraw(155) & "," & hraw(156) & "," & hraw(157) & "," & hraw(158) & ",")
                TW.WriteLine(hraw(159) & "," & hraw(160) & "," & hraw(161) & "," & hraw(162) & "," & hraw(163) & "," & hraw(164) & "," & hraw(165) & "," & hraw(166) & "," & hraw(167) & "," & hraw(168) & "," & hraw(169) & ",")
                TW.WriteLine(hraw(170) & "," & hraw(171) & "," & hraw(172) & "," & hraw(173) & "," & hraw(174) & "," & hraw(175) & "," & hraw(176) & "," & hraw(177) & "," & hraw(178) & "," & hraw(179) & "," & hraw(180) & ",")
                TW.WriteLine(hraw(181) & "," & hraw(182) & "," & hraw(183) & "," & hraw(184) & "," & hraw(185) & "," & hraw(186) & "," & hraw(187) & "," & hraw(188) & "," & hraw(189) & "," & hraw(190) & "," & hraw(191) & ",")
                TW.WriteLine(hraw(192) & "," & hraw(193) & "," & hraw(194) & "," & hraw(195) & "," & hraw(196) & "," & hraw(197) & "," & hraw(198) & "," & hraw(199) & "," & hraw(200) & "," & hraw(201) & "," & hraw(202) & ",")
                TW.WriteLine(hraw(203) & "," & hraw(204) & "," & hraw(205) & "," & hraw(206) & "," & hraw(207) & ",")
                TW.WriteLine(hraw(208) & "," & hraw(209) & "," & hraw(210) & "," & hraw(211) & "," & hraw(212) & ",")
                TW.WriteLine(hraw(213) & "," & hraw(214) & "," & hraw(215) & "," & hraw(216) & "," & hraw(217) & ",")
                TW.WriteLine(hraw(218) & "," & hraw(219) & "," & hraw(220) & "," & hraw(221) & "," & hraw(222) & ",")
                TW.WriteLine(hraw(223) & "," & hraw(224) & "," & hraw(225) & "," & hraw(226) & "," & hraw(227) & "," & hraw(228) & "," & hraw(229) & "," & hraw(230) & "," & hraw(231) & ",")
                TW.WriteLine(hraw(232) & "," & hraw(233) & "," & hraw(234) & "," & hraw(235) & "," & hraw(236) & "," & hraw(237) & "," & hraw(238) & "," & hraw(239) & "," & hraw(240) & ",")
                TW.WriteLine(hraw(241) & "," & hraw(242) & "," & hraw(243) & "," & hraw(244) & "," & hraw(245) & "," & hraw(246) & "," & hraw(247) & "," & hraw(248) & "," & hraw(249) & ",")
                TW.WriteLine(hraw(250) & "," & hraw(251) & "," & hraw(252) & "," & hraw(253) & "," & hraw(254) & "," & hraw(255) & "," & hraw(256) & "," & hraw(257) & "," & hraw(258) & ",")
                TW.WriteLine(hraw(259) & "," & hraw(260) & "," & hraw(261) & "," & hraw(262) & "," & hraw(263) & "," & hraw(264) & "," & hraw(265) & "," & hraw(266) & "," & hraw(267) & ",")
                TW.WriteLine(hraw(268) & "," & hraw(269) & "," & hraw(270) & "," & hraw(271) & "," & hraw(272) & "," & hraw(273) & "," & hraw(274) & "," & hraw(275) & "," & hraw(276) & ",")
                TW.WriteLine(hraw(277) & "," & hraw(278) & "," & hraw(279) & "," & hraw(280) & "," & hraw(281) & "," & hraw(282) & "," & hraw(283) & "," & hraw(284) & "," & hraw(285) & ",")
                TW.WriteLine(hraw(286) & "," & hraw(287) & "," & hraw(288) & "," & hraw(289) & "," & hraw(290) & "," & hraw(291) & "," & hraw(292) & "," & hraw(293) & "," & hraw(294) & ",")
                TW.WriteLine(hraw(295) & "," & hraw(296) & "," & hraw(297) & "," & hraw(298) & "," & hraw(299) & "," & hraw(300) & "," & hraw(301) & "," & hraw(302) & "," & hraw(303) & ",")
                TW.WriteLine(hraw(304) & "," & hraw(305) & "," & hraw(306) & "," & hraw(307) & "," & hraw(308) & "," & hraw(309) & "," & hraw(310) & "," & hraw(311) & "," & hraw(312) & ",")
                TW.WriteLine(hraw(313) & "," & hraw(314) & "," & hraw(315) & "," & hraw(316) & "," & hraw(317) & "," & hraw(318) & "," & hraw(319) & "," & hraw(320) & "," & hraw(321) & ",")
                TW.WriteLine(hraw(322) & "," & hraw(323) & "," & hraw(324) & "," & hraw(325) & "," & hraw(326) & "," & hraw(327) & "," & hraw(328) & ",")
                TW.WriteLine(hraw(329) & "," & hraw(330) & "," & hraw(331) & "," & hraw(332) & "," & hraw(333) & "," & hraw(334) & "," & hraw(335) & ",")
                TW.WriteLine(hraw(336) & "," & hraw(337) & "," & hraw(338) & "," & hraw(339) & "," & hraw(340) & "," & hraw(341) & "," & hraw(342) & ",")
                TW.WriteLine(hraw(343) & "," & hraw(344) & "," & hraw(345) & "," & hraw(346) & "," & hraw(347) & "," & hraw(348) & "," & hraw(349) & ",")
                TW.WriteLine(hraw(350) & "," & hraw(351) & "," & hraw(352) & "," & hraw(353) & "," & hraw(354) & "," & hraw(355) & "," & hraw(356) & ",")
                TW.WriteLine(hraw(357) & "," & hraw(358) & "," & hraw(359) & "," & hraw(360) & "," & hraw(361) & "," & hraw(362) & "," & hraw(363) & ",")
                TW.WriteLine(hraw(364) & "," & hraw(365) & "," & hraw(366) & "," & hraw(367) & "," & hraw(368) & "," & hraw(369) & "," & hraw(370) & ",")
                TW.WriteLine(hraw(371) & "," & hraw(372) & "," & hraw(373) & "," & hraw(374) & "," & hraw(375) & "," & hraw(376) & "," & hraw(377) & ",")
                TW.WriteLine(hraw(378) & "," & hraw(379) & "," & hraw(380) & "," & hraw(381) & "," & hraw(382) & "," & hraw(383) & "," & hraw(384) & ",")
                TW.WriteLine(hraw(385) & "," & hraw(386) & "," & hraw(387) & "," & hraw(388) & "," & hraw(389) & "," & hraw(390) & "," & hraw(391) & ",")
                TW.WriteLine(hraw(392) & "," & hraw(393) & "," & hraw(394) & "," & hraw(395) & "," & hraw(396) & "," & hraw(397) & "," & hraw(398) & ",")
                TW.WriteLine(hraw(399) & "," & hraw(400) & "," & hraw(401) & "," & hraw(402) & "," & hraw(403) & "," & hraw(404) & "," & hraw(405) & ",")
                TW.WriteLine(hraw(406) & "," & hraw(407) & "," & hraw(408) & "," & hraw(409) & ",")
                TW.WriteLine(hraw(410) & "," & hraw(411) & "," & hraw(412) & "," & hraw(413) & "," & hraw(414) & "," & hraw(415) & ",")
                TW.WriteLine(hraw(416) & "," & hraw(417) & "," & hraw(418) & "," & hraw(419) & "," & hraw(420) & "," & hraw(421) & "," & hraw(422) & ",")
                TW.WriteLine(hraw(423) & "," & hraw(424) & "," & hraw(425) & "," & hraw(426) & "," & hraw(427) & "," & hraw(428) & "," & hraw(429) & "," & hraw(430) & "," & hraw(431) & "," & hraw(432) & "," & hraw(433) & ",")
                ' The city name goes to index 434, the stadium name to 435, index 436 keeps its
                ' old value, and capacity goes to 437 as typed, so "65000" is stored as that text.
                TW.WriteLine(citynameload.Text & "," & Stadiumnameload.Text & "," & hraw(436) & "," & capacityload.Text & ",")
                ' Index 438 holds the stadium type code instead of January's temperature, and
                ' February through December follow at 439 to 449. A retractable stadium with
                ' January 45 writes "2045," first.
                TW.WriteLine(stadiumtype & "," & FEBTedit.Text & "," & MARTedit.Text & "," & APRTedit.Text & "," & MAYTedit.Text & "," & JUNTedit.Text & "," & JULTedit.Text & "," & AUGTedit.Text & "," & SEPTedit.Text & "," & OCTTedit.Text & "," & NOVTedit.Text & "," & DECTedit.Text & ",")
                ' January to December rainfall fills indices 450 to 461. Rainfall is never
                ' clamped, so any numeric text is written as entered, or as 0 for a dome.
                TW.WriteLine(JANRedit.Text & "," & FEBRedit.Text & "," & MARRedit.Text & "," & APRRedit.Text & "," & MAYRedit.Text & "," & JUNRedit.Text & "," & JULRedit.Text & "," & AUGRedit.Text & "," & SEPRedit.Text & "," & OCTRedit.Text & "," & NOVRedit.Text & "," & DECRedit.Text & ",")
                ' The wind choice is stored as its list position at index 462, and indices 463 to
                ' 465 are kept from the old record.
                TW.WriteLine(windSpeedBox.SelectedIndex & "," & hraw(463) & "," & hraw(464) & "," & hraw(465) & ",")
                ' Indices 466 to 515 are copied back unchanged, and the final line pads the record
                ' with empty fields that a later split turns into empty strings.
                TW.WriteLine(hraw(466) & "," & hraw(467) & "," & hraw(468) & ",")
                TW.WriteLine(hraw(469) & "," & hraw(470) & "," & hraw(471) & "," & hraw(472) & "," & hraw(473) & ",")
                TW.WriteLine(hraw(474) & "," & hraw(475) & "," & hraw(476) & "," & hraw(477) & "," & hraw(478) & ",")
                TW.WriteLine(hraw(479) & "," & hraw(480) & "," & hraw(481) & "," & hraw(482) & "," & hraw(483) & ",")
                TW.WriteLine(hraw(484) & "," & hraw(485) & "," & hraw(486) & "," & hraw(487) & "," & hraw(488) & ",")
                TW.WriteLine(hraw(489) & "," & hraw(490) & "," & hraw(491) & "," & hraw(492) & "," & hraw(493) & ",")
                TW.WriteLine(hraw(494) & "," & hraw(495) & "," & hraw(496) & "," & hraw(497) & "," & hraw(498) & ",")
                TW.WriteLine(hraw(499) & "," & hraw(500) & "," & hraw(501) & "," & hraw(502) & "," & hraw(503) & ",")
                TW.WriteLine(hraw(504) & "," & hraw(505) & "," & hraw(506) & "," & hraw(507) & "," & hraw(508) & ",")
                TW.WriteLine(hraw(509) & "," & hraw(510) & "," & hraw(511) & "," & hraw(512) & "," & hraw(513) & ",")
                TW.WriteLine(hraw(514) & "," & hraw(515) & ",,,,,,,,,,,")
                ' Closing the writer flushes the buffered lines; until then the file on disk may
                ' be incomplete.
                TW.Close()

                ' Only the team file has changed at this point. The message points the user to
                ' other commands for keeping the stadium itself in the list of neutral sites.
                result = MsgBox("The team file has been saved with the new city, stadium, and weather information." & Environment.NewLine & Environment.NewLine & "To save the stadium for future use as a neutral site, click 'SAVE CHANGES' to overwrite an old stadium, or 'SAVE AS NEW' to add the stadium to the greater list.", , "PELNORIX Football")

            End If

        End If
    End Sub

End Class
