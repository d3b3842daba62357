' Picks which player recovers a lost fumble, handles the play-by-play speed and sound options, and
' plays the sound effects used during a game. The two recovery routines choose the side from
' vposssb.Visible: h-prefixed injury flags and hraw when it is visible, v-prefixed flags and vraw
' otherwise. They then narrow the pool of slots by the yards gained and roll Dice until an
' uninjured player comes up, leaving that player's table entry in the shared field fumbleretainer.
' The two option handlers set the shared sound flag, which gates every sound routine, and speed
' indexes above 4 force it off. Crowd-reaction sounds choose cheering or booing from
' vposssb.Visible and neutralgamesite.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the recovering player for a fumble lost on a run and stores that player's hraw or
    ''' vraw entry in fumbleretainer. Runyards sets the pool: below 5 yards draws from twelve LB and
    ''' DL slots, 5 through 9 from the six LB slots, and 10 or more from the six DB slots.
    ''' </summary>
    Sub fumblelostRUNretain()
        Dim randomspot As Integer = 0
        ' Clearing the field first makes the loop below run at least once and discards whatever
        ' the previous recovery left there.
        fumbleretainer = ""
        ' The side is decided only by whether vposssb is visible at the moment of the call.
        ' Visible reads the h-prefixed flags and hraw; hidden reads the v-prefixed flags and vraw.
        If vposssb.Visible = True Then
            ' Each pass rolls one slot. A slot whose injured flag is True leaves fumbleretainer
            ' empty, so the loop ends only once a roll lands on a slot whose flag is False.
            While fumbleretainer = ""
                ' Short gains take the widest pool, and this includes zero or negative yardage.
                ' For example, Runyards = 3 takes this branch, and a roll of 9 picks DL3, which
                ' reads entry 378.
                If Runyards < 5 Then
                    ' Cases 1 to 11 each name one slot and Case Else takes every other value, so
                    ' DL6 is picked on 12 and on any roll outside 1 to 11.
                    randomspot = Dice.Next(1, 13)
                    Select Case randomspot
                        Case 1
                            ' LB and DL entries sit 7 apart starting at 322, so slot n reads index
                            ' 322 + 7 × (n − 1). For example, LB3 reads 322 + 14 = 336, and DL1,
                            ' which is slot 7, reads 322 + 42 = 364.
                            If hLB1injured = False Then fumbleretainer = hraw(322)
                        Case 2
                            If hLB2injured = False Then fumbleretainer = hraw(329)
                        Case 3
                            If hLB3injured = False Then fumbleretainer = hraw(336)
                        Case 4
                            If hLB4injured = False Then fumbleretainer = hraw(343)
                        Case 5
                            If hLB5injured = False Then fumbleretainer = hraw(350)
                        Case 6
                            If hLB6injured = False Then fumbleretainer = hraw(357)
                        Case 7
                            If hDL1injured = False Then fumbleretainer = hraw(364)
                        Case 8
                            If hDL2injured = False Then fumbleretainer = hraw(371)
                        Case 9
                            If hDL3injured = False Then fumbleretainer = hraw(378)
                        Case 10
                            If hDL4injured = False Then fumbleretainer = hraw(385)
                        Case 11
                            If hDL5injured = False Then fumbleretainer = hraw(392)
                        Case Else
                            If hDL6injured = False Then fumbleretainer = hraw(399)
                    End Select
                ElseIf Runyards < 10 Then
                    ' Runyards from 5 through 9 narrows the pool to the six LB slots, using the
                    ' same indexes as the first six cases of the wider pool.
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If hLB1injured = False Then fumbleretainer = hraw(322)
                        Case 2
                            If hLB2injured = False Then fumbleretainer = hraw(329)
                        Case 3
                            If hLB3injured = False Then fumbleretainer = hraw(336)
                        Case 4
                            If hLB4injured = False Then fumbleretainer = hraw(343)
                        Case 5
                            If hLB5injured = False Then fumbleretainer = hraw(350)
                        Case Else
                            If hLB6injured = False Then fumbleretainer = hraw(357)
                    End Select
                Else
                    ' Gains of 10 or more draw from the six DB slots, whose entries are 9 apart
                    ' from 268. DB n reads 268 + 9 × (n − 1), so DB4 reads 268 + 27 = 295.
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If hDB1injured = False Then fumbleretainer = hraw(268)
                        Case 2
                            If hDB2injured = False Then fumbleretainer = hraw(277)
                        Case 3
                            If hDB3injured = False Then fumbleretainer = hraw(286)
                        Case 4
                            If hDB4injured = False Then fumbleretainer = hraw(295)
                        Case 5
                            If hDB5injured = False Then fumbleretainer = hraw(304)
                        Case Else
                            If hDB6injured = False Then fumbleretainer = hraw(313)
                    End Select
                End If
            End While
        Else
            ' Mirrors the branch above for the other side, with identical thresholds and indexes
            ' against the v-prefixed flags and vraw. Any change to slots or indexes has to be
            ' repeated here and in both branches of fumblelostPASSretain.
            While fumbleretainer = ""
                If Runyards < 5 Then
                    randomspot = Dice.Next(1, 13)
                    Select Case randomspot
                        Case 1
                            If vLB1injured = False Then fumbleretainer = vraw(322)
                        Case 2
                            If vLB2injured = False Then fumbleretainer = vraw(329)
                        Case 3
                            If vLB3injured = False Then fumbleretainer = vraw(336)
                        Case 4
                            If vLB4injured = False Then fumbleretainer = vraw(343)
                        Case 5
                            If vLB5injured = False Then fumbleretainer = vraw(350)
                        Case 6
                            If vLB6injured = False Then fumbleretainer = vraw(357)
                        Case 7
                            If vDL1injured = False Then fumbleretainer = vraw(364)
                        Case 8
                            If vDL2injured = False Then fumbleretainer = vraw(371)
                        Case 9
                            If vDL3injured = False Then fumbleretainer = vraw(378)
                        Case 10
                            If vDL4injured = False Then fumbleretainer = vraw(385)
                        Case 11
                            If vDL5injured = False Then fumbleretainer = vraw(392)
                        Case Else
                            If vDL6injured = False Then fumbleretainer = vraw(399)
                    End Select
                ElseIf Runyards < 10 Then
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If vLB1injured = False Then fumbleretainer = vraw(322)
                        Case 2
                            If vLB2injured = False Then fumbleretainer = vraw(329)
                        Case 3
                            If vLB3injured = False Then fumbleretainer = vraw(336)
                        Case 4
                            If vLB4injured = False Then fumbleretainer = vraw(343)
                        Case 5
                            If vLB5injured = False Then fumbleretainer = vraw(350)
                        Case Else
                            If vLB6injured = False Then fumbleretainer = vraw(357)
                    End Select
                Else
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If vDB1injured = False Then fumbleretainer = vraw(268)
                        Case 2
                            If vDB2injured = False Then fumbleretainer = vraw(277)
                        Case 3
                            If vDB3injured = False Then fumbleretainer = vraw(286)
                        Case 4
                            If vDB4injured = False Then fumbleretainer = vraw(295)
                        Case 5
                            If vDB5injured = False Then fumbleretainer = vraw(304)
                        Case Else
                            If vDB6injured = False Then fumbleretainer = vraw(313)
                    End Select
                End If
            End While
        End If
    End Sub
    ''' <summary>
    ''' Uses the same recovery selection as fumblelostRUNretain, with receiveryards in place of
    ''' Runyards for the 5 and 10 yard tests. For example, receiveryards = 7 fails the first test,
    ''' passes the second and picks among the six LB slots.
    ''' </summary>
    Sub fumblelostPASSretain()
        Dim randomspot As Integer = 0
        fumbleretainer = ""
        ' The side comes from vposssb.Visible exactly as in the run version, so both routines pick
        ' from the same side for a given screen state.
        If vposssb.Visible = True Then
            While fumbleretainer = ""
                ' A value of 4 or less, including zero or negative yardage, takes the twelve-slot
                ' pool; Case Else again catches 12 and any unlisted roll.
                If receiveryards < 5 Then
                    randomspot = Dice.Next(1, 13)
                    Select Case randomspot
                        Case 1
                            If hLB1injured = False Then fumbleretainer = hraw(322)
                        Case 2
                            If hLB2injured = False Then fumbleretainer = hraw(329)
                        Case 3
                            If hLB3injured = False Then fumbleretainer = hraw(336)
                        Case 4
                            If hLB4injured = False Then fumbleretainer = hraw(343)
                        Case 5
                            If hLB5injured = False Then fumbleretainer = hraw(350)
                        Case 6
                            If hLB6injured = False Then fumbleretainer = hraw(357)
                        Case 7
                            If hDL1injured = False Then fumbleretainer = hraw(364)
                        Case 8
                            If hDL2injured = False Then fumbleretainer = hraw(371)
                        Case 9
                            If hDL3injured = False Then fumbleretainer = hraw(378)
                        Case 10
                            If hDL4injured = False Then fumbleretainer = hraw(385)
                        Case 11
                            If hDL5injured = False Then fumbleretainer = hraw(392)
                        Case Else
                            If hDL6injured = False Then fumbleretainer = hraw(399)
                    End Select
                ElseIf receiveryards < 10 Then
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If hLB1injured = False Then fumbleretainer = hraw(322)
                        Case 2
                            If hLB2injured = False Then fumbleretainer = hraw(329)
                        Case 3
                            If hLB3injured = False Then fumbleretainer = hraw(336)
                        Case 4
                            If hLB4injured = False Then fumbleretainer = hraw(343)
                        Case 5
                            If hLB5injured = False Then fumbleretainer = hraw(350)
                        Case Else
                            If hLB6injured = False Then fumbleretainer = hraw(357)
                    End Select
                Else
                    ' At 10 or more yards the DB slots use the same 268 + 9 × (n − 1) indexes, so
                    ' a roll of 6 reads entry 313.
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If hDB1injured = False Then fumbleretainer = hraw(268)
                        Case 2
                            If hDB2injured = False Then fumbleretainer = hraw(277)
                        Case 3
                            If hDB3injured = False Then fumbleretainer = hraw(286)
                        Case 4
                            If hDB4injured = False Then fumbleretainer = hraw(295)
                        Case 5
                            If hDB5injured = False Then fumbleretainer = hraw(304)
                        Case Else
                            If hDB6injured = False Then fumbleretainer = hraw(313)
                    End Select
                End If
            End While
        Else
            ' This is the v-prefixed copy with the same slot indexes into vraw, and it repeats
            ' until an uninjured slot is rolled.
            While fumbleretainer = ""
                If receiveryards < 5 Then
                    randomspot = Dice.Next(1, 13)
                    Select Case randomspot
                        Case 1
                            If vLB1injured = False Then fumbleretainer = vraw(322)
                        Case 2
                            If vLB2injured = False Then fumbleretainer = vraw(329)
                        Case 3
                            If vLB3injured = False Then fumbleretainer = vraw(336)
                        Case 4
                            If vLB4injured = False Then fumbleretainer = vraw(343)
                        Case 5
                            If vLB5injured = False Then fumbleretainer = vraw(350)
                        Case 6
                            If vLB6injured = False Then fumbleretainer = vraw(357)
                        Case 7
                            If vDL1injured = False Then fumbleretainer = vraw(364)
                        Case 8
                            If vDL2injured = False Then fumbleretainer = vraw(371)
                        Case 9
                            If vDL3injured = False Then fumbleretainer = vraw(378)
                        Case 10
                            If vDL4injured = False Then fumbleretainer = vraw(385)
                        Case 11
                            If vDL5injured = False Then fumbleretainer = vraw(392)
                        Case Else
                            If vDL6injured = False Then fumbleretainer = vraw(399)
                    End Select
                ElseIf receiveryards < 10 Then
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If vLB1injured = False Then fumbleretainer = vraw(322)
                        Case 2
                            If vLB2injured = False Then fumbleretainer = vraw(329)
                        Case 3
                            If vLB3injured = False Then fumbleretainer = vraw(336)
                        Case 4
                            If vLB4injured = False Then fumbleretainer = vraw(343)
                        Case 5
                            If vLB5injured = False Then fumbleretainer = vraw(350)
                        Case Else
                            If vLB6injured = False Then fumbleretainer = vraw(357)
                    End Select
                Else
                    randomspot = Dice.Next(1, 7)
                    Select Case randomspot
                        Case 1
                            If vDB1injured = False Then fumbleretainer = vraw(268)
                        Case 2
                            If vDB2injured = False Then fumbleretainer = vraw(277)
                        Case 3
                            If vDB3injured = False Then fumbleretainer = vraw(286)
                        Case 4
                            If vDB4injured = False Then fumbleretainer = vraw(295)
                        Case 5
                            If vDB5injured = False Then fumbleretainer = vraw(304)
                        Case Else
                            If vDB6injured = False Then fumbleretainer = vraw(313)
                    End Select
                End If
            End While
        End If
    End Sub
    ''' <summary>
    ''' Maps the selected index to speeed, with a larger index giving a smaller value: index 0 gives
    ''' 1990, down to index 6, which gives 190. Index 7 or higher, or −1 when nothing is selected,
    ''' falls to Case Else and gives 10.
    ''' </summary>
    Private Sub IGoptionSpeed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IGoptionSpeed.SelectedIndexChanged
        Select Case IGoptionSpeed.SelectedIndex
            Case 0
                speeed = 1990
            Case 1
                speeed = 1600
            Case 2
                speeed = 1100
            Case 3
                speeed = 810
            Case 4
                speeed = 590
            Case 5
                speeed = 390
            Case 6
                speeed = 190
            Case Else
                speeed = 10
        End Select
        ' Indexes 5 and up force sound off and set the button text to match, because
        ' IGoptionSound_Click reads the text "OFF" as the off state. Index −1 fails this test, so
        ' clearing the selection sets speeed to 10 while leaving sound as it was.
        If IGoptionSpeed.SelectedIndex > 4 Then
            sound = False
            IGoptionSound.Text = "OFF"
        End If


    End Sub

    ''' <summary>
    ''' The button's own text holds the toggle state. "OFF" means sound is off and a click tries to
    ''' turn it on; any other text means it is on, and a click turns it off.
    ''' </summary>
    Private Sub IGoptionSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IGoptionSound.Click
        If IGoptionSound.Text = "OFF" Then
            ' Sound can be turned on only at speed indexes 0 through 4, which is the same > 4
            ' limit the speed handler applies when it forces sound off.
            If IGoptionSpeed.SelectedIndex > 4 Then
                MsgBox("The Play-By-Play Speed is too high for sound to be allowed on.  Please reduce the Play-By-Play Speed if you want sound effects.", , "PELNORIX Football")
            Else
                sound = True
                IGoptionSound.Text = "ON"

            End If
        Else
            ' Turning sound off is allowed at any speed, and the flag and the text are changed
            ' together so that the next click reads the right state.
            sound = False
            IGoptionSound.Text = "OFF"

        End If

    End Sub

    ''' <summary>
    ''' Each sound routine first checks the shared sound flag and does nothing when it is False.
    ''' Clips play in background mode, so the calling play-by-play code continues without waiting
    ''' for the clip to finish.
    ''' </summary>
    Sub soundcoinflip()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.coinflip, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundkickoff()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.kickoff, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundonsides()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.kickoohcrash, AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' With neutralgamesite equal to 1 the cheer-then-whistle clip plays; any other value plays the
    ''' boo-then-whistle clip.
    ''' </summary>
    Sub soundvonsides()
        If sound = True Then
            If neutralgamesite = 1 Then
                My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.boowhistle, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Plays the cheer whatever neutralgamesite holds, unlike soundvonsides.
    ''' </summary>
    Sub soundhonsides()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' Uses the opposite mapping to soundvonsides: neutralgamesite = 1 plays whistle-then-boo, and
    ''' any other value plays whistle-then-cheer.
    ''' </summary>
    Sub soundvKOob()
        If sound = True Then
            If neutralgamesite = 1 Then
                My.Computer.Audio.Play(My.Resources.whistleboo, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.whistlecheer, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Plays whistle-then-boo whatever neutralgamesite holds, unlike soundvKOob.
    ''' </summary>
    Sub soundhKOob()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.whistleboo, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundballhitswhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.ballhitsgroundwhistle, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundcatch()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.catchcatch, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.whistle, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundtackle()
        If sound = True Then
            ' Dice.Next(1, 8) chooses among seven tackle clips, with Case Else covering 7 and any
            ' value outside the listed cases.
            Select Case Dice.Next(1, 8)
                Case 1
                    My.Computer.Audio.Play(My.Resources.tacklewhistle1, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.tacklewhistle2, AudioPlayMode.Background)
                Case 3
                    My.Computer.Audio.Play(My.Resources.tacklewhistle3, AudioPlayMode.Background)
                Case 4
                    My.Computer.Audio.Play(My.Resources.tacklewhistle4, AudioPlayMode.Background)
                Case 5
                    My.Computer.Audio.Play(My.Resources.tacklewhistle5, AudioPlayMode.Background)
                Case 6
                    My.Computer.Audio.Play(My.Resources.tacklewhistle6, AudioPlayMode.Background)
                Case Else
                    My.Computer.Audio.Play(My.Resources.tacklewhistle7, AudioPlayMode.Background)
            End Select
        End If
    End Sub
    Sub soundrunning()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.running, AudioPlayMode.Background)
        End If
    End Sub
    Sub soundfumble()
        If sound = True Then
            ' Dice.Next(1, 4) chooses among three fumble clips, and Case Else takes 3 and any
            ' other value.
            Select Case Dice.Next(1, 4)
                Case 1
                    My.Computer.Audio.Play(My.Resources.tacklefumble1, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.tacklefumble2, AudioPlayMode.Background)
                Case Else
                    My.Computer.Audio.Play(My.Resources.tacklefumble3, AudioPlayMode.Background)
            End Select
        End If
    End Sub
    Sub soundsnappass()
        If sound = True Then
            ' Dice.Next(1, 7) chooses among six snap-and-pass clips, and Case Else takes 6 and any
            ' other value.
            Select Case Dice.Next(1, 7)
                Case 1
                    My.Computer.Audio.Play(My.Resources.snappass1, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.snappass2, AudioPlayMode.Background)
                Case 3
                    My.Computer.Audio.Play(My.Resources.snappass3, AudioPlayMode.Background)
                Case 4
                    My.Computer.Audio.Play(My.Resources.snappass4, AudioPlayMode.Background)
                Case 5
                    My.Computer.Audio.Play(My.Resources.snappass5, AudioPlayMode.Background)
                Case Else
                    My.Computer.Audio.Play(My.Resources.snappass6, AudioPlayMode.Background)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The clip depends on two inputs. With vposssb visible, neutralgamesite = 1 cheers and any
    ''' other value boos; with vposssb hidden it cheers whatever neutralgamesite holds.
    ''' </summary>
    Public Sub Soundreaction()
        If sound = True Then
            If vposssb.Visible = True Then
                If neutralgamesite = 1 Then
                    My.Computer.Audio.Play(My.Resources.cheer, AudioPlayMode.Background)
                Else
                    My.Computer.Audio.Play(My.Resources.boo, AudioPlayMode.Background)
                End If
            Else
                My.Computer.Audio.Play(My.Resources.cheer, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inverts the Soundscore table: vposssb visible with neutralgamesite = 1 boos, visible with
    ''' any other value cheers, and hidden boos.
    ''' </summary>
    Public Sub SoundFLIPscore()
        If sound = True Then
            If vposssb.Visible = True Then
                If neutralgamesite = 1 Then
                    My.Computer.Audio.Play(My.Resources.boowhistle, AudioPlayMode.Background)
                Else
                    My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
                End If
            Else
                My.Computer.Audio.Play(My.Resources.boowhistle, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same visibility and neutralgamesite table as Soundreaction, using the clips that
    ''' end with a whistle.
    ''' </summary>
    Public Sub Soundscore()
        If sound = True Then
            If vposssb.Visible = True Then
                If neutralgamesite = 1 Then
                    My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
                Else
                    My.Computer.Audio.Play(My.Resources.boowhistle, AudioPlayMode.Background)
                End If
            Else
                My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
            End If
        End If
    End Sub
    Sub soundrunningwhistle()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.runningwhistle, AudioPlayMode.Background)
        End If
    End Sub
    ''' <summary>
    ''' Rolls once from 1 to 4 before the crowd reaction is chosen, so the same number picks clip n
    ''' from either the cheer set or the boo set. The cheer or boo choice follows the Soundreaction
    ''' table.
    ''' </summary>
    Sub soundwrapgoodplay()
        If sound = True Then
            Dim tacklecheer As Integer = Dice.Next(1, 5)
            If vposssb.Visible = True Then
                If neutralgamesite = 1 Then
                    Select Case tacklecheer
                        Case 1
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer1, AudioPlayMode.Background)
                        Case 2
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer2, AudioPlayMode.Background)
                        Case 3
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer3, AudioPlayMode.Background)
                        Case Else
                            My.Computer.Audio.Play(My.Resources.tacklewhistlecheer4, AudioPlayMode.Background)
                    End Select
                Else
                    Select Case tacklecheer
                        Case 1
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo1, AudioPlayMode.Background)
                        Case 2
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo2, AudioPlayMode.Background)
                        Case 3
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo3, AudioPlayMode.Background)
                        Case Else
                            My.Computer.Audio.Play(My.Resources.tacklewhistleboo4, AudioPlayMode.Background)
                    End Select
                End If
            Else
                ' With vposssb hidden the cheer set is used whatever neutralgamesite holds.
                Select Case tacklecheer
                    Case 1
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer1, AudioPlayMode.Background)
                    Case 2
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer2, AudioPlayMode.Background)
                    Case 3
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer3, AudioPlayMode.Background)
                    Case Else
                        My.Computer.Audio.Play(My.Resources.tacklewhistlecheer4, AudioPlayMode.Background)
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Makes the same choice as soundvonsides: neutralgamesite = 1 cheers and any other value boos.
    ''' </summary>
    Sub soundvfumrec()
        If sound = True Then
            If neutralgamesite = 1 Then
                My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
            Else
                My.Computer.Audio.Play(My.Resources.boowhistle, AudioPlayMode.Background)
            End If
        End If
    End Sub
    Sub soundsnap()
        ' The roll is made before the sound check, so Dice advances on every call even with sound
        ' off, while the other routines here roll only when sound is on. Moving the roll inside
        ' the check would change which numbers later Dice calls draw.
        Dim snapvolume As Integer = Dice.Next(1, 7)
        If sound = True Then
            Select Case snapvolume
                Case 1
                    My.Computer.Audio.Play(My.Resources.snap1, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.snap2, AudioPlayMode.Background)
                Case 3
                    My.Computer.Audio.Play(My.Resources.snap3, AudioPlayMode.Background)
                Case 4
                    My.Computer.Audio.Play(My.Resources.snap4, AudioPlayMode.Background)
                Case 5
                    My.Computer.Audio.Play(My.Resources.snap5, AudioPlayMode.Background)
                Case Else
                    My.Computer.Audio.Play(My.Resources.snap6, AudioPlayMode.Background)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Plays the cheer-then-whistle clip whatever neutralgamesite holds, unlike soundvfumrec.
    ''' </summary>
    Sub soundhfumrec()
        If sound = True Then
            My.Computer.Audio.Play(My.Resources.cheerwhistle, AudioPlayMode.Background)
        End If
    End Sub
End Class
