' Keeps per-side game statistics and scoreboard points, choosing the side by whether vposssb is
' visible and the scoring bucket by the current qtr value. The down methods bump third- and
' fourth-down counters for the side with the ball. The scoring methods add a fixed point value
' both to one quarter bucket and to that side's running total. Endquarter either ends a game tied
' in a fifth period or advances qtr and resets the clock, weather and wind. Two CheckedChanged
' handlers keep the Inbounds and OutofBounds boxes from both being checked.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a first down for the v side when vposssb is visible, otherwise for the h side. On down
    ''' 3 or 4 it also increments both the a and c counters for that down; downs 1 and 2 touch only
    ''' the first-down tally.
    ''' </summary>
    Private Sub Firstdownstats()

        If vposssb.Visible = True Then
            vfirst = vfirst + 1

            If Down = 3 Then
                vthirda = vthirda + 1
                vthirdc = vthirdc + 1
            ElseIf Down = 4 Then
                vfourtha = vfourtha + 1
                vfourthc = vfourthc + 1
            Else
            End If

        Else    'home has possession
            hfirst = hfirst + 1

            If Down = 3 Then
                hthirda = hthirda + 1
                hthirdc = hthirdc + 1
            ElseIf Down = 4 Then
                hfourtha = hfourtha + 1
                hfourthc = hfourthc + 1
            Else
            End If

        End If
    End Sub
    ''' <summary>
    ''' On down 3 or 4 this increments only the a counter and leaves c unchanged, so a rises without
    ''' c. Any other down changes nothing.
    ''' </summary>
    Private Sub Conversionfailure()
        If vposssb.Visible = True Then

            If Down = 3 Then

                vthirda = vthirda + 1

            ElseIf Down = 4 Then

                vfourtha = vfourtha + 1

            Else

            End If

        Else    'home has possession


            If Down = 3 Then

                hthirda = hthirda + 1

            ElseIf Down = 4 Then

                hfourtha = hfourtha + 1

            Else

            End If

        End If
    End Sub
    ''' <summary>
    ''' Does the same third- and fourth-down a and c bookkeeping as Firstdownstats but never adds to
    ''' vfirst or hfirst.
    ''' </summary>
    Private Sub Scoreconv()

        If vposssb.Visible = True Then

            If Down = 3 Then
                vthirda = vthirda + 1
                vthirdc = vthirdc + 1
            ElseIf Down = 4 Then
                vfourtha = vfourtha + 1
                vfourthc = vfourthc + 1
            Else
            End If

        Else    'home has possession


            If Down = 3 Then
                hthirda = hthirda + 1
                hthirdc = hthirdc + 1
            ElseIf Down = 4 Then
                hfourtha = hfourtha + 1
                hfourthc = hfourthc + 1
            Else
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds 6 to the v-side bucket for the current qtr. Values 1 to 4 each pick their own bucket,
    ''' and any other value, such as 5, lands in vOQS. vTQS always gets the same 6, so the buckets
    ''' and the total move together.
    ''' </summary>
    Private Sub Vtdsb()


        If qtr = 1 Then
            v1QS = v1QS + 6
        ElseIf qtr = 2 Then
            v2QS = v2QS + 6
        ElseIf qtr = 3 Then
            v3QS = v3QS + 6
        ElseIf qtr = 4 Then
            v4QS = v4QS + 6
        Else
            vOQS = vOQS + 6
        End If

        vTQS = vTQS + 6
    End Sub

    ''' <summary>
    ''' Mirrors Vtdsb for the h side. For example, qtr 2 adds 6 to both h2QS and hTQS.
    ''' </summary>
    Private Sub Htdsb()

        If qtr = 1 Then
            h1QS = h1QS + 6
        ElseIf qtr = 2 Then
            h2QS = h2QS + 6
        ElseIf qtr = 3 Then
            h3QS = h3QS + 6
        ElseIf qtr = 4 Then
            h4QS = h4QS + 6
        Else
            hOQS = hOQS + 6
        End If

        hTQS = hTQS + 6
    End Sub


    ''' <summary>
    ''' Adds a 3-point score to the current v quarter bucket, or to vOQS past quarter 4, and to
    ''' vTQS.
    ''' </summary>
    Private Sub Vfgsb()
        If qtr = 1 Then
            v1QS = v1QS + 3
        ElseIf qtr = 2 Then
            v2QS = v2QS + 3
        ElseIf qtr = 3 Then
            v3QS = v3QS + 3
        ElseIf qtr = 4 Then
            v4QS = v4QS + 3
        Else
            vOQS = vOQS + 3
        End If

        vTQS = vTQS + 3
    End Sub

    ''' <summary>
    ''' Adds a 3-point score to the h side, using the same qtr routing.
    ''' </summary>
    Private Sub Hfgsb()


        If qtr = 1 Then
            h1QS = h1QS + 3
        ElseIf qtr = 2 Then
            h2QS = h2QS + 3
        ElseIf qtr = 3 Then
            h3QS = h3QS + 3
        ElseIf qtr = 4 Then
            h4QS = h4QS + 3
        Else
            hOQS = hOQS + 3
        End If

        hTQS = hTQS + 3
    End Sub

    ''' <summary>
    ''' Adds a 1-point score to the v side, using the same qtr routing.
    ''' </summary>
    Private Sub Vxpsb()

        If qtr = 1 Then
            v1QS = v1QS + 1
        ElseIf qtr = 2 Then
            v2QS = v2QS + 1
        ElseIf qtr = 3 Then
            v3QS = v3QS + 1
        ElseIf qtr = 4 Then
            v4QS = v4QS + 1
        Else
            vOQS = vOQS + 1
        End If

        vTQS = vTQS + 1
    End Sub
    ''' <summary>
    ''' Adds a 1-point score to the h side, using the same qtr routing.
    ''' </summary>
    Private Sub Hxpsb()

        If qtr = 1 Then
            h1QS = h1QS + 1
        ElseIf qtr = 2 Then
            h2QS = h2QS + 1
        ElseIf qtr = 3 Then
            h3QS = h3QS + 1
        ElseIf qtr = 4 Then
            h4QS = h4QS + 1
        Else
            hOQS = hOQS + 1
        End If

        hTQS = hTQS + 1
    End Sub


    ''' <summary>
    ''' Adds a 2-point score to the v side, using the same qtr routing.
    ''' </summary>
    Private Sub Vsafety2ptsb()

        If qtr = 1 Then
            v1QS = v1QS + 2
        ElseIf qtr = 2 Then
            v2QS = v2QS + 2
        ElseIf qtr = 3 Then
            v3QS = v3QS + 2
        ElseIf qtr = 4 Then
            v4QS = v4QS + 2
        Else
            vOQS = vOQS + 2
        End If

        vTQS = vTQS + 2
    End Sub

    ''' <summary>
    ''' Adds a 2-point score to the h side, using the same qtr routing.
    ''' </summary>
    Private Sub Hsafety2ptsb()


        If qtr = 1 Then
            h1QS = h1QS + 2
        ElseIf qtr = 2 Then
            h2QS = h2QS + 2
        ElseIf qtr = 3 Then
            h3QS = h3QS + 2
        ElseIf qtr = 4 Then
            h4QS = h4QS + 2
        Else
            hOQS = hOQS + 2
        End If

        hTQS = hTQS + 2
    End Sub

    Private Sub OutofBounds_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutofBounds.CheckedChanged
        ' Clearing the other box fires its handler too. That handler only acts when its box is
        ' checked, so the chain stops there. Both boxes may be clear, but these handlers never
        ' leave both checked.
        If OutofBounds.Checked = True Then
            Inbounds.Checked = False
        End If
    End Sub

    Private Sub Inbounds_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Inbounds.CheckedChanged

        If Inbounds.Checked = True Then
            OutofBounds.Checked = False
        End If

    End Sub
    Private Sub Endquarter()


        ' Setting cpustopit, hiding the play and timeout buttons and stopping Timer3 leaves no
        ' control here to start another play.
        If qtr = 5 And OTends = True Then
            pbp.Text = "That's it!  We're out of time!  The game ends in a tie."
            cpustopit = 1
            pbp.Refresh()
            NEXTPLAY.Visible = False
            VTIMEOUT.Visible = False
            HTIMEOUT.Visible = False
            SPIKE.Visible = False
            Run.Visible = False
            PASS.Visible = False
            SPECIAL.Visible = False
            QBKNEEL.Visible = False
            Timer3.Stop()



        Else
            Gamesummary.AppendText(Environment.NewLine + "--- END QUARTER ---")
            soundwhistle()
            Gamesummary.Refresh()

            ' The leading side is named first. On a tie, the else branch names the v side first.
            If (hscore > vscore) Then
                pbp.Text = "That's the end of the quarter, it's the " & hraw(0) & " " & hscore.ToString & ", and the " & vraw(0) & " " & vscore.ToString & "."

            Else
                pbp.Text = "That's the end of the quarter, it's the " & vraw(0) & " " & vscore.ToString & ", and the " & hraw(0) & " " & hscore.ToString & "."
            End If
            ' All ten slots of both injury arrays are checked. The sentence is only appended when
            ' some slot is non-empty, but QInjuryUpdate runs either way.
            If vQinjury(0) <> "" Or vQinjury(1) <> "" Or vQinjury(2) <> "" Or vQinjury(3) <> "" Or vQinjury(4) <> "" Or vQinjury(5) <> "" Or vQinjury(6) <> "" Or vQinjury(7) <> "" Or vQinjury(8) <> "" Or vQinjury(9) <> "" _
            Or hQinjury(0) <> "" Or hQinjury(1) <> "" Or hQinjury(2) <> "" Or hQinjury(3) <> "" Or hQinjury(4) <> "" Or hQinjury(5) <> "" Or hQinjury(6) <> "" Or hQinjury(7) <> "" Or hQinjury(8) <> "" Or hQinjury(9) <> "" Then
                pbp.Text = pbp.Text & " Some injured players are ready to play again."
            End If
            QInjuryUpdate()
            Clearboxes()

            RecalculateDefenses()

            pbp.Refresh()
            ' Lengthens the pause between quarters. For example, 1990 gives CInt(4975.0) = 4975,
            ' and 1000 gives 3000.
            If speeed = 1990 Then
                Timer3.Interval = CInt(speeed * 2.5)
            Else
                Timer3.Interval = speeed * 3
            End If

            qtr = qtr + 1

            ' Once qtr reaches 6, OTends is cleared. The tie ending above only tests for qtr = 5.
            If qtr = 6 Then

                OTends = False
            End If
            qtrsb.Text = CStr(qtr)
            qtrsb.Refresh()

            ' Any QLength other than 15, 12 or 8 falls back to a 5-minute quarter. The Time string
            ' and gameMinutes/gameSeconds are set together so the display and the counters agree.
            If QLength = 15 Then
                Time = "15:00"
                gameMinutes = 15
                gameSeconds = 0
            ElseIf QLength = 12 Then
                Time = "12:00"
                gameMinutes = 12
                gameSeconds = 0
            ElseIf QLength = 8 Then
                Time = "8:00"
                gameMinutes = 8
                gameSeconds = 0
            Else
                Time = "5:00"
                gameMinutes = 5
                gameSeconds = 0
            End If

            Weatherupdate()
            Flipwind()
            Windupdate()

            ' The scoreboard clock is refreshed only after Time has been reset above.
            Timesb.Text = Time
            Timesb.Refresh()
        End If

    End Sub


End Class
