' Saves one side of the trade screen back to a team file, then reloads that file into the same
' side so the roster on screen matches what was written. The click handler reads the starter picks
' from the starter-panel controls. It copies every other field from that side's raw field array:
' vraw for the visiting side when saveisV is True, hraw for the home side otherwise. It writes the
' fields as comma-terminated lines, closes the writer, reads the file back, splits it on commas
' into the same array, and rebuilds the side's colours, level caption, grid and trade cards. The
' other side's trade cards are cleared, and the trade button appears only once both sides show a
' loaded team.
Option Strict Off
Option Explicit On
Partial Public Class PlayerTrader
	Inherits System.Windows.Forms.Form
#Region "Save / Title buttons"
	''' <summary>
	''' Both branches run the same sequence and differ only in which array, suggested file name and
	''' controls they touch: gather starters, show the dialog, write, close, reread, repaint.
	''' Cancelling the dialog leaves everything unchanged, including the starter panel's visibility.
	''' The file is rebuilt from the in-memory array, not copied, so the array must already hold at
	''' least 516 elements; the writes read indexes up to 515.
	''' </summary>
	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		'VARIABLES
		Dim oneword As String = ""
		Dim twowords As String = ""
		Dim threewords As String = ""
		Dim fourwords As String = ""
		Dim fivewords As String = ""
		Dim sixwords As String = ""
		' mOL1 to mOL5 hold the five line starters. They are written together on their own line
		' near the end of the file, not with the other starters.
		Dim mOL1 As String = ""
		Dim mOL2 As String = ""
		Dim mOL3 As String = ""
		Dim mOL4 As String = ""
		Dim mOL5 As String = ""
		' The numbered slot variables are written in their own fixed order by the WriteLine calls,
		' so the number in a name does not give its position in the file.
		Dim sevenwords As String = ""
		Dim eightwords As String = ""
		Dim ninewords As String = ""
		Dim tenwords As String = ""
		Dim elevenwords As String = ""
		Dim twelvewords As String = ""
		Dim thirteenwords As String = ""
		Dim fourteenwords As String = ""
		Dim fifteenwords As String = ""
		Dim sixteenwords As String = ""
		Dim seventeenwords As String = ""
		Dim eighteenwords As String = ""
		Dim nineteenwords As String = ""
		Dim twentywords As String = ""
		Dim twentyonewords As String = ""
		Dim twentytwowords As String = ""
		Dim twentythreewords As String = ""
		' twentyfourwords is the last defensive slot; whether it takes the fourth linebacker or
		' the fourth lineman is decided by the base defence chosen below.
		Dim twentyfourwords As String = ""
		' baseD is written in place of field 408 and is only ever "3-4" or "4-3".
		Dim baseD As String = ""

		'ESTABLISH starters
		If QBstarter1.Text <> "(none)" Then oneword = QBstarter1.Text
		' Each picker's text is compared with "(none)" exactly; any other text is copied as the
		' starter's name.
		If RBstarter1.Text <> "(none)" Then twowords = RBstarter1.Text
		If RBstarter2.Text <> "(none)" Then threewords = RBstarter2.Text
		' The order of these assignments does not matter, because the file order is fixed later.
		' There, for example, the punter slot (twelvewords) is written before the kicker slot
		' (elevenwords).
		If KRstarter1.Text <> "(none)" Then fourteenwords = KRstarter1.Text
		If KRstarter2.Text <> "(none)" Then fifteenwords = KRstarter2.Text
		If PRstarter1.Text <> "(none)" Then sixteenwords = PRstarter1.Text
		If PRstarter2.Text <> "(none)" Then seventeenwords = PRstarter2.Text
		If WRstarter1.Text <> "(none)" Then fourwords = WRstarter1.Text
		If WRstarter2.Text <> "(none)" Then fivewords = WRstarter2.Text
		If WRstarter3.Text <> "(none)" Then sixwords = WRstarter3.Text
		If OLstarter1.Text <> "(none)" Then mOL1 = OLstarter1.Text
		If OLstarter2.Text <> "(none)" Then mOL2 = OLstarter2.Text
		If OLstarter3.Text <> "(none)" Then mOL3 = OLstarter3.Text
		If OLstarter4.Text <> "(none)" Then mOL4 = OLstarter4.Text
		If OLstarter5.Text <> "(none)" Then mOL5 = OLstarter5.Text
		If Kstarter1.Text <> "(none)" Then elevenwords = Kstarter1.Text
		If Pstarter1.Text <> "(none)" Then twelvewords = Pstarter1.Text
		If KOSstarter1.Text <> "(none)" Then thirteenwords = KOSstarter1.Text
		If DBstarter1.Text <> "(none)" Then sevenwords = DBstarter1.Text
		If DBstarter2.Text <> "(none)" Then eightwords = DBstarter2.Text
		If DBstarter3.Text <> "(none)" Then ninewords = DBstarter3.Text
		If DBstarter4.Text <> "(none)" Then tenwords = DBstarter4.Text
		If LBstarter1.Text <> "(none)" Then eighteenwords = LBstarter1.Text
		If LBstarter2.Text <> "(none)" Then nineteenwords = LBstarter2.Text
		If LBstarter3.Text <> "(none)" Then twentywords = LBstarter3.Text
		If DLstarter1.Text <> "(none)" Then twentyonewords = DLstarter1.Text
		If DLstarter2.Text <> "(none)" Then twentytwowords = DLstarter2.Text
		If DLstarter3.Text <> "(none)" Then twentythreewords = DLstarter3.Text
		' Only index 0 means 3-4. Any other index, including -1 when nothing is selected, gives
		' 4-3. Example: SelectedIndex 1 sets baseD to "4-3", puts DLstarter4 in the last slot and
		' ignores LBstarter4.
		If baseDstarters.SelectedIndex = 0 Then
			' In a 3-4 base the fourth linebacker fills the last defensive slot.
			baseD = "3-4"
			If LBstarter4.Text <> "(none)" Then twentyfourwords = LBstarter4.Text
		Else
			' In a 4-3 base the fourth lineman fills the last defensive slot instead.
			baseD = "4-3"
			If DLstarter4.Text <> "(none)" Then twentyfourwords = DLstarter4.Text
		End If

		'SAVE HOME or AWAY ACCORDING TO BUTTON
		Dim SaveFileDialog1 As New SaveFileDialog()
		' The dialog is created fresh on each click, and its filter lists only .pelnorix files. A
		' name typed with another extension is written as given, which is why the visiting branch
		' checks the extension before reloading.
		SaveFileDialog1.Filter = "PELNORIX Team files (*.pelnorix)|*.pelnorix"
		'VISITING
		If saveisV = True Then
			' The suggested name comes from vTraderSafeName, which the user may change in the
			' dialog.
			SaveFileDialog1.FileName = vTraderSafeName
			SaveFileDialog1.FilterIndex = 2
			' RestoreDirectory puts the process's current directory back after the dialog closes,
			' so browsing to another folder does not change where later relative paths resolve.
			SaveFileDialog1.RestoreDirectory = True

			' The write, the reload and the saved message all run only when the user confirms;
			' Cancel writes nothing and leaves the screen unchanged.
			If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
				'SAVE TEAM (aka WRITE TO FILE)
				Using oWrite As New System.IO.StreamWriter(SaveFileDialog1.FileName)
				' Every line ends with a comma because the reload joins lines with ReadLine, which
				' drops line breaks. Without the trailing comma, the last field of one line would
				' fuse with the first field of the next and shift every later index. Example:
				' "a,b," + "c," splits into a, b, c, "", while "a,b" + "c," would give a, bc, "".
				oWrite.WriteLine(vraw(0) + "," + vraw(1) + "," + vraw(2) + "," + vraw(3) + "," + vraw(4) + "," + vraw(5) + "," + vraw(6) + ",")
				oWrite.WriteLine(vraw(7) + "," + vraw(8) + "," + vraw(9) + "," + vraw(10) + "," + vraw(11) + "," + vraw(12) + ",")
				oWrite.WriteLine(vraw(13) + "," + vraw(14) + "," + vraw(15) + "," + vraw(16) + "," + vraw(17) + "," + vraw(18) + ",")
				oWrite.WriteLine(vraw(19) + "," + vraw(20) + "," + vraw(21) + "," + vraw(22) + "," + vraw(23) + "," + vraw(24) + ",")
				oWrite.WriteLine(vraw(25) + "," + vraw(26) + "," + vraw(27) + ",")
				' Line lengths vary (7, 6, 8, 11, 9, 5 fields and so on), but the reload discards
				' line breaks. Only the overall sequence of fields decides each field's index
				' there.
				oWrite.WriteLine(vraw(28) + "," + vraw(29) + "," + vraw(30) + "," + vraw(31) + "," + vraw(32) + "," + vraw(33) + "," + vraw(34) + "," + vraw(35) + ",")
				oWrite.WriteLine(vraw(36) + "," + vraw(37) + "," + vraw(38) + "," + vraw(39) + "," + vraw(40) + "," + vraw(41) + "," + vraw(42) + "," + vraw(43) + ",")
				oWrite.WriteLine(vraw(44) + "," + vraw(45) + "," + vraw(46) + "," + vraw(47) + "," + vraw(48) + "," + vraw(49) + "," + vraw(50) + "," + vraw(51) + ",")
				oWrite.WriteLine(vraw(52) + "," + vraw(53) + "," + vraw(54) + "," + vraw(55) + "," + vraw(56) + "," + vraw(57) + "," + vraw(58) + "," + vraw(59) + ",")
				oWrite.WriteLine(vraw(60) + "," + vraw(61) + "," + vraw(62) + "," + vraw(63) + "," + vraw(64) + "," + vraw(65) + "," + vraw(66) + "," + vraw(67) + "," + vraw(68) + "," + vraw(69) + "," + vraw(70) + ",")
				oWrite.WriteLine(vraw(71) + "," + vraw(72) + "," + vraw(73) + "," + vraw(74) + "," + vraw(75) + "," + vraw(76) + "," + vraw(77) + "," + vraw(78) + "," + vraw(79) + "," + vraw(80) + "," + vraw(81) + ",")
				oWrite.WriteLine(vraw(82) + "," + vraw(83) + "," + vraw(84) + "," + vraw(85) + "," + vraw(86) + "," + vraw(87) + "," + vraw(88) + "," + vraw(89) + "," + vraw(90) + "," + vraw(91) + "," + vraw(92) + ",")
				oWrite.WriteLine(vraw(93) + "," + vraw(94) + "," + vraw(95) + "," + vraw(96) + "," + vraw(97) + "," + vraw(98) + "," + vraw(99) + "," + vraw(100) + "," + vraw(101) + "," + vraw(102) + "," + vraw(103) + ",")
				oWrite.WriteLine(vraw(104) + "," + vraw(105) + "," + vraw(106) + "," + vraw(107) + "," + vraw(108) + "," + vraw(109) + "," + vraw(110) + "," + vraw(111) + "," + vraw(112) + "," + vraw(113) + "," + vraw(114) + ",")
				oWrite.WriteLine(vraw(115) + "," + vraw(116) + "," + vraw(117) + "," + vraw(118) + "," + vraw(119) + "," + vraw(120) + "," + vraw(121) + "," + vraw(122) + "," + vraw(123) + "," + vraw(124) + "," + vraw(125) + ",")
				oWrite.WriteLine(vraw(126) + "," + vraw(127) + "," + vraw(128) + "," + vraw(129) + "," + vraw(130) + "," + vraw(131) + "," + vraw(132) + "," + vraw(133) + "," + vraw(134) + "," + vraw(135) + "," + vraw(136) + ",")
				oWrite.WriteLine(vraw(137) + "," + vraw(138) + "," + vraw(139) + "," + vraw(140) + "," + vraw(141) + "," + vraw(142) + "," + vraw(143) + "," + vraw(144) + "," + vraw(145) + "," + vraw(146) + "," + vraw(147) + ",")
				oWrite.WriteLine(vraw(148) + "," + vraw(149) + "," + vraw(150) + "," + vraw(151) + "," + vraw(152) + "," + vraw(153) + "," + vraw(154) + "," + vraw(155) + "," + vraw(156) + "," + vraw(157) + "," + vraw(158) + ",")
				oWrite.WriteLine(vraw(159) + "," + vraw(160) + "," + vraw(161) + "," + vraw(162) + "," + vraw(163) + "," + vraw(164) + "," + vraw(165) + "," + vraw(166) + "," + vraw(167) + "," + vraw(168) + "," + vraw(169) + ",")
				oWrite.WriteLine(vraw(170) + "," + vraw(171) + "," + vraw(172) + "," + vraw(173) + "," + vraw(174) + "," + vraw(175) + "," + vraw(176) + "," + vraw(177) + "," + vraw(178) + "," + vraw(179) + "," + vraw(180) + ",")
				oWrite.WriteLine(vraw(181) + "," + vraw(182) + "," + vraw(183) + "," + vraw(184) + "," + vraw(185) + "," + vraw(186) + "," + vraw(187) + "," + vraw(188) + "," + vraw(189) + "," + vraw(190) + "," + vraw(191) + ",")
				oWrite.WriteLine(vraw(192) + "," + vraw(193) + "," + vraw(194) + "," + vraw(195) + "," + vraw(196) + "," + vraw(197) + "," + vraw(198) + "," + vraw(199) + "," + vraw(200) + "," + vraw(201) + "," + vraw(202) + ",")
				oWrite.WriteLine(vraw(203) + "," + vraw(204) + "," + vraw(205) + "," + vraw(206) + "," + vraw(207) + ",")
				oWrite.WriteLine(vraw(208) + "," + vraw(209) + "," + vraw(210) + "," + vraw(211) + "," + vraw(212) + ",")
				oWrite.WriteLine(vraw(213) + "," + vraw(214) + "," + vraw(215) + "," + vraw(216) + "," + vraw(217) + ",")
				oWrite.WriteLine(vraw(218) + "," + vraw(219) + "," + vraw(220) + "," + vraw(221) + "," + vraw(222) + ",")
				oWrite.WriteLine(vraw(223) + "," + vraw(224) + "," + vraw(225) + "," + vraw(226) + "," + vraw(227) + "," + vraw(228) + "," + vraw(229) + "," + vraw(230) + "," + vraw(231) + ",")
				oWrite.WriteLine(vraw(232) + "," + vraw(233) + "," + vraw(234) + "," + vraw(235) + "," + vraw(236) + "," + vraw(237) + "," + vraw(238) + "," + vraw(239) + "," + vraw(240) + ",")
				oWrite.WriteLine(vraw(241) + "," + vraw(242) + "," + vraw(243) + "," + vraw(244) + "," + vraw(245) + "," + vraw(246) + "," + vraw(247) + "," + vraw(248) + "," + vraw(249) + ",")
				oWrite.WriteLine(vraw(250) + "," + vraw(251) + "," + vraw(252) + "," + vraw(253) + "," + vraw(254) + "," + vraw(255) + "," + vraw(256) + "," + vraw(257) + "," + vraw(258) + ",")
				oWrite.WriteLine(vraw(259) + "," + vraw(260) + "," + vraw(261) + "," + vraw(262) + "," + vraw(263) + "," + vraw(264) + "," + vraw(265) + "," + vraw(266) + "," + vraw(267) + ",")
				oWrite.WriteLine(vraw(268) + "," + vraw(269) + "," + vraw(270) + "," + vraw(271) + "," + vraw(272) + "," + vraw(273) + "," + vraw(274) + "," + vraw(275) + "," + vraw(276) + ",")
				oWrite.WriteLine(vraw(277) + "," + vraw(278) + "," + vraw(279) + "," + vraw(280) + "," + vraw(281) + "," + vraw(282) + "," + vraw(283) + "," + vraw(284) + "," + vraw(285) + ",")
				oWrite.WriteLine(vraw(286) + "," + vraw(287) + "," + vraw(288) + "," + vraw(289) + "," + vraw(290) + "," + vraw(291) + "," + vraw(292) + "," + vraw(293) + "," + vraw(294) + ",")
				oWrite.WriteLine(vraw(295) + "," + vraw(296) + "," + vraw(297) + "," + vraw(298) + "," + vraw(299) + "," + vraw(300) + "," + vraw(301) + "," + vraw(302) + "," + vraw(303) + ",")
				oWrite.WriteLine(vraw(304) + "," + vraw(305) + "," + vraw(306) + "," + vraw(307) + "," + vraw(308) + "," + vraw(309) + "," + vraw(310) + "," + vraw(311) + "," + vraw(312) + ",")
				oWrite.WriteLine(vraw(313) + "," + vraw(314) + "," + vraw(315) + "," + vraw(316) + "," + vraw(317) + "," + vraw(318) + "," + vraw(319) + "," + vraw(320) + "," + vraw(321) + ",")
				oWrite.WriteLine(vraw(322) + "," + vraw(323) + "," + vraw(324) + "," + vraw(325) + "," + vraw(326) + "," + vraw(327) + "," + vraw(328) + ",")
				oWrite.WriteLine(vraw(329) + "," + vraw(330) + "," + vraw(331) + "," + vraw(332) + "," + vraw(333) + "," + vraw(334) + "," + vraw(335) + ",")
				oWrite.WriteLine(vraw(336) + "," + vraw(337) + "," + vraw(338) + "," + vraw(339) + "," + vraw(340) + "," + vraw(341) + "," + vraw(342) + ",")
				oWrite.WriteLine(vraw(343) + "," + vraw(344) + "," + vraw(345) + "," + vraw(346) + "," + vraw(347) + "," + vraw(348) + "," + vraw(349) + ",")
				oWrite.WriteLine(vraw(350) + "," + vraw(351) + "," + vraw(352) + "," + vraw(353) + "," + vraw(354) + "," + vraw(355) + "," + vraw(356) + ",")
				oWrite.WriteLine(vraw(357) + "," + vraw(358) + "," + vraw(359) + "," + vraw(360) + "," + vraw(361) + "," + vraw(362) + "," + vraw(363) + ",")
				oWrite.WriteLine(vraw(364) + "," + vraw(365) + "," + vraw(366) + "," + vraw(367) + "," + vraw(368) + "," + vraw(369) + "," + vraw(370) + ",")
				oWrite.WriteLine(vraw(371) + "," + vraw(372) + "," + vraw(373) + "," + vraw(374) + "," + vraw(375) + "," + vraw(376) + "," + vraw(377) + ",")
				oWrite.WriteLine(vraw(378) + "," + vraw(379) + "," + vraw(380) + "," + vraw(381) + "," + vraw(382) + "," + vraw(383) + "," + vraw(384) + ",")
				oWrite.WriteLine(vraw(385) + "," + vraw(386) + "," + vraw(387) + "," + vraw(388) + "," + vraw(389) + "," + vraw(390) + "," + vraw(391) + ",")
				oWrite.WriteLine(vraw(392) + "," + vraw(393) + "," + vraw(394) + "," + vraw(395) + "," + vraw(396) + "," + vraw(397) + "," + vraw(398) + ",")
				oWrite.WriteLine(vraw(399) + "," + vraw(400) + "," + vraw(401) + "," + vraw(402) + "," + vraw(403) + "," + vraw(404) + "," + vraw(405) + ",")
				' Field 408 is not copied from the array. The baseD chosen on the starter panel
				' takes its place, so the panel's choice overrides whatever the file held before.
				oWrite.WriteLine(vraw(406) + "," + vraw(407) + "," + baseD + "," + vraw(409) + ",")
				' Starters fill fields 410 to 433: six here (410-415), seven on the next line
				' (416-422) and eleven on the line after (423-433). That is why copying from the
				' array resumes at 434.
				oWrite.WriteLine(oneword + "," + twowords + "," + threewords + "," + fourwords + "," + fivewords + "," + sixwords + ",")
				' Fields 416 to 422 hold the punter, kicker, the slot from KOSstarter1, then two
				' KR and two PR starters, in that order.
				oWrite.WriteLine(twelvewords + "," + elevenwords + "," + thirteenwords + "," + fourteenwords + "," + fifteenwords + "," + sixteenwords + "," + seventeenwords + ",")
				' Fields 423 to 433 hold four DB starters, three LB, three DL, then the
				' baseD-dependent last slot at 433.
				oWrite.WriteLine(sevenwords + "," + eightwords + "," + ninewords + "," + tenwords + "," + eighteenwords + "," + nineteenwords + "," + twentywords + "," + twentyonewords + "," + twentytwowords + "," + twentythreewords + "," + twentyfourwords + ",")
				' Array copying resumes at 434. Fields 465 and 466-468 on the lines below are the
				' ones the reload reads for the receive caption and the accent panel colour.
				oWrite.WriteLine(vraw(434) + "," + vraw(435) + "," + vraw(436) + "," + vraw(437) + ",")
				oWrite.WriteLine(vraw(438) + "," + vraw(439) + "," + vraw(440) + "," + vraw(441) + "," + vraw(442) + "," + vraw(443) + "," + vraw(444) + "," + vraw(445) + "," + vraw(446) + "," + vraw(447) + "," + vraw(448) + "," + vraw(449) + ",")
				oWrite.WriteLine(vraw(450) + "," + vraw(451) + "," + vraw(452) + "," + vraw(453) + "," + vraw(454) + "," + vraw(455) + "," + vraw(456) + "," + vraw(457) + "," + vraw(458) + "," + vraw(459) + "," + vraw(460) + "," + vraw(461) + ",")
				oWrite.WriteLine(vraw(462) + "," + vraw(463) + "," + vraw(464) + "," + vraw(465) + ",")
				oWrite.WriteLine(vraw(466) + "," + vraw(467) + "," + vraw(468) + ",")
				oWrite.WriteLine(vraw(469) + "," + vraw(470) + "," + vraw(471) + "," + vraw(472) + "," + vraw(473) + ",")
				oWrite.WriteLine(vraw(474) + "," + vraw(475) + "," + vraw(476) + "," + vraw(477) + "," + vraw(478) + ",")
				oWrite.WriteLine(vraw(479) + "," + vraw(480) + "," + vraw(481) + "," + vraw(482) + "," + vraw(483) + ",")
				oWrite.WriteLine(vraw(484) + "," + vraw(485) + "," + vraw(486) + "," + vraw(487) + "," + vraw(488) + ",")
				oWrite.WriteLine(vraw(489) + "," + vraw(490) + "," + vraw(491) + "," + vraw(492) + "," + vraw(493) + ",")
				oWrite.WriteLine(vraw(494) + "," + vraw(495) + "," + vraw(496) + "," + vraw(497) + "," + vraw(498) + ",")
				oWrite.WriteLine(vraw(499) + "," + vraw(500) + "," + vraw(501) + "," + vraw(502) + "," + vraw(503) + ",")
				oWrite.WriteLine(vraw(504) + "," + vraw(505) + "," + vraw(506) + "," + vraw(507) + "," + vraw(508) + ",")
				' The five line starters take fields 509 to 513, so whatever vraw held at those
				' indexes is replaced in the file.
				oWrite.WriteLine(mOL1 + "," + mOL2 + "," + mOL3 + "," + mOL4 + "," + mOL5 + ",")
				' The last line carries fields 514 and 515, then eleven empty fields. After the
				' reload's split these become indexes 516 to 526, so the reloaded array's upper
				' bound is 526 whatever its size was before.
				oWrite.WriteLine(vraw(514) + "," + vraw(515) + ",,,,,,,,,,,")
				End Using
				'CLEAN
				Starterpanel.Visible = False
				'REOPEN AND POPULATE cards
				'RE-OPEN FILE
				Dim loadedtext = ""
				' The Using block has already closed and flushed the writer, so the file is
				' complete when it is reopened. The starter panel is hidden before this point,
				' even when the reload is skipped.
				If IO.File.Exists(SaveFileDialog1.FileName) Then
					' The extension is lowercased first, so a name ending in .PELNORIX also passes
					' the check below.
					Dim extension As String = System.IO.Path.GetExtension(SaveFileDialog1.FileName).ToLowerInvariant()
					' Only .pelnorix and .xegf files are read back. Any other extension leaves the
					' screen as it was, though the saved message below still shows.
					If extension = ".pelnorix" Or extension = ".xegf" Then
						' This reads back the file just written, not the file vraw was first
						' loaded from.
						Dim oRead As System.IO.StreamReader = New IO.StreamReader(SaveFileDialog1.FileName)

						If IO.File.Exists(SaveFileDialog1.FileName) Then
							' Peek returns -1 at the end of the stream. The lines are joined with
							' no separator, and the trailing comma on every written line keeps
							' field boundaries intact.
							While oRead.Peek <> -1
								loadedtext = loadedtext + oRead.ReadLine()
							End While   'CLOSE WHILE
							' The reader is closed explicitly here because it is not wrapped in a
							' Using block.
							oRead.Close()
						Else
							MsgBox("File Does Not Exist")
						End If
						' The split replaces vraw entirely, so from here on the array is exactly
						' the file's contents. Fields 408, 410-433 and 509-513 now hold the
						' starter choices just written.
						vraw = loadedtext.Split(New Char() {","c})
						Dim i As Integer
						For i = 0 To UBound(vraw)
						Next

						' A field 1 of "F~A~F" marks a free agent or template file. Such files get
						' fixed black, white and dark grey colours instead of reading RGB fields,
						' and take their level from field 2 rather than 514.
						If vraw(1) = "F~A~F" Then 'FREE AGENT or TEMPLATE FILE
							' For free agent files, both the team label and the top receive
							' caption show field 0.
							vteam.Text = vraw(0)
							vteam.BackColor = System.Drawing.Color.Black
							vpanel.BackColor = System.Drawing.Color.DarkGray
							vteam.ForeColor = System.Drawing.Color.White
							vreceivestop.Text = vraw(0)
							' With Option Strict Off, each Case compares the field text as a
							' number. "0", "1" and "2" give the three pro captions; any other
							' number, for example "3", falls to College level.
							Select Case vraw(2)
								Case = 0
									vreceivemid.Text = "(High Pro level)"
								Case = 1
									vreceivemid.Text = "(Low Pro level)"
								Case = 2
									vreceivemid.Text = "(Semi-Pro level)"
								Case Else
									vreceivemid.Text = "(College level)"
							End Select
							' The grid colours are fixed black and white here, and the trade cards
							' below copy them from the grid.
							vDatagrid.BackgroundColor = System.Drawing.Color.Black
							vDatagrid.ForeColor = System.Drawing.Color.White
						Else
							vteam.Text = vraw(0)
							' Team colours are stored as RGB triples: fields 1-3 for the name
							' background, 4-6 for its text, 13-15 and 16-18 for the grid, and
							' 466-468 for the accent panel. Each text is converted to an integer
							' at run time, and FromArgb throws for any value outside 0 to 255.
							' Example: fields 1-3 of "0","51","102" give a background of
							' RGB(0,51,102).
							vteam.BackColor = System.Drawing.Color.FromArgb(vraw(1), vraw(2), vraw(3))
							vpanel.BackColor = System.Drawing.Color.FromArgb(vraw(466), vraw(467), vraw(468))
							vteam.ForeColor = System.Drawing.Color.FromArgb(vraw(4), vraw(5), vraw(6))
							' Team files take the top receive caption from field 465, while free
							' agent files use field 0.
							vreceivestop.Text = vraw(465)
							' Team files take the level from field 514, the same field the last
							' written line carries first.
							Select Case vraw(514)
								Case = 0
									vreceivemid.Text = "(High Pro level)"
								Case = 1
									vreceivemid.Text = "(Low Pro level)"
								Case = 2
									vreceivemid.Text = "(Semi-Pro level)"
								Case Else
									vreceivemid.Text = "(College level)"
							End Select
							' The grid colours set here are copied onto the trade cards below, so
							' this assignment must come before those lines.
							vDatagrid.BackgroundColor = System.Drawing.Color.FromArgb(vraw(13), vraw(14), vraw(15))
							vDatagrid.ForeColor = System.Drawing.Color.FromArgb(vraw(16), vraw(17), vraw(18))
						End If

						' The receive captions copy the colours just applied to vteam, so these
						' lines must follow both branches above.
						vreceivestop.BackColor = vteam.BackColor
						vreceivesbot.BackColor = vteam.BackColor
						vreceivestop.ForeColor = vteam.ForeColor
						vreceivesbot.ForeColor = vteam.ForeColor
						vreceivemid.BackColor = vteam.BackColor
						vreceivemid.ForeColor = vteam.ForeColor
						vreceivestop.Visible = True
						vreceivemid.Visible = True
						vreceivesbot.Visible = True
						' The accent strip takes the panel colour, which is fields 466-468 for
						' team files and dark grey for free agent files.
						vreceivesaccent.Visible = True
						vreceivesaccent.BackColor = vpanel.BackColor

						' The four visiting trade cards take the grid colours, so queued players
						' match the roster list.
						v1player.ForeColor = vDatagrid.ForeColor
						v2player.ForeColor = vDatagrid.ForeColor
						v3player.ForeColor = vDatagrid.ForeColor
						v4player.ForeColor = vDatagrid.ForeColor
						v1player.BackColor = vDatagrid.BackgroundColor
						v2player.BackColor = vDatagrid.BackgroundColor
						v3player.BackColor = vDatagrid.BackgroundColor
						v4player.BackColor = vDatagrid.BackgroundColor

						v1pos.ForeColor = vDatagrid.ForeColor
						v2pos.ForeColor = vDatagrid.ForeColor
						v3pos.ForeColor = vDatagrid.ForeColor
						v4pos.ForeColor = vDatagrid.ForeColor
						v1pos.BackColor = vDatagrid.BackgroundColor
						v2pos.BackColor = vDatagrid.BackgroundColor
						v3pos.BackColor = vDatagrid.BackgroundColor
						v4pos.BackColor = vDatagrid.BackgroundColor
						'CLEAN
						h1player.Text = ""
						' Saving the visiting team clears and hides the home trade cards and their
						' column headers. The visiting cards keep their text and are only
						' recoloured.
						h1pos.Text = ""
						h1notes.Text = ""
						h2player.Text = ""
						h2pos.Text = ""
						h2notes.Text = ""
						h3player.Text = ""
						h3pos.Text = ""
						h3notes.Text = ""
						h4player.Text = ""
						h4pos.Text = ""
						h4notes.Text = ""
						h1player.Visible = False
						h1pos.Visible = False
						h1notes.Visible = False
						h2player.Visible = False
						h2pos.Visible = False
						h2notes.Visible = False
						h3player.Visible = False
						h3pos.Visible = False
						h3notes.Visible = False
						h4player.Visible = False
						h4pos.Visible = False
						h4notes.Visible = False
						hnamelabel.Visible = False
						hposlabel.Visible = False
						hnoteslabel.Visible = False
						' The remove buttons are hidden on both sides, including the visiting ones
						' whose card text was left in place.
						v1remove.Visible = False
						v2remove.Visible = False
						v3remove.Visible = False
						v4remove.Visible = False
						h1remove.Visible = False
						h2remove.Visible = False
						h3remove.Visible = False
						h4remove.Visible = False
						' The grid is emptied before the positions selector is reset, so whatever
						' the handler adds starts from an empty grid.
						vDatagrid.Rows.Clear()
						' The positions selector is shown and put back on its first entry after
						' every save.
						vpositions.Visible = True
						vpositions.SelectedIndex = 0
						' Assigning 0 when the index is already 0 raises no change event, so the
						' handler is called directly so that it runs either way. Both sender and e
						' are Nothing in this call.
						vpositions_SelectedIndexChanged(Nothing, Nothing)
						vDatagrid.Visible = True
						' A hidden hreceivestop is taken to mean no home team is loaded. Only when
						' both sides are showing does the trade button appear and both notifiers
						' switch to the double-click hint.
						If hreceivestop.Visible = False Then

							vnotifier.ForeColor = System.Drawing.Color.Gold
							vnotifier.Text = "Load a second team / free agent file below, or create a new free agent file there to continue"
						Else

							vnotifier.ForeColor = System.Drawing.Color.Gold
							vnotifier.Text = "Double-click a player name to add that player to the trade queue"
							hnotifier.ForeColor = System.Drawing.Color.Gold
							hnotifier.Text = "Double-click a player name to add that player to the trade queue"
							' The trade button is only ever shown here, never hidden, so it stays
							' visible after later saves.
							trade.Visible = True
						End If
					Else   'CLOSE EXTENT CHECK
					End If   'CLOSE EXTENT CHECK
				End If   'CLOSE DOES FILE EXIST CHECK
				' This message appears after any confirmed save, even when the extension check
				' skipped the reload.
				MsgBox("Your team has been saved. Remember, if you moved the team to a new directory, don't forget to move the helmets as well.", MsgBoxStyle.OkOnly, "PELNORIX Football")

			End If   'CLOSE FILEDIALOG
			'HOME
		Else
			' The home branch mirrors the visiting one, using hraw, hTraderSafeName and the
			' h-prefixed controls. The field layout is the same: baseD at 408, starters at
			' 410-433, line starters at 509-513.
			SaveFileDialog1.FileName = hTraderSafeName
			SaveFileDialog1.FilterIndex = 2
			SaveFileDialog1.RestoreDirectory = True

			' As on the visiting side, nothing below runs unless the user confirms the dialog.
			If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
				'SAVE TEAM (aka WRITE TO FILE)
				Using oWrite As New System.IO.StreamWriter(SaveFileDialog1.FileName)
				' The same trailing-comma rule applies: the reload joins lines without separators,
				' and the final comma on each line keeps every field at its index.
				oWrite.WriteLine(hraw(0) + "," + hraw(1) + "," + hraw(2) + "," + hraw(3) + "," + hraw(4) + "," + hraw(5) + "," + hraw(6) + ",")
				oWrite.WriteLine(hraw(7) + "," + hraw(8) + "," + hraw(9) + "," + hraw(10) + "," + hraw(11) + "," + hraw(12) + ",")
				oWrite.WriteLine(hraw(13) + "," + hraw(14) + "," + hraw(15) + "," + hraw(16) + "," + hraw(17) + "," + hraw(18) + ",")
				oWrite.WriteLine(hraw(19) + "," + hraw(20) + "," + hraw(21) + "," + hraw(22) + "," + hraw(23) + "," + hraw(24) + ",")
				oWrite.WriteLine(hraw(25) + "," + hraw(26) + "," + hraw(27) + ",")
				oWrite.WriteLine(hraw(28) + "," + hraw(29) + "," + hraw(30) + "," + hraw(31) + "," + hraw(32) + "," + hraw(33) + "," + hraw(34) + "," + hraw(35) + ",")
				oWrite.WriteLine(hraw(36) + "," + hraw(37) + "," + hraw(38) + "," + hraw(39) + "," + hraw(40) + "," + hraw(41) + "," + hraw(42) + "," + hraw(43) + ",")
				oWrite.WriteLine(hraw(44) + "," + hraw(45) + "," + hraw(46) + "," + hraw(47) + "," + hraw(48) + "," + hraw(49) + "," + hraw(50) + "," + hraw(51) + ",")
				oWrite.WriteLine(hraw(52) + "," + hraw(53) + "," + hraw(54) + "," + hraw(55) + "," + hraw(56) + "," + hraw(57) + "," + hraw(58) + "," + hraw(59) + ",")
				oWrite.WriteLine(hraw(60) + "," + hraw(61) + "," + hraw(62) + "," + hraw(63) + "," + hraw(64) + "," + hraw(65) + "," + hraw(66) + "," + hraw(67) + "," + hraw(68) + "," + hraw(69) + "," + hraw(70) + ",")
				oWrite.WriteLine(hraw(71) + "," + hraw(72) + "," + hraw(73) + "," + hraw(74) + "," + hraw(75) + "," + hraw(76) + "," + hraw(77) + "," + hraw(78) + "," + hraw(79) + "," + hraw(80) + "," + hraw(81) + ",")
				oWrite.WriteLine(hraw(82) + "," + hraw(83) + "," + hraw(84) + "," + hraw(85) + "," + hraw(86) + "," + hraw(87) + "," + hraw(88) + "," + hraw(89) + "," + hraw(90) + "," + hraw(91) + "," + hraw(92) + ",")
				oWrite.WriteLine(hraw(93) + "," + hraw(94) + "," + hraw(95) + "," + hraw(96) + "," + hraw(97) + "," + hraw(98) + "," + hraw(99) + "," + hraw(100) + "," + hraw(101) + "," + hraw(102) + "," + hraw(103) + ",")
				oWrite.WriteLine(hraw(104) + "," + hraw(105) + "," + hraw(106) + "," + hraw(107) + "," + hraw(108) + "," + hraw(109) + "," + hraw(110) + "," + hraw(111) + "," + hraw(112) + "," + hraw(113) + "," + hraw(114) + ",")
				oWrite.WriteLine(hraw(115) + "," + hraw(116) + "," + hraw(117) + "," + hraw(118) + "," + hraw(119) + "," + hraw(120) + "," + hraw(121) + "," + hraw(122) + "," + hraw(123) + "," + hraw(124) + "," + hraw(125) + ",")
				oWrite.WriteLine(hraw(126) + "," + hraw(127) + "," + hraw(128) + "," + hraw(129) + "," + hraw(130) + "," + hraw(131) + "," + hraw(132) + "," + hraw(133) + "," + hraw(134) + "," + hraw(135) + "," + hraw(136) + ",")
				oWrite.WriteLine(hraw(137) + "," + hraw(138) + "," + hraw(139) + "," + hraw(140) + "," + hraw(141) + "," + hraw(142) + "," + hraw(143) + "," + hraw(144) + "," + hraw(145) + "," + hraw(146) + "," + hraw(147) + ",")
				oWrite.WriteLine(hraw(148) + "," + hraw(149) + "," + hraw(150) + "," + hraw(151) + "," + hraw(152) + "," + hraw(153) + "," + hraw(154) + "," + hraw(155) + "," + hraw(156) + "," + hraw(157) + "," + hraw(158) + ",")
				oWrite.WriteLine(hraw(159) + "," + hraw(160) + "," + hraw(161) + "," + hraw(162) + "," + hraw(163) + "," + hraw(164) + "," + hraw(165) + "," + hraw(166) + "," + hraw(167) + "," + hraw(168) + "," + hraw(169) + ",")
				oWrite.WriteLine(hraw(170) + "," + hraw(171) + "," + hraw(172) + "," + hraw(173) + "," + hraw(174) + "," + hraw(175) + "," + hraw(176) + "," + hraw(177) + "," + hraw(178) + "," + hraw(179) + "," + hraw(180) + ",")
				oWrite.WriteLine(hraw(181) + "," + hraw(182) + "," + hraw(183) + "," + hraw(184) + "," + hraw(185) + "," + hraw(186) + "," + hraw(187) + "," + hraw(188) + "," + hraw(189) + "," + hraw(190) + "," + hraw(191) + ",")
				oWrite.WriteLine(hraw(192) + "," + hraw(193) + "," + hraw(194) + "," + hraw(195) + "," + hraw(196) + "," + hraw(197) + "," + hraw(198) + "," + hraw(199) + "," + hraw(200) + "," + hraw(201) + "," + hraw(202) + ",")
				oWrite.WriteLine(hraw(203) + "," + hraw(204) + "," + hraw(205) + "," + hraw(206) + "," + hraw(207) + ",")
				oWrite.WriteLine(hraw(208) + "," + hraw(209) + "," + hraw(210) + "," + hraw(211) + "," + hraw(212) + ",")
				oWrite.WriteLine(hraw(213) + "," + hraw(214) + "," + hraw(215) + "," + hraw(216) + "," + hraw(217) + ",")
				oWrite.WriteLine(hraw(218) + "," + hraw(219) + "," + hraw(220) + "," + hraw(221) + "," + hraw(222) + ",")
				oWrite.WriteLine(hraw(223) + "," + hraw(224) + "," + hraw(225) + "," + hraw(226) + "," + hraw(227) + "," + hraw(228) + "," + hraw(229) + "," + hraw(230) + "," + hraw(231) + ",")
				oWrite.WriteLine(hraw(232) + "," + hraw(233) + "," + hraw(234) + "," + hraw(235) + "," + hraw(236) + "," + hraw(237) + "," + hraw(238) + "," + hraw(239) + "," + hraw(240) + ",")
				oWrite.WriteLine(hraw(241) + "," + hraw(242) + "," + hraw(243) + "," + hraw(244) + "," + hraw(245) + "," + hraw(246) + "," + hraw(247) + "," + hraw(248) + "," + hraw(249) + ",")
				oWrite.WriteLine(hraw(250) + "," + hraw(251) + "," + hraw(252) + "," + hraw(253) + "," + hraw(254) + "," + hraw(255) + "," + hraw(256) + "," + hraw(257) + "," + hraw(258) + ",")
				oWrite.WriteLine(hraw(259) + "," + hraw(260) + "," + hraw(261) + "," + hraw(262) + "," + hraw(263) + "," + hraw(264) + "," + hraw(265) + "," + hraw(266) + "," + hraw(267) + ",")
				oWrite.WriteLine(hraw(268) + "," + hraw(269) + "," + hraw(270) + "," + hraw(271) + "," + hraw(272) + "," + hraw(273) + "," + hraw(274) + "," + hraw(275) + "," + hraw(276) + ",")
				oWrite.WriteLine(hraw(277) + "," + hraw(278) + "," + hraw(279) + "," + hraw(280) + "," + hraw(281) + "," + hraw(282) + "," + hraw(283) + "," + hraw(284) + "," + hraw(285) + ",")
				oWrite.WriteLine(hraw(286) + "," + hraw(287) + "," + hraw(288) + "," + hraw(289) + "," + hraw(290) + "," + hraw(291) + "," + hraw(292) + "," + hraw(293) + "," + hraw(294) + ",")
				oWrite.WriteLine(hraw(295) + "," + hraw(296) + "," + hraw(297) + "," + hraw(298) + "," + hraw(299) + "," + hraw(300) + "," + hraw(301) + "," + hraw(302) + "," + hraw(303) + ",")
				oWrite.WriteLine(hraw(304) + "," + hraw(305) + "," + hraw(306) + "," + hraw(307) + "," + hraw(308) + "," + hraw(309) + "," + hraw(310) + "," + hraw(311) + "," + hraw(312) + ",")
				oWrite.WriteLine(hraw(313) + "," + hraw(314) + "," + hraw(315) + "," + hraw(316) + "," + hraw(317) + "," + hraw(318) + "," + hraw(319) + "," + hraw(320) + "," + hraw(321) + ",")
				oWrite.WriteLine(hraw(322) + "," + hraw(323) + "," + hraw(324) + "," + hraw(325) + "," + hraw(326) + "," + hraw(327) + "," + hraw(328) + ",")
				oWrite.WriteLine(hraw(329) + "," + hraw(330) + "," + hraw(331) + "," + hraw(332) + "," + hraw(333) + "," + hraw(334) + "," + hraw(335) + ",")
				oWrite.WriteLine(hraw(336) + "," + hraw(337) + "," + hraw(338) + "," + hraw(339) + "," + hraw(340) + "," + hraw(341) + "," + hraw(342) + ",")
				oWrite.WriteLine(hraw(343) + "," + hraw(344) + "," + hraw(345) + "," + hraw(346) + "," + hraw(347) + "," + hraw(348) + "," + hraw(349) + ",")
				oWrite.WriteLine(hraw(350) + "," + hraw(351) + "," + hraw(352) + "," + hraw(353) + "," + hraw(354) + "," + hraw(355) + "," + hraw(356) + ",")
				oWrite.WriteLine(hraw(357) + "," + hraw(358) + "," + hraw(359) + "," + hraw(360) + "," + hraw(361) + "," + hraw(362) + "," + hraw(363) + ",")
				oWrite.WriteLine(hraw(364) + "," + hraw(365) + "," + hraw(366) + "," + hraw(367) + "," + hraw(368) + "," + hraw(369) + "," + hraw(370) + ",")
				oWrite.WriteLine(hraw(371) + "," + hraw(372) + "," + hraw(373) + "," + hraw(374) + "," + hraw(375) + "," + hraw(376) + "," + hraw(377) + ",")
				oWrite.WriteLine(hraw(378) + "," + hraw(379) + "," + hraw(380) + "," + hraw(381) + "," + hraw(382) + "," + hraw(383) + "," + hraw(384) + ",")
				oWrite.WriteLine(hraw(385) + "," + hraw(386) + "," + hraw(387) + "," + hraw(388) + "," + hraw(389) + "," + hraw(390) + "," + hraw(391) + ",")
				oWrite.WriteLine(hraw(392) + "," + hraw(393) + "," + hraw(394) + "," + hraw(395) + "," + hraw(396) + "," + hraw(397) + "," + hraw(398) + ",")
				oWrite.WriteLine(hraw(399) + "," + hraw(400) + "," + hraw(401) + "," + hraw(402) + "," + hraw(403) + "," + hraw(404) + "," + hraw(405) + ",")
				' The chosen baseD replaces hraw(408) in the file, just as on the visiting side.
				oWrite.WriteLine(hraw(406) + "," + hraw(407) + "," + baseD + "," + hraw(409) + ",")
				' Home starters fill fields 410 to 433 in the same order as on the visiting side.
				oWrite.WriteLine(oneword + "," + twowords + "," + threewords + "," + fourwords + "," + fivewords + "," + sixwords + ",")
				oWrite.WriteLine(twelvewords + "," + elevenwords + "," + thirteenwords + "," + fourteenwords + "," + fifteenwords + "," + sixteenwords + "," + seventeenwords + ",")
				oWrite.WriteLine(sevenwords + "," + eightwords + "," + ninewords + "," + tenwords + "," + eighteenwords + "," + nineteenwords + "," + twentywords + "," + twentyonewords + "," + twentytwowords + "," + twentythreewords + "," + twentyfourwords + ",")
				oWrite.WriteLine(hraw(434) + "," + hraw(435) + "," + hraw(436) + "," + hraw(437) + ",")
				oWrite.WriteLine(hraw(438) + "," + hraw(439) + "," + hraw(440) + "," + hraw(441) + "," + hraw(442) + "," + hraw(443) + "," + hraw(444) + "," + hraw(445) + "," + hraw(446) + "," + hraw(447) + "," + hraw(448) + "," + hraw(449) + ",")
				oWrite.WriteLine(hraw(450) + "," + hraw(451) + "," + hraw(452) + "," + hraw(453) + "," + hraw(454) + "," + hraw(455) + "," + hraw(456) + "," + hraw(457) + "," + hraw(458) + "," + hraw(459) + "," + hraw(460) + "," + hraw(461) + ",")
				oWrite.WriteLine(hraw(462) + "," + hraw(463) + "," + hraw(464) + "," + hraw(465) + ",")
				oWrite.WriteLine(hraw(466) + "," + hraw(467) + "," + hraw(468) + ",")
				oWrite.WriteLine(hraw(469) + "," + hraw(470) + "," + hraw(471) + "," + hraw(472) + "," + hraw(473) + ",")
				oWrite.WriteLine(hraw(474) + "," + hraw(475) + "," + hraw(476) + "," + hraw(477) + "," + hraw(478) + ",")
				oWrite.WriteLine(hraw(479) + "," + hraw(480) + "," + hraw(481) + "," + hraw(482) + "," + hraw(483) + ",")
				oWrite.WriteLine(hraw(484) + "," + hraw(485) + "," + hraw(486) + "," + hraw(487) + "," + hraw(488) + ",")
				oWrite.WriteLine(hraw(489) + "," + hraw(490) + "," + hraw(491) + "," + hraw(492) + "," + hraw(493) + ",")
				oWrite.WriteLine(hraw(494) + "," + hraw(495) + "," + hraw(496) + "," + hraw(497) + "," + hraw(498) + ",")
				oWrite.WriteLine(hraw(499) + "," + hraw(500) + "," + hraw(501) + "," + hraw(502) + "," + hraw(503) + ",")
				oWrite.WriteLine(hraw(504) + "," + hraw(505) + "," + hraw(506) + "," + hraw(507) + "," + hraw(508) + ",")
				' The line starters replace fields 509 to 513 of hraw in the file.
				oWrite.WriteLine(mOL1 + "," + mOL2 + "," + mOL3 + "," + mOL4 + "," + mOL5 + ",")
				' The eleven trailing empty fields give the reloaded hraw an upper bound of 526.
				oWrite.WriteLine(hraw(514) + "," + hraw(515) + ",,,,,,,,,,,")
				End Using
				'CLEAN SECTION (ending with the reopening the completed file and assigning it to the roster)
				Starterpanel.Visible = False
				'REOPEN AND POPULATE cards
				'RE-OPEN FILE
				Dim oRead As System.IO.StreamReader = New IO.StreamReader(SaveFileDialog1.FileName)
				' Unlike the visiting branch, the home branch reloads the file whatever extension
				' was chosen.
				Dim loadedtext = ""
				If IO.File.Exists(SaveFileDialog1.FileName) Then
					While oRead.Peek <> -1
						' Lines are joined with no separator; field boundaries survive only
						' through the trailing commas written above.
						loadedtext = loadedtext + oRead.ReadLine()
					End While   'CLOSE WHILE
					oRead.Close()
				Else
					MsgBox("File Does Not Exist")
				End If
				' hraw is replaced entirely by the reloaded fields, including the starter choices
				' now stored at their fixed indexes.
				hraw = loadedtext.Split(New Char() {","c})
				Dim i As Integer
				For i = 0 To UBound(hraw)
				Next
				' The same "F~A~F" marker in field 1 selects fixed colours and the level from
				' field 2.
				If hraw(1) = "F~A~F" Then 'FREE AGENT or TEMPLATE FILE
					hteam.Text = hraw(0)
					hteam.BackColor = System.Drawing.Color.Black
					hpanel.BackColor = System.Drawing.Color.DarkGray
					hteam.ForeColor = System.Drawing.Color.White
					hreceivestop.Text = hraw(0)
					' The field text is compared as a number: 0, 1 and 2 map to the pro captions,
					' and any other number maps to College level.
					Select Case hraw(2)
						Case = 0
							hreceivemid.Text = "(High Pro level)"
						Case = 1
							hreceivemid.Text = "(Low Pro level)"
						Case = 2
							hreceivemid.Text = "(Semi-Pro level)"
						Case Else
							hreceivemid.Text = "(College level)"
					End Select
					hdatagrid.BackgroundColor = System.Drawing.Color.Black
					hdatagrid.ForeColor = System.Drawing.Color.White
				Else
					hteam.Text = hraw(0)
					' The same RGB triples are used as on the visiting side, each value converted
					' from text and required to be within 0 to 255.
					hteam.BackColor = System.Drawing.Color.FromArgb(hraw(1), hraw(2), hraw(3))
					hpanel.BackColor = System.Drawing.Color.FromArgb(hraw(466), hraw(467), hraw(468))
					hteam.ForeColor = System.Drawing.Color.FromArgb(hraw(4), hraw(5), hraw(6))
					' Team files show field 465 in the top receive caption, and free agent files
					' show the team name.
					hreceivestop.Text = hraw(465)
					Select Case hraw(514)
						Case = 0
							hreceivemid.Text = "(High Pro level)"
						Case = 1
							hreceivemid.Text = "(Low Pro level)"
						Case = 2
							hreceivemid.Text = "(Semi-Pro level)"
						Case Else
							hreceivemid.Text = "(College level)"
					End Select
					hdatagrid.BackgroundColor = System.Drawing.Color.FromArgb(hraw(13), hraw(14), hraw(15))
					hdatagrid.ForeColor = System.Drawing.Color.FromArgb(hraw(16), hraw(17), hraw(18))
				End If
				' The receive captions take the team label's colours, so these lines must follow
				' the branch above.
				hreceivestop.BackColor = hteam.BackColor
				hreceivesbot.BackColor = hteam.BackColor
				hreceivestop.ForeColor = hteam.ForeColor
				hreceivesbot.ForeColor = hteam.ForeColor
				hreceivemid.BackColor = hteam.BackColor
				hreceivemid.ForeColor = hteam.ForeColor
				hreceivestop.Visible = True
				hreceivemid.Visible = True
				hreceivesbot.Visible = True
				hreceivesaccent.Visible = True
				hreceivesaccent.BackColor = hpanel.BackColor

				' The home trade cards take the grid colours, so they match the reloaded roster
				' list.
				h1player.ForeColor = hdatagrid.ForeColor
				h2player.ForeColor = hdatagrid.ForeColor
				h3player.ForeColor = hdatagrid.ForeColor
				h4player.ForeColor = hdatagrid.ForeColor
				h1player.BackColor = hdatagrid.BackgroundColor
				h2player.BackColor = hdatagrid.BackgroundColor
				h3player.BackColor = hdatagrid.BackgroundColor
				h4player.BackColor = hdatagrid.BackgroundColor
				h1pos.ForeColor = hdatagrid.ForeColor
				h2pos.ForeColor = hdatagrid.ForeColor
				h3pos.ForeColor = hdatagrid.ForeColor
				h4pos.ForeColor = hdatagrid.ForeColor
				h1pos.BackColor = hdatagrid.BackgroundColor
				h2pos.BackColor = hdatagrid.BackgroundColor
				h3pos.BackColor = hdatagrid.BackgroundColor
				h4pos.BackColor = hdatagrid.BackgroundColor
				' Saving the home team clears and hides the visiting trade cards and their
				' headers. The home cards keep their text and are only recoloured.
				v1player.Text = ""
				v1pos.Text = ""
				v1notes.Text = ""
				v2player.Text = ""
				v2pos.Text = ""
				v2notes.Text = ""
				v3player.Text = ""
				v3pos.Text = ""
				v3notes.Text = ""
				v4player.Text = ""
				v4pos.Text = ""
				v4notes.Text = ""
				v1player.Visible = False
				v1pos.Visible = False
				v1notes.Visible = False
				v2player.Visible = False
				v2pos.Visible = False
				v2notes.Visible = False
				v3player.Visible = False
				v3pos.Visible = False
				v3notes.Visible = False
				v4player.Visible = False
				v4pos.Visible = False
				v4notes.Visible = False
				vnamelabel.Visible = False
				vposlabel.Visible = False
				vnoteslabel.Visible = False
				' The grid is emptied before the selector is reset and the handler runs, so the
				' handler starts from no rows.
				hdatagrid.Rows.Clear()
				hpositions.Visible = True
				hpositions.SelectedIndex = 0
				' The remove buttons on both sides are hidden before the handler runs.
				v1remove.Visible = False
				v2remove.Visible = False
				v3remove.Visible = False
				v4remove.Visible = False
				h1remove.Visible = False
				h2remove.Visible = False
				h3remove.Visible = False
				h4remove.Visible = False
				' This is called directly for the same reason as on the visiting side: assigning
				' an index of 0 when it is already 0 raises no change event.
				hpositions_SelectedIndexChanged(Nothing, Nothing)
				hdatagrid.Visible = True

				' A hidden vreceivestop is taken to mean no visiting team is loaded, so the prompt
				' points to the upper half of the screen.
				If vreceivestop.Visible = False Then
					hnotifier.ForeColor = System.Drawing.Color.Gold
					hnotifier.Text = "Load a second team / free agent file above, or create a new free agent file there to continue"
				Else

					hnotifier.ForeColor = System.Drawing.Color.Gold
					hnotifier.Text = "Double-click a player name to add that player to the trade queue"
					vnotifier.ForeColor = System.Drawing.Color.Gold
					vnotifier.Text = "Double-click a player name to add that player to the trade queue"
					' The trade button appears only once both sides show a team.
					trade.Visible = True
				End If
				' In the home branch this message follows every confirmed save, because the reload
				' here has no extension check.
				MsgBox("Your team has been saved. Remember, if you moved the team to a new directory, don't forget to move the helmets as well.", MsgBoxStyle.OkOnly, "PELNORIX Football")
			End If

		End If
	End Sub

#End Region

End Class
