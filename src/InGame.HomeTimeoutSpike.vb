Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one action for the computer-coached home team: a timeout, a spike, or handing off to
    ''' HQBpicker for the next play. The timeout and spike flags are never both set before the final
    ''' dispatch.
    ''' </summary>
    Public Sub Hcpuotimespike()
        ' Cleared on every entry, before any decision is made, so it is reset whichever of the
        ' three actions is dispatched at the end.
        Module1.timergotohspiketo = False
        ' Both flags start False, so any path that never sets them leads to neither a timeout nor
        ' a spike, and control goes to HQBpicker.
        Dim hcputimeout As Boolean = False
        Dim cpuspikeclock As Boolean = False
        Dim lastplay As String
        ' With no timeouts left, only a spike can be chosen. Every later branch sets cpuspikeclock
        ' to False.
        If hTOL = 0 Then
            hcputimeout = False
            cpuspikeclock = False
            ' Clock values are matched as exact strings in 15-second steps, so a time like "1:10"
            ' matches no branch. qtr Mod 2 = 0 covers quarters 2, 4 and 6.
            If Down < 3 And qtr Mod 2 = 0 And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' In quarters 2 and 6 the spike also needs yardline at most 70: Down 2, "0:45",
                ' yardline 60 spikes, while yardline 75 does not.
                If (qtr = 2 Or qtr = 6) And yardline <= 70 Then
                    cpuspikeclock = True
                ElseIf qtr = 4 And hscore <= vscore And hscore + 16 >= vscore Then
                    ' This spike needs the home side tied or trailing by at most 16: hscore 10
                    ' against vscore 24 (down 14) spikes, but against vscore 27 (down 17) it does
                    ' not.
                    cpuspikeclock = True
                End If
            ElseIf Down < 4 And yardline < 50 And qtr Mod 2 = 0 And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' Down 1 and 2 at these clock values are always taken by the first branch, even
                ' when nothing is chosen there, so in practice this branch handles Down 3 with
                ' yardline under 50. That is why no yardline check is made for quarters 2 and 6
                ' here.
                If qtr = 2 Or qtr = 6 Then
                    cpuspikeclock = True
                ElseIf qtr = 4 And hscore <= vscore And hscore + 16 >= vscore Then
                    cpuspikeclock = True
                End If
            ElseIf Down < 3 And qtr = 5 And OTends = True And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                ' In an overtime with OTends set, downs 1 and 2 spike at any listed time, while
                ' down 3 spikes only at "0:15".
                cpuspikeclock = True
            ElseIf Down < 4 And qtr = 5 And OTends = True And Timesb.Text = "0:15" Then
                cpuspikeclock = True
            End If
        ElseIf qtr = 4 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
            ' Fourth quarter with timeouts left, from "3:00" down to "0:15". Because every clock
            ' value of the later even-quarter branch is also listed here, that branch never sees
            ' quarter 4.
            cpuspikeclock = False
            ' On 4th down the deficit decides. Otherwise, in the ElseIf further down, And binds
            ' tighter than Or, so that test means tied, or trailing by 1 to 16.
            If Down = 4 Then
                If (Distance = 1 Or yardline = 1) And vscore > hscore And yardline < 61 Then
                    hcputimeout = True
                ElseIf Timesb.Text = "3:00" And vscore > hscore And hscore + 29 > vscore Then
                    ' At "3:00", trailing by 1 to 28 is enough, because hscore + 29 > vscore
                    ' allows a deficit of up to 28.
                    hcputimeout = True
                ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And vscore > hscore And hscore + 21 > vscore And yardline < 50 Then
                    ' After "3:00", trailing by up to 20 needs yardline under 50. The next test
                    ' allows a deficit of up to 8 at any yardline.
                    hcputimeout = True
                ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And vscore > hscore And hscore + 9 > vscore Then
                    hcputimeout = True
                Else
                    hcputimeout = False
                End If
            ElseIf hscore = vscore Or hscore + 16 >= vscore And hscore < vscore Then
                ' Trailing by at most 8, or tied.
                If hscore + 8 >= vscore Then
                    ' When tied or trailing by at most 8, "0:15" always calls a timeout, whatever
                    ' the yardline.
                    If Timesb.Text = "0:15" Then
                        hcputimeout = True
                    Else
                        ' Under yardline 11 the clock values left are "0:45" and "0:30". The
                        ' timeout is taken at "0:30", and at "0:45" unless it is 3rd down.
                        If yardline < 11 Then
                            If Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "2:30" Or Timesb.Text = "2:00" Or Timesb.Text = "2:15" Or Timesb.Text = "2:45" Or Timesb.Text = "3:00" Then
                                hcputimeout = False
                            Else
                                If Timesb.Text = "0:45" And Down = 3 Then
                                    hcputimeout = False
                                Else
                                    hcputimeout = True
                                End If
                            End If
                        ElseIf yardline < 21 Then
                            ' Yardlines 11 to 20 call a timeout only at "0:45" or "0:30".
                            If Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                                hcputimeout = True
                            Else
                                hcputimeout = False
                            End If
                        Else
                            ' From yardline 21 up, every listed clock value calls a timeout.
                            hcputimeout = True
                        End If
                    End If
                Else
                    ' Trailing by 9 to 16 calls a timeout unless yardline is above 85 with "0:30"
                    ' or "0:15" showing.
                    If yardline > 85 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                        hcputimeout = False
                    Else
                        hcputimeout = True
                    End If
                End If
            Else
                ' Leading, or trailing by more than 16, saves the timeout.
                hcputimeout = False
            End If
        ElseIf qtr Mod 2 = 0 And (Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
            ' Reached only for even quarters other than 4, with "1:45" or less showing.
            cpuspikeclock = False
            ' longtime keeps the largest of hraw entries 228 through 264 in steps of 9. Blank
            ' entries are skipped, and if none is above 0 it stays 0.
            Dim longtime As Integer = 0
            ' hraw holds strings. CInt throws on a non-blank entry that is not numeric. For
            ' entries "48", "", "55", "0", "" longtime ends at 55.
            If hraw(228) <> "" Then
                If CInt(hraw(228)) > longtime Then
                    longtime = hraw(228)
                End If
            End If
            If hraw(237) <> "" Then
                If CInt(hraw(237)) > longtime Then
                    longtime = hraw(237)
                End If
            End If
            If hraw(246) <> "" Then
                If CInt(hraw(246)) > longtime Then
                    longtime = hraw(246)
                End If
            End If
            If hraw(255) <> "" Then
                If CInt(hraw(255)) > longtime Then
                    longtime = hraw(255)
                End If
            End If
            If hraw(264) <> "" Then
                If CInt(hraw(264)) > longtime Then
                    longtime = hraw(264)
                End If
            End If
            ' 4th down at "0:15" calls a timeout in three cases: trailing with Distance under 4 at
            ' yardlines 39 to 44; any yardline under 36; or yardlines 36 to 41 when longtime
            ' exceeds 53. With Distance 6 at yardline 40, longtime 55 gives a timeout and 50 does
            ' not.
            If Down = 4 And Timesb.Text = "0:15" Then
                If Distance < 4 And vscore > hscore And yardline < 45 And yardline > 38 Then
                    hcputimeout = True
                ElseIf yardline < 36 Then
                    hcputimeout = True
                ElseIf yardline < 42 And longtime > 53 Then
                    hcputimeout = True
                Else
                    hcputimeout = False
                End If
            ElseIf hscore - 29 <= vscore Then
                If Down = 4 Then
                    ' 4th down with more than "0:15" left never calls a timeout here.
                    hcputimeout = False
                Else
                    If Timesb.Text = "0:15" Then
                        hcputimeout = True
                    Else
                        If yardline < 11 Then
                            ' Only "0:45" and "0:30" remain after this list. They follow the same
                            ' rule as in the fourth-quarter branch.
                            If Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Then
                                hcputimeout = False
                            Else
                                If Timesb.Text = "0:45" And Down = 3 Then
                                    hcputimeout = False
                                Else
                                    hcputimeout = True
                                End If
                            End If
                        ElseIf yardline < 21 Then
                            If Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                                hcputimeout = True
                            Else
                                hcputimeout = False
                            End If
                        Else
                            ' Yardlines above 70 save the timeout. Yardlines 21 to 70 call one
                            ' unless it is 3rd down with Distance over 7.
                            If yardline > 70 Then
                                hcputimeout = False
                            Else
                                If Down = 3 And Distance > 7 Then
                                    hcputimeout = False
                                Else
                                    hcputimeout = True
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                hcputimeout = False
            End If
        ElseIf qtr = 5 And OTends = True And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
            ' An overtime with OTends set, using the same clock list as the fourth quarter.
            cpuspikeclock = False
            If Down = 4 Then
                If (Distance = 1 Or yardline = 1) And vscore > hscore And yardline < 61 Then
                    hcputimeout = True
                ElseIf Timesb.Text = "3:00" And vscore > hscore And hscore + 29 > vscore Then
                    ' Unlike the fourth-quarter branch, this case calls no timeout. At "3:00" on
                    ' 4th down, only the short-yardage test above can call one.
                    hcputimeout = False
                ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And vscore > hscore And hscore + 21 > vscore And yardline < 50 Then
                    hcputimeout = True
                ElseIf Timesb.Text = "0:15" Then
                    ' At "0:15" on 4th down, yardlines under 88 always call a timeout. Beyond that
                    ' a timeout comes only when home trails.
                    If yardline < 88 Then
                        hcputimeout = True
                    ElseIf hscore < vscore Then
                        hcputimeout = True
                    Else
                        hcputimeout = False
                    End If
                Else
                    hcputimeout = False
                End If
            ElseIf hscore = vscore Or hscore + 16 >= vscore And hscore < vscore Then
                ' Downs 1 to 3, tied or trailing by 1 to 16, call a timeout at every listed clock
                ' value.
                hcputimeout = True
            Else
                hcputimeout = False
            End If
        Else
            ' Every other quarter, clock value or flag state leaves both flags False.
            hcputimeout = False
        End If
        ' pbp.Text must be at least 5 characters long, or Substring throws.
        lastplay = pbp.Text
        ' Keeps the last five characters: a play-by-play ending in "took a knee." yields "knee.".
        lastplay = lastplay.Substring(lastplay.Length - 5, 5)
        ' A play ending in a kneel cancels the timeout. A spike decision is left as is.
        If lastplay = "knee." Then
            hcputimeout = False
        End If
        ' A timeout takes priority over a spike. Both handlers are called directly with Nothing as
        ' sender and event arguments.
        If hcputimeout Then
            HTIMEOUT_Click(Nothing, Nothing)
        ElseIf cpuspikeclock Then
            SPIKE_Click(Nothing, Nothing)
        Else
            ' timeoutallow is cleared only when neither a timeout nor a spike is taken.
            timeoutallow = 0
            ' HQBpicker runs only on this path, so a timeout or spike defers play selection to
            ' whatever those handlers do next.
            HQBpicker()
        End If
    End Sub
End Class
