' Decides what the visiting side does at the current game-clock mark: call a timeout, spike the
' ball, or fall through to the normal play picker. When vTOL is zero only a spike can be chosen,
' and otherwise only a timeout, so at most one of the two flags is ever set. The decision reads
' the clock text in Timesb, the quarter, down, distance, yardline and both scores; in even
' non-fourth quarters it also reads five vraw entries. A play-by-play line ending in "knee."
' cancels any timeout. The result is dispatched to VTIMEOUT_Click, SPIKE_Click or VQBpicker.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Public Sub Vcpuotimespike()

        ' Cleared on every call, whatever action is chosen below.
        timergotovspiketo = False
        Dim OTo As Boolean = False
        Dim spikeok As Boolean = False
        If vTOL = 0 Then
            OTo = False
            spikeok = False
            ' The clock must sit exactly on one of these 15-second marks. Any other text, such as
            ' "1:22", matches nothing, so no spike is made.
            If Down < 3 And qtr Mod 2 = 0 And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                If (qtr = 2 Or qtr = 6) And yardline >= 30 Then
                    spikeok = True
                ElseIf qtr = 4 And vscore <= hscore And vscore + 16 >= hscore Then
                    spikeok = True
                End If
            ElseIf Down < 4 And yardline > 50 And qtr Mod 2 = 0 And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                If qtr = 2 Or qtr = 6 Then
                    spikeok = True
                ElseIf qtr = 4 And vscore <= hscore And vscore + 16 >= hscore Then
                    spikeok = True
                End If
            ElseIf Down < 3 And qtr = 5 And OTends = True And (Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                spikeok = True
            ElseIf Down < 4 And qtr = 5 And OTends = True And Timesb.Text = "0:15" Then
                spikeok = True
            End If
        Else
            ' Fourth quarter from 3:00 down to 0:15 in 15-second steps. The timeout logic below
            ' covers 4th down first, then close games on earlier downs.
            If qtr = 4 And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                spikeok = False
                If Down = 4 Then
                    If (Distance = 1 Or yardline = 99) And hscore > vscore And yardline > 39 Then
                        OTo = True
                    ElseIf Timesb.Text = "3:00" And hscore > vscore And vscore + 29 > hscore Then
                        OTo = True
                    ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And hscore > vscore And vscore + 21 > hscore And yardline > 50 Then
                        OTo = True
                    ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And hscore > vscore And vscore + 9 > hscore Then
                        OTo = True
                    Else
                        OTo = False
                    End If
                ElseIf vscore = hscore Or (vscore + 16 >= hscore And vscore < hscore) Then
                    ' Within one score (a deficit of 0 to 8). Deficits of 9 to 16 go to the Else
                    ' at 70.
                    If vscore + 8 >= hscore Then
                        If Timesb.Text = "0:15" Then
                            OTo = True
                        Else
                            If yardline > 89 Then
                                ' Inside the 10, no timeout at 1:00 or earlier marks. At 0:45 one
                                ' is called unless it is third down, and at 0:30 one is always
                                ' called.
                                If Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "2:30" Or Timesb.Text = "2:00" Or Timesb.Text = "2:15" Or Timesb.Text = "2:45" Or Timesb.Text = "3:00" Then
                                    OTo = False
                                Else
                                    If (Timesb.Text = "0:45" And Down = 3) Then
                                        OTo = False
                                    Else
                                        OTo = True
                                    End If
                                End If
                            ElseIf yardline > 79 Then
                                If Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                                    OTo = True
                                Else
                                    OTo = False
                                End If
                            Else
                                OTo = True
                            End If
                        End If
                    Else
                        ' Trailing by 9 to 16: a timeout is called everywhere except deep in the
                        ' visitor's own end in the last 30 seconds.
                        If yardline < 15 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                            OTo = False
                        Else
                            OTo = True
                            'give the ball back to the offense in case of a feild goal.
                        End If
                    End If
                Else
                    OTo = False
                End If

            ElseIf qtr Mod 2 = 0 And (Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                spikeok = False
                ' visemove becomes the largest numeric value among five fixed vraw slots, starting
                ' from 0. Blank slots are skipped. Any non-blank slot must convert with CInt or
                ' this throws.
                Dim visemove As Integer = 0
                If vraw(228) <> "" Then
                    If CInt(vraw(228)) > visemove Then
                        visemove = vraw(228)
                    End If
                End If
                If vraw(237) <> "" Then
                    If CInt(vraw(237)) > visemove Then
                        visemove = vraw(237)
                    End If
                End If
                If vraw(246) <> "" Then
                    If CInt(vraw(246)) > visemove Then
                        visemove = vraw(246)
                    End If
                End If
                If vraw(255) <> "" Then
                    If CInt(vraw(255)) > visemove Then
                        visemove = vraw(255)
                    End If
                End If
                If vraw(264) <> "" Then
                    If CInt(vraw(264)) > visemove Then
                        visemove = vraw(264)
                    End If
                End If
                ' Fourth down on the last tick. A timeout is called for a short-yardage try at
                ' 56-61 while trailing, anywhere past 64, or past 58 when visemove exceeds 53.
                If Down = 4 And Timesb.Text = "0:15" Then
                    If Distance < 4 And hscore > vscore And yardline > 55 And yardline < 62 Then
                        OTo = True
                    ElseIf yardline > 64 Then
                        OTo = True
                    ElseIf yardline > 58 And visemove > 53 Then
                        OTo = True 'go for 55 yards feild goal
                    Else
                        OTo = False
                    End If



                ElseIf vscore - 29 <= hscore Then
                    ' This is never reached when Down = 4 at 0:15, because that case is handled at
                    ' 110. So it covers fourth down at earlier marks.
                    If Down = 4 Then
                        OTo = False
                    ElseIf Timesb.Text = "0:15" Then
                        OTo = True
                    Else
                        If yardline > 89 Then
                            If Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Then
                                OTo = False
                            Else
                                If (Timesb.Text = "0:45" And Down = 3) Then
                                    OTo = False
                                Else
                                    OTo = True
                                End If
                            End If
                        ElseIf yardline > 79 Then
                            If Timesb.Text = "0:45" Or Timesb.Text = "0:30" Then
                                OTo = True
                            Else
                                OTo = False
                            End If
                        Else
                            ' Between the visitor's 30 and the home 21, a timeout is called unless
                            ' it is third-and-more-than-7.
                            If yardline < 30 Then
                                OTo = False
                            Else
                                If (Down = 3 And Distance > 7) Then
                                    OTo = False
                                Else
                                    OTo = True
                                End If

                            End If
                        End If
                    End If
                Else
                    OTo = False
                End If


            ElseIf qtr = 5 And OTends = True And (Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then 'ot turns
                spikeok = False
                If Down = 4 Then
                    If (Distance = 1 Or yardline = 99) And hscore > vscore And yardline > 39 Then 'simple go for it.
                        OTo = True
                    ElseIf Timesb.Text = "3:00" And hscore > vscore And vscore + 29 > hscore Then 'simple punt.
                        OTo = False
                    ElseIf (Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15") And hscore > vscore And vscore + 21 > hscore And yardline > 50 Then 'simple go for it.
                        OTo = True
                    ElseIf Timesb.Text = "0:15" Then
                        ' On the last tick of fourth down, a timeout is called past the 12, or
                        ' when trailing anywhere.
                        If yardline > 12 Then
                            OTo = True 'just run a play.
                        ElseIf vscore < hscore Then
                            OTo = True 'just run a play.
                        Else
                            OTo = False
                        End If
                    Else
                        OTo = False
                    End If

                ElseIf vscore = hscore Or (vscore + 16 >= hscore And vscore < hscore) Then
                    ' In overtime on downs 1-3, any tie or deficit of up to 16 calls a timeout,
                    ' without the field-position tests used in regulation.
                    OTo = True
                Else
                    OTo = False
                End If
            Else
                OTo = False
            End If
        End If

        ' Substring(Length - 5, 5) needs pbp.Text to hold at least five characters, or it throws
        ' ArgumentOutOfRangeException.
        Dim maddd As String = pbp.Text
        maddd = maddd.Substring(maddd.Length - 5, 5)
        If maddd = "knee." Then
            OTo = False
        End If

        ' A timeout takes precedence, though the branches above never set both flags. A spike
        ' survives the "knee." check because only OTo is cleared there.
        If OTo = True Then
            Call VTIMEOUT_Click(Nothing, Nothing)
        ElseIf spikeok = True Then
            Call SPIKE_Click(Nothing, Nothing)
        Else
            ' timeoutallow is reset to 0 only on this path, before the normal play selection runs.
            timeoutallow = 0
            Call VQBpicker()
        End If

    End Sub

End Class
