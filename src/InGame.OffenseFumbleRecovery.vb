' Picks players from the team on offense for audibles and fumbles: a runner chosen in the
' running-back combo box, a healthy lineman as ball carrier, and whoever ends up holding a fumbled
' ball. Each routine first checks vposssb.Visible, then works only on the v-prefixed controls,
' vraw roster and v injury flags, or else only on the h-prefixed ones. Names are read from fixed
' vraw/hraw slots, and Dice rolls repeat until they land on a usable player, so a slot whose
' injury flag is set is rolled past. Results go to the shared fields ballcarrier and
' fumbleretainer or to a combo box selection, and the fumble routines fall back on ballcarrier or
' receivername, so those must be set before they run.
Imports WindowsApplication1.Module1
Imports System.IO.Compression
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a runner by setting the SelectedIndex of vRBComboBox1 or hRBComboBox1 at random,
    ''' leaving the result in the combo box instead of returning it. Header rows are always
    ''' rejected, and so is the quarterback when his flag below is 0; receivers are rejected only a
    ''' limited number of times.
    ''' </summary>
    Sub FindAudibleRunner()
        ' Flag taken from the selected quarterback's roster entry; 0 bars picking that same name
        ' as the runner, and a quarterback matching none of the cases defaults to 1, which allows
        ' it.
        Dim tempnumforaudible As Integer
        If vposssb.Visible = True Then
            ' Quarterback names sit at vraw slots 28, 36, 44 and 52, and each one's flag is read
            ' from the slot five places later.
            Select Case vQBComboBox1.SelectedItem
                Case vraw(28)
                    tempnumforaudible = vraw(33)
                Case vraw(36)
                    tempnumforaudible = vraw(41)
                Case vraw(44)
                    tempnumforaudible = vraw(49)
                Case vraw(52)
                    tempnumforaudible = vraw(57)
                Case Else
                    tempnumforaudible = 1
            End Select
        Else
            ' Same lookup on the h-side roster, with the same slots.
            Select Case hQBCombobox1.SelectedItem
                Case hraw(28)
                    tempnumforaudible = hraw(33)
                Case hraw(36)
                    tempnumforaudible = hraw(41)
                Case hraw(44)
                    tempnumforaudible = hraw(49)
                Case hraw(52)
                    tempnumforaudible = hraw(57)
                Case Else
                    tempnumforaudible = 1
            End Select
        End If
        ' breakloop ends the draw; loopcount counts only receiver draws, because header and
        ' quarterback rejections leave it unchanged.
        Dim breakloop As Boolean = False
        Dim loopcount As Integer = 0
        While breakloop = False
            If vposssb.Visible = True Then
                ' The lower bound of 1 means index 0 is never drawn. A short list is drawn from
                ' its whole length; a list of ten or more has its upper bound fixed at 10, so
                ' entries further down a long list are never reached.
                If vRBComboBox1.Items.Count < 10 Then
                    vRBComboBox1.SelectedIndex = Dice.Next(1, vRBComboBox1.Items.Count)
                Else
                    vRBComboBox1.SelectedIndex = Dice.Next(1, 10)
                End If

                ' Section headers and a barred quarterback simply loop again without touching
                ' loopcount, so they can never end the loop.
                If vRBComboBox1.SelectedItem = "--RUNNING BACKS--" Or vRBComboBox1.SelectedItem = "--QUARTERBACK--" Or vRBComboBox1.SelectedItem = "--WIDE RECEIVERS--" Or (vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem And tempnumforaudible = 0) Then
                    'Nothing
                ElseIf vRBComboBox1.SelectedItem = vraw(115) Or vRBComboBox1.SelectedItem = vraw(126) Or
                        vRBComboBox1.SelectedItem = vraw(137) Or vRBComboBox1.SelectedItem = vraw(148) Or
                        vRBComboBox1.SelectedItem = vraw(159) Or vRBComboBox1.SelectedItem = vraw(170) Or
                        vRBComboBox1.SelectedItem = vraw(181) Or vRBComboBox1.SelectedItem = vraw(192) Then
                    ' A receiver name (vraw 115 to 192 in steps of 11) is turned down while
                    ' loopcount is 0 to 3 and kept on the fifth receiver draw: the count goes 0 to
                    ' 1, 1 to 2, 2 to 3, 3 to 4, then 4 > 3 sets breakloop with that receiver
                    ' still selected.
                    If loopcount > 3 Then
                        breakloop = True
                    Else
                        loopcount = loopcount + 1
                    End If
                Else
                    ' Any other entry, such as a running back, or the quarterback when his flag is
                    ' not 0, is kept at once.
                    breakloop = True
                End If
            Else
                ' Mirror of the v-side draw for hRBComboBox1; loopcount and breakloop are shared,
                ' but only one side runs as long as vposssb.Visible does not change mid-loop.
                If hRBComboBox1.Items.Count < 10 Then
                    hRBComboBox1.SelectedIndex = Dice.Next(1, hRBComboBox1.Items.Count)
                Else
                    hRBComboBox1.SelectedIndex = Dice.Next(1, 10)
                End If


                ' Same rejection rules, comparing against hQBCombobox1 and the h-side header
                ' texts.
                If hRBComboBox1.SelectedItem = "--RUNNING BACKS--" Or hRBComboBox1.SelectedItem = "--QUARTERBACK--" Or hRBComboBox1.SelectedItem = "--WIDE RECEIVERS--" Or (hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem And tempnumforaudible = 0) Then
                    'Nothing
                ElseIf hRBComboBox1.SelectedItem = hraw(115) Or hRBComboBox1.SelectedItem = hraw(126) Or
                        hRBComboBox1.SelectedItem = hraw(137) Or hRBComboBox1.SelectedItem = hraw(148) Or
                        hRBComboBox1.SelectedItem = hraw(159) Or hRBComboBox1.SelectedItem = hraw(170) Or
                        hRBComboBox1.SelectedItem = hraw(181) Or hRBComboBox1.SelectedItem = hraw(192) Then
                    ' The fifth receiver draw is accepted here too, by the same count as on the
                    ' v-side.
                    If loopcount > 3 Then
                        breakloop = True
                    Else
                        loopcount = loopcount + 1
                    End If
                Else
                    breakloop = True
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' Sets ballcarrier to a randomly chosen offensive lineman whose injury flag is clear, taken
    ''' from the eight line slots 469 to 504, five apart.
    ''' </summary>
    Sub injuredOLman()
        Dim rndnumforrtg As Integer
        Dim olreceive As String
        olreceive = ""
        rndnumforrtg = Dice.Next(1, 9)

        If vposssb.Visible = True Then
            ' Each pass rerolls; an injured lineman leaves olreceive empty, so the loop keeps
            ' going until a healthy one is drawn.
            While olreceive = ""
                rndnumforrtg = Dice.Next(1, 9)
                Select Case rndnumforrtg
                    Case 1
                        If vOL1injured = False Then
                            olreceive = vraw(469)
                        End If
                    Case 2
                        If vOL2injured = False Then
                            olreceive = vraw(474)
                        End If
                    Case 3
                        If vOL3injured = False Then
                            olreceive = vraw(479)
                        End If
                    Case 4
                        If vOL4injured = False Then
                            olreceive = vraw(484)
                        End If
                    Case 5
                        If vOL5injured = False Then
                            olreceive = vraw(489)
                        End If
                    Case 6
                        If vOL6injured = False Then
                            olreceive = vraw(494)
                        End If
                    Case 7
                        If vOL7injured = False Then
                            olreceive = vraw(499)
                        End If
                    ' Case Else stands for lineman eight, so any roll other than 1 to 7 lands
                    ' here.
                    Case Else
                        If vOL8injured = False Then
                            olreceive = vraw(504)
                        End If
                End Select
            End While
        Else
            ' Same draw over the h-side linemen and their hOL injury flags.
            While olreceive = ""
                rndnumforrtg = Dice.Next(1, 9)
                Select Case rndnumforrtg
                    Case 1
                        If hOL1injured = False Then
                            olreceive = hraw(469)
                        End If
                    Case 2
                        If hOL2injured = False Then
                            olreceive = hraw(474)
                        End If
                    Case 3
                        If hOL3injured = False Then
                            olreceive = hraw(479)
                        End If
                    Case 4
                        If hOL4injured = False Then
                            olreceive = hraw(484)
                        End If
                    Case 5
                        If hOL5injured = False Then
                            olreceive = hraw(489)
                        End If
                    Case 6
                        If hOL6injured = False Then
                            olreceive = hraw(494)
                        End If
                    Case 7
                        If hOL7injured = False Then
                            olreceive = hraw(499)
                        End If
                    Case Else
                        If hOL8injured = False Then
                            olreceive = hraw(504)
                        End If
                End Select
            End While
        End If
        ' Overwrites the current ball carrier with the chosen lineman.
        ballcarrier = olreceive
    End Sub

    ''' <summary>
    ''' Decides who holds the ball after a fumble on a run: short runs send it among running backs
    ''' and linemen, longer ones among receivers, with the current ballcarrier as the fallback.
    ''' </summary>
    Sub offensefumbleretain()
        ' Must be cleared first because every loop below runs only while fumbleretainer is empty;
        ' a name left over from an earlier fumble would skip the draw entirely.
        fumbleretainer = ""
        Dim rndnumforrtgs As Integer
        rndnumforrtgs = Dice.Next(1, 27)
        If vposssb.Visible = True Then
            ' The 5-yard cut reads Runyards as it stands when called, so it must already hold this
            ' play's gain. Example: Runyards 3 takes this backs-and-line branch, Runyards 5 the
            ' receiver branch.
            If Runyards < 5 Then
                ' Repeats until a draw yields a name; an injured pick leaves fumbleretainer empty
                ' and forces another roll.
                While fumbleretainer = ""
                    rndnumforrtgs = Dice.Next(1, 27)
                    ' Rolls 1 to 5 are running backs (vraw 60 to 104, steps of 11), 6 to 13 the
                    ' eight linemen, and anything from 14 up leaves the ball with ballcarrier. A
                    ' roll of 7 with OL2 healthy gives vraw(474); with OL2 hurt the pass yields
                    ' nothing and the loop rolls again.
                    Select Case rndnumforrtgs
                        Case 1
                            If vRB1injured = False Then
                                fumbleretainer = vraw(60)
                            End If
                        Case 2
                            If vRB2injured = False Then
                                fumbleretainer = vraw(71)
                            End If
                        Case 3
                            If vRB3injured = False Then
                                fumbleretainer = vraw(82)
                            End If
                        Case 4
                            If vRB4injured = False Then
                                fumbleretainer = vraw(93)
                            End If
                        Case 5
                            If vRB5injured = False Then
                                fumbleretainer = vraw(104)
                            End If
                        Case 6
                            If vOL1injured = False Then
                                fumbleretainer = vraw(469)
                            End If
                        Case 7
                            If vOL2injured = False Then
                                fumbleretainer = vraw(474)
                            End If
                        Case 8
                            If vOL3injured = False Then
                                fumbleretainer = vraw(479)
                            End If
                        Case 9
                            If vOL4injured = False Then
                                fumbleretainer = vraw(484)
                            End If
                        Case 10
                            If vOL5injured = False Then
                                fumbleretainer = vraw(489)
                            End If
                        Case 11
                            If vOL6injured = False Then
                                fumbleretainer = vraw(494)
                            End If
                        Case 12
                            If vOL7injured = False Then
                                fumbleretainer = vraw(499)
                            End If
                        Case 13
                            If vOL8injured = False Then
                                fumbleretainer = vraw(504)
                            End If
                        ' The fallback takes ballcarrier as it is, with no injury check; if
                        ' ballcarrier is empty the loop just rolls again.
                        Case Else
                            fumbleretainer = ballcarrier
                    End Select
                End While
            Else
                ' Receiver branch for runs of 5 yards or more.
                While fumbleretainer = ""
                    rndnumforrtgs = Dice.Next(1, 27)
                    ' Each receiver owns two roll values, 1 and 2 for WR1 up to 15 and 16 for WR8;
                    ' rolls of 17 and above keep the ball with ballcarrier. Example: a roll of 9
                    ' or 10 with WR5 healthy gives vraw(159).
                    Select Case rndnumforrtgs
                        Case 1 To 2
                            If vWR1injured = False Then
                                fumbleretainer = vraw(115)
                            End If
                        Case 3 To 4
                            If vWR2injured = False Then
                                fumbleretainer = vraw(126)
                            End If
                        Case 5 To 6
                            If vWR3injured = False Then
                                fumbleretainer = vraw(137)
                            End If
                        Case 7 To 8
                            If vWR4injured = False Then
                                fumbleretainer = vraw(148)
                            End If
                        Case 9 To 10
                            If vWR5injured = False Then
                                fumbleretainer = vraw(159)
                            End If
                        Case 11 To 12
                            If vWR6injured = False Then
                                fumbleretainer = vraw(170)
                            End If
                        Case 13 To 14
                            If vWR7injured = False Then
                                fumbleretainer = vraw(181)
                            End If
                        Case 15 To 16
                            If vWR8injured = False Then
                                fumbleretainer = vraw(192)
                            End If
                        Case Else
                            fumbleretainer = ballcarrier
                    End Select
                End While
            End If
        Else
            ' Same two branches on the h-side roster and injury flags, with the same Runyards
            ' threshold.
            If Runyards < 5 Then
                While fumbleretainer = ""
                    rndnumforrtgs = Dice.Next(1, 27)
                    Select Case rndnumforrtgs
                        Case 1
                            If hRB1injured = False Then
                                fumbleretainer = hraw(60)
                            End If
                        Case 2
                            If hRB2injured = False Then
                                fumbleretainer = hraw(71)
                            End If
                        Case 3
                            If hRB3injured = False Then
                                fumbleretainer = hraw(82)
                            End If
                        Case 4
                            If hRB4injured = False Then
                                fumbleretainer = hraw(93)
                            End If
                        Case 5
                            If hRB5injured = False Then
                                fumbleretainer = hraw(104)
                            End If
                        Case 6
                            If hOL1injured = False Then
                                fumbleretainer = hraw(469)
                            End If
                        Case 7
                            If hOL2injured = False Then
                                fumbleretainer = hraw(474)
                            End If
                        Case 8
                            If hOL3injured = False Then
                                fumbleretainer = hraw(479)
                            End If
                        Case 9
                            If hOL4injured = False Then
                                fumbleretainer = hraw(484)
                            End If
                        Case 10
                            If hOL5injured = False Then
                                fumbleretainer = hraw(489)
                            End If
                        Case 11
                            If hOL6injured = False Then
                                fumbleretainer = hraw(494)
                            End If
                        Case 12
                            If hOL7injured = False Then
                                fumbleretainer = hraw(499)
                            End If
                        Case 13
                            If hOL8injured = False Then
                                fumbleretainer = hraw(504)
                            End If
                        Case Else
                            fumbleretainer = ballcarrier
                    End Select
                End While
            Else
                ' h-side receiver branch, with the same pairing of rolls to receivers.
                While fumbleretainer = ""
                    rndnumforrtgs = Dice.Next(1, 27)
                    Select Case rndnumforrtgs
                        Case 1 To 2
                            If hWR1injured = False Then
                                fumbleretainer = hraw(115)
                            End If
                        Case 3 To 4
                            If hWR2injured = False Then
                                fumbleretainer = hraw(126)
                            End If
                        Case 5 To 6
                            If hWR3injured = False Then
                                fumbleretainer = hraw(137)
                            End If
                        Case 7 To 8
                            If hWR4injured = False Then
                                fumbleretainer = hraw(148)
                            End If
                        Case 9 To 10
                            If hWR5injured = False Then
                                fumbleretainer = hraw(159)
                            End If
                        Case 11 To 12
                            If hWR6injured = False Then
                                fumbleretainer = hraw(170)
                            End If
                        Case 13 To 14
                            If hWR7injured = False Then
                                fumbleretainer = hraw(181)
                            End If
                        Case 15 To 16
                            If hWR8injured = False Then
                                fumbleretainer = hraw(192)
                            End If
                        Case Else
                            fumbleretainer = ballcarrier
                    End Select
                End While
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chooses who holds the ball after a receiver's fumble: one of eight receivers at random,
    ''' skipping injured ones, or receivername itself.
    ''' </summary>
    Sub receiverfumbleretain()
        ' Cleared so the loop always draws; the result stays in the shared fumbleretainer field
        ' for the caller.
        fumbleretainer = ""
        Dim rndnumforrtgs As Integer
        rndnumforrtgs = Dice.Next(1, 10)
        If vposssb.Visible = True Then
            While fumbleretainer = ""
                rndnumforrtgs = Dice.Next(1, 10)
                ' Rolls 1 to 8 select WR1 to WR8 (vraw 115 to 192); any other roll gives the ball
                ' back to receivername, which must already be set or the loop keeps rolling. A
                ' roll of 4 with WR4 healthy gives vraw(148).
                Select Case rndnumforrtgs
                    Case 1
                        If vWR1injured = False Then
                            fumbleretainer = vraw(115)
                        End If
                    Case 2
                        If vWR2injured = False Then
                            fumbleretainer = vraw(126)
                        End If
                    Case 3
                        If vWR3injured = False Then
                            fumbleretainer = vraw(137)
                        End If
                    Case 4
                        If vWR4injured = False Then
                            fumbleretainer = vraw(148)
                        End If
                    Case 5
                        If vWR5injured = False Then
                            fumbleretainer = vraw(159)
                        End If
                    Case 6
                        If vWR6injured = False Then
                            fumbleretainer = vraw(170)
                        End If
                    Case 7
                        If vWR7injured = False Then
                            fumbleretainer = vraw(181)
                        End If
                    Case 8
                        If vWR8injured = False Then
                            fumbleretainer = vraw(192)
                        End If
                    Case Else
                        fumbleretainer = receivername
                End Select
            End While
        Else
            ' Same draw over the h-side receivers, falling back on receivername as well.
            While fumbleretainer = ""
                rndnumforrtgs = Dice.Next(1, 10)
                Select Case rndnumforrtgs
                    Case 1
                        If hWR1injured = False Then
                            fumbleretainer = hraw(115)
                        End If
                    Case 2
                        If hWR2injured = False Then
                            fumbleretainer = hraw(126)
                        End If
                    Case 3
                        If hWR3injured = False Then
                            fumbleretainer = hraw(137)
                        End If
                    Case 4
                        If hWR4injured = False Then
                            fumbleretainer = hraw(148)
                        End If
                    Case 5
                        If hWR5injured = False Then
                            fumbleretainer = hraw(159)
                        End If
                    Case 6
                        If hWR6injured = False Then
                            fumbleretainer = hraw(170)
                        End If
                    Case 7
                        If hWR7injured = False Then
                            fumbleretainer = hraw(181)
                        End If
                    Case 8
                        If hWR8injured = False Then
                            fumbleretainer = hraw(192)
                        End If
                    Case Else
                        fumbleretainer = receivername
                End Select
            End While
        End If
    End Sub
End Class
