' Plays the game's sound clips, handles the in-game coach and speed options, and carries out what
' follows a kicker injury, all as members of the InGame form. Every sound routine returns silently
' unless the shared sound flag is True. Many of them choose between two clips by whether vposssb
' is visible or by neutralgamesite, and some pick a random variant through Dice. The option
' handlers toggle on their button text and keep each side's control flags in step with it.
' kickerhurtExecute charges an optional injury timeout, writes the play-by-play and summary lines,
' and marks the kicker out in the flags and grids before calling Clearboxes and
' RecalculateDefenses.
Option Strict Off
Option Explicit On
Imports Microsoft
Imports System.Windows.Forms
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

#Region " Sound options "
    ''' <summary>
    ''' Dice is called before sound is checked, so the roll happens even when sound is off. The clip
    ''' then comes from the vaudible set when vposssb is visible and from the haudible set
    ''' otherwise.
    ''' </summary>
    Sub soundaudible()
        Dim audibles As Integer
        audibles = Dice.Next(1, 7)
        If sound = True Then
            If vposssb.Visible = True Then
                ' Rolls 1 to 5 each pick their own clip, and any other value, such as 6, falls to
                ' Case Else and plays the sixth.
                Select Case audibles
                    Case 1
                        ' Background mode returns at once so game flow continues while the clip
                        ' plays, and a later Play call cuts this clip off.
                        My.Computer.Audio.Play(My.Resources.vaudible1, AudioPlayMode.Background)
                    Case 2
                        My.Computer.Audio.Play(My.Resources.vaudible2, AudioPlayMode.Background)
                    Case 3
                        My.Computer.Audio.Play(My.Resources.vaudible3, AudioPlayMode.Background)
                    Case 4
                        My.Computer.Audio.Play(My.Resources.vaudible4, AudioPlayMode.Background)
                    Case 5
                        My.Computer.Audio.Play(My.Resources.vaudible5, AudioPlayMode.Background)
                    Case Else
                        My.Computer.Audio.Play(My.Resources.vaudible6, AudioPlayMode.Background)
                End Select
            Else
                Select Case audibles
                    Case 1
                        My.Computer.Audio.Play(My.Resources.haudible1, AudioPlayMode.Background)
                    Case 2
                        My.Computer.Audio.Play(My.Resources.haudible2, AudioPlayMode.Background)
                    Case 3
                        My.Computer.Audio.Play(My.Resources.haudible3, AudioPlayMode.Background)
                    Case 4
                        My.Computer.Audio.Play(My.Resources.haudible4, AudioPlayMode.Background)
                    Case 5
                        My.Computer.Audio.Play(My.Resources.haudible5, AudioPlayMode.Background)
                    Case Else
                        My.Computer.Audio.Play(My.Resources.haudible6, AudioPlayMode.Background)
                End Select
            End If
        End If
    End Sub

    Sub soundboo()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.boo, AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' Boos when neutralgamesite is 1 and cheers for any other value, regardless of vposssb.
    ''' </summary>
    Sub soundvhold()
        If sound = True Then
            If neutralgamesite = 1 Then
                My.Computer.Audio.Play(My.Resources.boo, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.cheer, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Sub soundwhistles()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.whistles, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcrowd()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.crowdnoise, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundcheer()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.cheer, AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' With vposssb hidden, the reaction depends on neutralgamesite: 1 gives the cheering variants
    ''' and any other value gives the booing ones. With vposssb visible, the cheering set is always
    ''' used.
    ''' </summary>
    Sub soundTFL()
        If sound = True Then
            Dim audibles As Integer
            audibles = Dice.Next(1, 5)
            If vposssb.Visible = False Then
                If neutralgamesite = 1 Then
                    ' None of these Select blocks has a Case Else, so a roll outside 1 to 4 plays
                    ' nothing.
                    Select Case audibles
                        Case 1
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer1, AudioPlayMode.Background)
                        Case 2
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer2, AudioPlayMode.Background)
                        Case 3
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer3, AudioPlayMode.Background)
                        Case 4
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer4, AudioPlayMode.Background)
                    End Select
                Else
                    Select Case audibles
                        Case 1
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo1, AudioPlayMode.Background)
                        Case 2
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo2, AudioPlayMode.Background)
                        Case 3
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo3, AudioPlayMode.Background)
                        Case 4
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo4, AudioPlayMode.Background)
                    End Select
                End If
            Else
                Select Case audibles
                    Case 1
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer1, AudioPlayMode.Background)
                    Case 2
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer2, AudioPlayMode.Background)
                    Case 3
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer3, AudioPlayMode.Background)
                    Case 4
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer4, AudioPlayMode.Background)
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cheers when vposssb is visible and boos otherwise.
    ''' </summary>
    Sub soundkickblock()
        If sound = True Then
            If vposssb.Visible = True Then
                My.Computer.Audio.Play(My.Resources.kickblockcheer, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.kickblockboo, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same two clips as soundkickblock but with the condition inverted: it cheers when
    ''' vposssb is hidden.
    ''' </summary>
    Sub soundkickpenalty()
        If sound = True Then
            If vposssb.Visible = False Then
                My.Computer.Audio.Play(My.Resources.kickblockcheer, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.kickblockboo, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Sub soundkick()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.kick, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundkickooh()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.kickooh, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundupright()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.ballhitsupright, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundbat()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.bat, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundbathitwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.bathitwhistle, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundbatoohwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.batoohwhistle, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundcatchwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchwhistle, AudioPlayMode.Background)
        End If
    End Sub


    Sub soundcatchcheerwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchcheerwhistle, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchboowhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchboowhistle, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchcheer()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchcheer, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchboo()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchboo, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchtacklewhistle()
        If sound = True Then
            Dim audibles As Integer
            ' Three variants: rolls 1 and 2 pick their own clip, and any other value plays the
            ' third.
            audibles = Dice.Next(1, 4)
            Select Case audibles
                Case 1
                    My.Computer.Audio.Play(My.Resources.catchtacklewhistle1, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.catchtacklewhistle2, AudioPlayMode.Background)
                Case Else
                    My.Computer.Audio.Play(My.Resources.catchtacklewhistle3, AudioPlayMode.Background)
            End Select
        End If
    End Sub

    Sub soundcatchfumble()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchandfumble, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchtacklehwhistlecheer()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchtacklewhistlecheer, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundcatchtacklewhistleboo()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchtacklewhistleboo, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundblock()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.block, AudioPlayMode.Background)
        End If
    End Sub

    Sub soundkneelwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.snapkneel, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundcheerwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
        End If

    End Sub
#End Region
#Region " In-game options "
    ''' <summary>
    ''' The button text is the toggle state. "OFFENSE: CPU" flips to HUMAN and sets vocontrol and
    ''' vkickoffcontrol, and any other text flips back to CPU and clears both.
    ''' </summary>
    Private Sub IGoptionVOFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IGoptionVOFF.Click
        If IGoptionVOFF.Text = "OFFENSE: CPU" Then
            IGoptionVOFF.Text = "OFFENSE: HUMAN"
            vocontrol = True
            vkickoffcontrol = True
        Else
            IGoptionVOFF.Text = "OFFENSE: CPU"
            vocontrol = False
            ' Kickoff control is cleared here even if defense is still HUMAN. The defense handler,
            ' by contrast, keeps it while offense is human.
            vkickoffcontrol = False
        End If
        ' IGoptionVcoord is hidden whenever offense and defense have the same control, both CPU or
        ' both HUMAN. None of these handlers shows it again.
        If vocontrol = vdcontrol Then
            IGoptionVcoord.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' vdcontrol and vstcontrol always change together, and going HUMAN also turns kickoff control
    ''' on.
    ''' </summary>
    Private Sub IGoptionVDEF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IGoptionVDEF.Click
        If IGoptionVDEF.Text = "DEFENSE: CPU" Then
            IGoptionVDEF.Text = "DEFENSE: HUMAN"
            vdcontrol = True
            vstcontrol = True
            vkickoffcontrol = True
        Else
            IGoptionVDEF.Text = "DEFENSE: CPU"
            vdcontrol = False
            vstcontrol = False
            ' Kickoff control is dropped only when offense is also CPU, so a human offense keeps
            ' it.
            If vocontrol = False Then
                vkickoffcontrol = False
            End If
        End If
        If vocontrol = vdcontrol Then
            IGoptionVcoord.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as the V offense button, applied to the h flags and IGoptionHcoord.
    ''' </summary>
    Private Sub IGoptionhOFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IGoptionHOFF.Click
        If IGoptionHOFF.Text = "OFFENSE: CPU" Then
            IGoptionHOFF.Text = "OFFENSE: HUMAN"
            hocontrol = True
            hkickoffcontrol = True
        Else
            IGoptionHOFF.Text = "OFFENSE: CPU"
            hocontrol = False
            hkickoffcontrol = False
        End If
        If hocontrol = hdcontrol Then
            IGoptionHcoord.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as the V defense button, applied to the h flags and IGoptionHcoord.
    ''' </summary>
    Private Sub IGoptionhDEF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IGoptionHDEF.Click
        If IGoptionHDEF.Text = "DEFENSE: CPU" Then
            IGoptionHDEF.Text = "DEFENSE: HUMAN"
            hdcontrol = True
            hstcontrol = True
            hkickoffcontrol = True
        Else
            IGoptionHDEF.Text = "DEFENSE: CPU"
            hdcontrol = False
            hstcontrol = False
            If hocontrol = False Then
                hkickoffcontrol = False
            End If
        End If
        If hocontrol = hdcontrol Then
            IGoptionHcoord.Visible = False
        End If
    End Sub

    Private Sub IGoptionQuicksim_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IGoptionQuicksim.Click
        Dim warn As MsgBoxResult
        warn = MsgBox("This will set the speed to 100x and will reset both teams' coach settings to 'CPU'.  Are you sure you want to do this?", MsgBoxStyle.YesNo, "PELNORIX Football")
        ' Only a Yes answer changes anything. No leaves the speed and every control flag as they
        ' were.
        If warn = vbYes Then
            IGoptionSpeed.SelectedItem = "100x"

            ' The button texts are reset along with the flags, so the next click on each button
            ' toggles from CPU to HUMAN.
            IGoptionVOFF.Text = "OFFENSE: CPU"
            IGoptionHOFF.Text = "OFFENSE: CPU"
            IGoptionHDEF.Text = "DEFENSE: CPU"
            IGoptionVDEF.Text = "DEFENSE: CPU"
            vocontrol = False
            vkickoffcontrol = False
            hocontrol = False
            hkickoffcontrol = False
            vdcontrol = False
            vstcontrol = False
            hdcontrol = False
            hstcontrol = False
            ' All four offense and defense flags are now equal (False), which matches the rule the
            ' toggle handlers use to hide both coord controls.
            IGoptionVcoord.Visible = False
            IGoptionHcoord.Visible = False
        End If
    End Sub
#End Region
#Region " Kicker Injury "

    Sub kickerhurtExecute()
        ' The visibility of vposssb selects the side used throughout: vraw, vTOL and the v grids
        ' when it is visible, and their h counterparts otherwise.
        If vposssb.Visible = True Then
            hurtTeam = vraw(27)
            ' injuryTOpenalty is a one-shot flag, cleared even when no timeout is taken. A timeout
            ' is charged only in quarter 2 or any quarter past 3, at one of four exact clock
            ' strings, and only if one remains, so the count never goes below zero. Example: qtr
            ' 4, Time "1:00" and vTOL 2 give vTOL 1. qtr 3, or Time "1:45", clears the flag and
            ' charges nothing.
            If injuryTOpenalty = True Then
                injuryTOpenalty = False
                If (qtr = 2 Or qtr > 3) And (Time = "2:00" Or Time = "1:30" Or Time = "1:00" Or Time = "0:30") Then
                    If vTOL > 0 Then
                        vTOL = vTOL - 1
                        ' Option Strict Off lets the integer count be assigned straight to Text.
                        vTOLsb.Text = vTOL
                    End If
                End If
            End If
        Else
            ' Mirror of the branch above, using hraw, hTOL and hTOLsb.
            hurtTeam = hraw(27)
            If injuryTOpenalty = True Then
                injuryTOpenalty = False
                If (qtr = 2 Or qtr > 3) And (Time = "2:00" Or Time = "1:30" Or Time = "1:00" Or Time = "0:30") Then
                    If hTOL > 0 Then
                        hTOL = hTOL - 1
                        hTOLsb.Text = hTOL
                    End If
                End If
            End If
        End If
        ' The injured name is whatever FGchooser has selected when this runs. SelectedItem is an
        ' Object, converted to a string under Option Strict Off.
        hurtName = FGchooser.SelectedItem
        PostInjury()
        ' severity is read only after PostInjury() returns. "low" and "mid" each get their own
        ' text, and any other value gets the cart message.
        If severity = "low" Then
            pbp.Text = "He needs help getting off the field. They'll work on " & hurtName & " on the sideline and try to get him back in."
        ElseIf severity = "mid" Then
            pbp.Text = "He needs help getting off the field. " & hurtName & " is done for the day. [Check stats for details]"
        Else
            pbp.Text = "They'll have to bring the cart out for " & hurtName & ". He's done for the day and will be out for some time. [Check stats for details]"
        End If
        ' Refresh repaints the text at once, before the rest of this routine continues.
        pbp.Refresh()
        If vposssb.Visible = True Then
            ' The name is checked against five fixed vraw slots, nine apart. Only the first match
            ' is flagged and lowers vKactive by one, and a name that matches none leaves both the
            ' flags and the count unchanged.
            If hurtName = vraw(223) Then
                vK1injured = True
                vKactive = vKactive - 1
            ElseIf hurtName = vraw(232) Then
                vK2injured = True
                vKactive = vKactive - 1
            ElseIf hurtName = vraw(241) Then
                vK3injured = True
                vKactive = vKactive - 1
            ElseIf hurtName = vraw(250) Then
                vK4injured = True
                vKactive = vKactive - 1
            ElseIf hurtName = vraw(259) Then
                vK5injured = True
                vKactive = vKactive - 1
            End If
            ' Each grid is scanned row by row, and any row whose first cell equals the name gets a
            ' struck-out Arial 8.25 font, so the kicker stays listed but shows as out. An empty
            ' grid ends the loop at once because u starts equal to RowCount.
            Dim u As Integer = 0
            Do Until u = vKdata.RowCount
                If vKdata.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = vKdata(0, u).Value Then
                        vKdata(0, u).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                u = u + 1
            Loop
            ' The counter is reset so the next grid is scanned from row 0.
            u = 0
            Do Until u = vPuntdata.RowCount
                If vPuntdata.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = vPuntdata(0, u).Value Then
                        vPuntdata(0, u).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                u = u + 1
            Loop
            u = 0
            Do Until u = vSpecialist.RowCount
                If vSpecialist.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = vSpecialist(0, u).Value Then
                        vSpecialist(0, u).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                u = u + 1
            Loop
            u = 0
            ' Appends one summary line in the down-and-distance form, with the prior side and yard
            ' line, the injured name and the team value from vraw index 27.
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " INJURY - " & hurtName & " (" & vraw(27) & ")")
        Else
            ' Mirror of the branch above for the h side: the same five hraw slots, the hK flags
            ' and hKactive.
            If hurtName = hraw(223) Then
                hK1injured = True
                hKactive = hKactive - 1
            ElseIf hurtName = hraw(232) Then
                hK2injured = True
                hKactive = hKactive - 1
            ElseIf hurtName = hraw(241) Then
                hK3injured = True
                hKactive = hKactive - 1
            ElseIf hurtName = hraw(250) Then
                hK4injured = True
                hKactive = hKactive - 1
            ElseIf hurtName = hraw(259) Then
                hK5injured = True
                hKactive = hKactive - 1
            End If
            ' Same strike-out scan as above over hKdata, hpuntdata and hSpecialist.
            Dim v As Integer = 0
            Do Until v = hKdata.RowCount
                If hKdata.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = hKdata(0, v).Value Then
                        hKdata(0, v).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                v = v + 1
            Loop
            v = 0
            Do Until v = hpuntdata.RowCount
                If hpuntdata.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = hpuntdata(0, v).Value Then
                        hpuntdata(0, v).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                v = v + 1
            Loop
            v = 0
            Do Until v = hSpecialist.RowCount
                If hSpecialist.RowCount = Nothing Then
                    'nothing
                Else
                    If hurtName = hSpecialist(0, v).Value Then
                        hSpecialist(0, v).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
                    End If
                End If
                v = v + 1
            Loop
            v = 0
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " INJURY - " & hurtName & " (" & hraw(27) & ")")
        End If
        ' Both calls run on either side once the flags, grids and summary are updated.
        Call Clearboxes()
        RecalculateDefenses()
    End Sub

#End Region

End Class
