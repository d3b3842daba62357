' Fills a team-editing window from hraw, a string collection that this class reads by fixed
' integer positions but does not declare. The Load handler copies one entry into each control:
' first the title colors and text, then each player slot at its own constant stride of indices,
' then the season length, and finally eight offensive-line slots whose two combo boxes are set
' from stored flags. Values are copied with no range checks, so the layout of hraw has to match
' these indices exactly. The close button shows MainMenu again and disposes this form; nothing in
' this code writes control values back to hraw.
Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each slot type uses a constant stride, so adding a field to a slot shifts every later index.
    ''' For example, quarterbacks take 8 entries (28–35, then 36–43) and running backs take 11
    ''' (60–70, then 71–81). An index past the end of hraw throws, and so does CInt on a non-numeric
    ''' entry. Either one stops the load partway through, leaving the controls filled before it in
    ''' place.
    ''' </summary>
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Entries 1–3 give the red, green and blue of the title background, and entries 4–6 give
        ' its text color. Color.FromArgb with three arguments builds an opaque color and throws
        ' ArgumentException if any part is outside 0–255.
        teamtitle.BackColor = Color.FromArgb(CInt(hraw(1)), CInt(hraw(2)), CInt(hraw(3)))
        teamtitle.ForeColor = Color.FromArgb(CInt(hraw(4)), CInt(hraw(5)), CInt(hraw(6)))
        ' The title text is stored far from the colors, at 465, just before the offensive-line
        ' block that starts at 469.
        teamtitle.Text = hraw(465)
        youcanrun = True
        ' Quarterback slot offsets are +0 name, +1 pass, +2 aud, +3 run, +5 the mob flag, +6 notes
        ' and +7 exp. Offset +4 is not read by this form.
        QB1name.Text = hraw(28)
        QB1passrating.Text = hraw(29)
        QB1aud.Text = hraw(30)
        QB1runrating.Text = hraw(31)
        ' Only the exact strings "0" and "1" change the check box. Any other value, such as "" or
        ' "true", leaves the box in whatever state it already has.
        If hraw(33) = "0" Then QB1mob.Checked = False Else If hraw(33) = "1" Then QB1mob.Checked = True
        QB1notes.Text = hraw(34)
        QB1exp.Text = hraw(35)
        QB2name.Text = hraw(36)
        QB2passrating.Text = hraw(37)
        QB2aud.Text = hraw(38)
        QB2runrating.Text = hraw(39)
        If hraw(41) = "0" Then QB2mob.Checked = False Else If hraw(41) = "1" Then QB2mob.Checked = True
        QB2notes.Text = hraw(42)
        QB2exp.Text = hraw(43)
        QB3name.Text = hraw(44)
        QB3passrating.Text = hraw(45)
        QB3aud.Text = hraw(46)
        QB3runrating.Text = hraw(47)
        If hraw(49) = "0" Then QB3mob.Checked = False Else If hraw(49) = "1" Then QB3mob.Checked = True
        QB3notes.Text = hraw(50)
        QB3exp.Text = hraw(51)
        QB4name.Text = hraw(52)
        QB4passrating.Text = hraw(53)
        QB4aud.Text = hraw(54)
        QB4runrating.Text = hraw(55)
        If hraw(57) = "0" Then QB4mob.Checked = False Else If hraw(57) = "1" Then QB4mob.Checked = True
        QB4notes.Text = hraw(58)
        QB4exp.Text = hraw(59)
        ' Running back and receiver slots share an 11-entry layout: +0 name, +1 run, +3 style, +5
        ' rec, +7 KR, +8 PR, +9 notes and +10 exp. Offsets +2, +4 and +6 are skipped here.
        RB1name.Text = hraw(60)
        RB1runrating.Text = hraw(61)
        ' SelectedItem is given the raw stored string, so the selection lands on an entry only
        ' when the combo box holds an item equal to that text.
        RB1style.SelectedItem = hraw(63)
        RB1recrating.Text = hraw(65)
        RB1KRrating.Text = hraw(67)
        RB1PRrating.Text = hraw(68)
        RB1notes.Text = hraw(69)
        RB1exp.Text = hraw(70)
        RB2name.Text = hraw(71)
        RB2runrating.Text = hraw(72)
        RB2style.SelectedItem = hraw(74)
        RB2recrating.Text = hraw(76)
        RB2KRrating.Text = hraw(78)
        RB2PRrating.Text = hraw(79)
        RB2notes.Text = hraw(80)
        RB2exp.Text = hraw(81)
        RB3name.Text = hraw(82)
        RB3runrating.Text = hraw(83)
        RB3style.SelectedItem = hraw(85)
        RB3recrating.Text = hraw(87)
        RB3KRrating.Text = hraw(89)
        RB3PRrating.Text = hraw(90)
        RB3notes.Text = hraw(91)
        RB3exp.Text = hraw(92)
        RB4name.Text = hraw(93)
        RB4runrating.Text = hraw(94)
        RB4style.SelectedItem = hraw(96)
        RB4recrating.Text = hraw(98)
        RB4KRrating.Text = hraw(100)
        RB4PRrating.Text = hraw(101)
        RB4notes.Text = hraw(102)
        RB4exp.Text = hraw(103)
        RB5name.Text = hraw(104)
        RB5runrating.Text = hraw(105)
        RB5style.SelectedItem = hraw(107)
        RB5recrating.Text = hraw(109)
        RB5KRrating.Text = hraw(111)
        RB5PRrating.Text = hraw(112)
        RB5notes.Text = hraw(113)
        RB5exp.Text = hraw(114)
        ' Receivers start at 115, right after the fifth running back ends at 114, and repeat the
        ' same 11-entry layout through WR8, which ends at 202.
        WR1name.Text = hraw(115)
        WR1runrating.Text = hraw(116)
        WR1style.SelectedItem = hraw(118)
        WR1recrating.Text = hraw(120)
        WR1KRrating.Text = hraw(122)
        WR1PRrating.Text = hraw(123)
        WR1notes.Text = hraw(124)
        WR1exp.Text = hraw(125)
        WR2name.Text = hraw(126)
        WR2runrating.Text = hraw(127)
        WR2style.SelectedItem = hraw(129)
        WR2recrating.Text = hraw(131)
        WR2KRrating.Text = hraw(133)
        WR2PRrating.Text = hraw(134)
        WR2notes.Text = hraw(135)
        WR2exp.Text = hraw(136)
        WR3name.Text = hraw(137)
        WR3runrating.Text = hraw(138)
        WR3style.SelectedItem = hraw(140)
        WR3recrating.Text = hraw(142)
        WR3KRrating.Text = hraw(144)
        WR3PRrating.Text = hraw(145)
        WR3notes.Text = hraw(146)
        WR3exp.Text = hraw(147)
        WR4name.Text = hraw(148)
        WR4runrating.Text = hraw(149)
        WR4style.SelectedItem = hraw(151)
        WR4recrating.Text = hraw(153)
        WR4KRrating.Text = hraw(155)
        WR4PRrating.Text = hraw(156)
        WR4notes.Text = hraw(157)
        WR4exp.Text = hraw(158)
        WR5name.Text = hraw(159)
        WR5runrating.Text = hraw(160)
        WR5style.SelectedItem = hraw(162)
        WR5recrating.Text = hraw(164)
        WR5KRrating.Text = hraw(166)
        WR5PRrating.Text = hraw(167)
        WR5notes.Text = hraw(168)
        WR5exp.Text = hraw(169)
        WR6name.Text = hraw(170)
        WR6runrating.Text = hraw(171)
        WR6style.SelectedItem = hraw(173)
        WR6recrating.Text = hraw(175)
        WR6KRrating.Text = hraw(177)
        WR6PRrating.Text = hraw(178)
        WR6notes.Text = hraw(179)
        WR6exp.Text = hraw(180)
        WR7name.Text = hraw(181)
        WR7runrating.Text = hraw(182)
        WR7style.SelectedItem = hraw(184)
        WR7recrating.Text = hraw(186)
        WR7KRrating.Text = hraw(188)
        WR7PRrating.Text = hraw(189)
        WR7notes.Text = hraw(190)
        WR7exp.Text = hraw(191)
        WR8name.Text = hraw(192)
        WR8runrating.Text = hraw(193)
        WR8style.SelectedItem = hraw(195)
        WR8recrating.Text = hraw(197)
        WR8KRrating.Text = hraw(199)
        WR8PRrating.Text = hraw(200)
        WR8notes.Text = hraw(201)
        WR8exp.Text = hraw(202)
        ' Return slots take 5 entries each (203–207, 208–212 and so on), in the order name, KR,
        ' PR, notes, exp, with no gaps.
        KR1name.Text = hraw(203)
        KR1KRrating.Text = hraw(204)
        KR1PRrating.Text = hraw(205)
        KR1notes.Text = hraw(206)
        KR1exp.Text = hraw(207)
        KR2name.Text = hraw(208)
        KR2KRrating.Text = hraw(209)
        KR2PRrating.Text = hraw(210)
        KR2notes.Text = hraw(211)
        KR2exp.Text = hraw(212)
        KR3name.Text = hraw(213)
        KR3KRrating.Text = hraw(214)
        KR3PRrating.Text = hraw(215)
        KR3notes.Text = hraw(216)
        KR3exp.Text = hraw(217)
        KR4name.Text = hraw(218)
        KR4KRrating.Text = hraw(219)
        KR4PRrating.Text = hraw(220)
        KR4notes.Text = hraw(221)
        KR4exp.Text = hraw(222)
        ' Kicker slots take 9 entries: +0 name, +1 P, +2 short, +3 mid, +4 long, +7 notes and +8
        ' exp. Offsets +5 and +6 are not read.
        K1name.Text = hraw(223)
        K1Prating.Text = hraw(224)
        K1shortrating.Text = hraw(225)
        K1midrating.Text = hraw(226)
        K1longrating.Text = hraw(227)
        K1notes.Text = hraw(230)
        K1exp.Text = hraw(231)
        K2name.Text = hraw(232)
        K2Prating.Text = hraw(233)
        K2shortrating.Text = hraw(234)
        K2midrating.Text = hraw(235)
        K2longrating.Text = hraw(236)
        K2notes.Text = hraw(239)
        K2exp.Text = hraw(240)
        K3name.Text = hraw(241)
        K3Prating.Text = hraw(242)
        K3shortrating.Text = hraw(243)
        K3midrating.Text = hraw(244)
        K3longrating.Text = hraw(245)
        K3notes.Text = hraw(248)
        K3exp.Text = hraw(249)
        K4name.Text = hraw(250)
        K4Prating.Text = hraw(251)
        K4shortrating.Text = hraw(252)
        K4midrating.Text = hraw(253)
        K4longrating.Text = hraw(254)
        K4notes.Text = hraw(257)
        K4exp.Text = hraw(258)
        K5name.Text = hraw(259)
        K5Prating.Text = hraw(260)
        K5shortrating.Text = hraw(261)
        K5midrating.Text = hraw(262)
        K5longrating.Text = hraw(263)
        K5notes.Text = hraw(266)
        K5exp.Text = hraw(267)
        ' Defensive back slots take 9 entries: +0 name, +1 INT, +2 TFL, +3 SK, +5 KR, +6 PR, +7
        ' notes and +8 exp. Offset +4 is skipped.
        DB1name.Text = hraw(268)
        DB1INTrating.Text = hraw(269)
        DB1TFLrating.Text = hraw(270)
        DB1SKrating.Text = hraw(271)
        DB1KRrating.Text = hraw(273)
        DB1PRrating.Text = hraw(274)
        DB1notes.Text = hraw(275)
        DB1exp.Text = hraw(276)
        DB2name.Text = hraw(277)
        DB2INTrating.Text = hraw(278)
        DB2TFLrating.Text = hraw(279)
        DB2SKrating.Text = hraw(280)
        DB2KRrating.Text = hraw(282)
        DB2PRrating.Text = hraw(283)
        DB2notes.Text = hraw(284)
        DB2exp.Text = hraw(285)
        DB3name.Text = hraw(286)
        DB3INTrating.Text = hraw(287)
        DB3TFLrating.Text = hraw(288)
        DB3SKrating.Text = hraw(289)
        DB3KRrating.Text = hraw(291)
        DB3PRrating.Text = hraw(292)
        DB3notes.Text = hraw(293)
        DB3exp.Text = hraw(294)
        DB4name.Text = hraw(295)
        DB4INTrating.Text = hraw(296)
        DB4TFLrating.Text = hraw(297)
        DB4SKrating.Text = hraw(298)
        DB4KRrating.Text = hraw(300)
        DB4PRrating.Text = hraw(301)
        DB4notes.Text = hraw(302)
        DB4exp.Text = hraw(303)
        DB5name.Text = hraw(304)
        DB5INTrating.Text = hraw(305)
        DB5TFLrating.Text = hraw(306)
        DB5SKrating.Text = hraw(307)
        DB5KRrating.Text = hraw(309)
        DB5PRrating.Text = hraw(310)
        DB5notes.Text = hraw(311)
        DB5exp.Text = hraw(312)
        DB6name.Text = hraw(313)
        DB6INTrating.Text = hraw(314)
        DB6TFLrating.Text = hraw(315)
        DB6SKrating.Text = hraw(316)
        DB6KRrating.Text = hraw(318)
        DB6PRrating.Text = hraw(319)
        DB6notes.Text = hraw(320)
        DB6exp.Text = hraw(321)
        ' Linebacker and defensive-line slots have no return ratings and take 7 entries: +0 name,
        ' +1 INT, +2 TFL, +3 SK, +5 notes and +6 exp. Offset +4 is skipped.
        LB1name.Text = hraw(322)
        LB1INTrating.Text = hraw(323)
        LB1TFLrating.Text = hraw(324)
        LB1SKrating.Text = hraw(325)
        LB1notes.Text = hraw(327)
        LB1exp.Text = hraw(328)
        LB2name.Text = hraw(329)
        LB2INTrating.Text = hraw(330)
        LB2TFLrating.Text = hraw(331)
        LB2SKrating.Text = hraw(332)
        LB2notes.Text = hraw(334)
        LB2exp.Text = hraw(335)
        LB3name.Text = hraw(336)
        LB3INTrating.Text = hraw(337)
        LB3TFLrating.Text = hraw(338)
        LB3SKrating.Text = hraw(339)
        LB3notes.Text = hraw(341)
        LB3exp.Text = hraw(342)
        LB4name.Text = hraw(343)
        LB4INTrating.Text = hraw(344)
        LB4TFLrating.Text = hraw(345)
        LB4SKrating.Text = hraw(346)
        LB4notes.Text = hraw(348)
        LB4exp.Text = hraw(349)
        LB5name.Text = hraw(350)
        LB5INTrating.Text = hraw(351)
        LB5TFLrating.Text = hraw(352)
        LB5SKrating.Text = hraw(353)
        LB5notes.Text = hraw(355)
        LB5exp.Text = hraw(356)
        LB6name.Text = hraw(357)
        LB6INTrating.Text = hraw(358)
        LB6TFLrating.Text = hraw(359)
        LB6SKrating.Text = hraw(360)
        LB6notes.Text = hraw(362)
        LB6exp.Text = hraw(363)
        ' The defensive line continues directly after the last linebacker (357–363), starting at
        ' 364 and ending with DL6 at 405. Indices 406–464 are not read by this form.
        DL1name.Text = hraw(364)
        DL1INTrating.Text = hraw(365)
        DL1TFLrating.Text = hraw(366)
        DL1SKrating.Text = hraw(367)
        DL1notes.Text = hraw(369)
        DL1exp.Text = hraw(370)
        DL2name.Text = hraw(371)
        DL2INTrating.Text = hraw(372)
        DL2TFLrating.Text = hraw(373)
        DL2SKrating.Text = hraw(374)
        DL2notes.Text = hraw(376)
        DL2exp.Text = hraw(377)
        DL3name.Text = hraw(378)
        DL3INTrating.Text = hraw(379)
        DL3TFLrating.Text = hraw(380)
        DL3SKrating.Text = hraw(381)
        DL3notes.Text = hraw(383)
        DL3exp.Text = hraw(384)
        DL4name.Text = hraw(385)
        DL4INTrating.Text = hraw(386)
        DL4TFLrating.Text = hraw(387)
        DL4SKrating.Text = hraw(388)
        DL4notes.Text = hraw(390)
        DL4exp.Text = hraw(391)
        DL5name.Text = hraw(392)
        DL5INTrating.Text = hraw(393)
        DL5TFLrating.Text = hraw(394)
        DL5SKrating.Text = hraw(395)
        DL5notes.Text = hraw(397)
        DL5exp.Text = hraw(398)
        DL6name.Text = hraw(399)
        DL6INTrating.Text = hraw(400)
        DL6TFLrating.Text = hraw(401)
        DL6SKrating.Text = hraw(402)
        DL6notes.Text = hraw(404)
        DL6exp.Text = hraw(405)

        ' Season length is read out of index order, from 515, between the defensive and
        ' offensive-line blocks. Like the style boxes, it selects an entry only when an item
        ' equals the stored text.
        SeasonLength.SelectedItem = hraw(515)

        ' Offensive-line slots take 5 entries from 469 to 508: +0 name, +1 run flag, +2 pass flag,
        ' +3 notes and +4 exp.
        OL1name.Text = hraw(469)
        ' A name of zero or one character counts as an empty slot. Its stored flags, notes and exp
        ' are ignored and defaults are shown instead, although the name text itself is still
        ' displayed.
        If OL1name.Text.Length > 1 Then
            ' The flag becomes a list position by negating it and adding one, so a stored 1
            ' selects index 0 and a stored 0 selects index 1. A stored 2 gives -1, which clears
            ' the selection. A result below -1, or one at or beyond the item count, throws
            ' ArgumentOutOfRangeException.
            OL1run.SelectedIndex = CInt(hraw(470)) * -1 + 1
            OL1pass.SelectedIndex = CInt(hraw(471)) * -1 + 1
            OL1notes.Text = hraw(472)
            OL1exp.Text = hraw(473)
        Else
            ' Index 1 is the position a stored flag of 0 would select, so an empty slot looks the
            ' same as one whose flags are both 0.
            OL1run.SelectedIndex = 1
            OL1pass.SelectedIndex = 1
            OL1notes.Text = ""
            OL1exp.Text = ""
        End If
        ' Each remaining line slot repeats the same check five entries further on, so any change
        ' to the empty-slot rule has to be made in all eight blocks.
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
        ' This runs only after every control, including the offensive-line boxes, has received its
        ' loaded value.
        clearcolors()
    End Sub

    ''' <summary>
    ''' MainMenu is made visible before this form is disposed, so the menu is already showing when
    ''' this window goes away.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MainMenu.Visible = True
        ' Dispose closes the window and frees its controls. This handler does not copy the values
        ' shown in those controls back to hraw.
        MyBase.Dispose()
    End Sub

End Class
