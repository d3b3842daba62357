Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The free kick after a safety. The side that gave up the safety still holds the ball and
    ''' kicks from its own 20; a computer-run kicking unit sends it at once (safetypuntAWAY),
    ''' otherwise the SEND FREE KICK button waits for a click.
    ''' </summary>
    Sub Safetykickoff()
        Dim vkick As Boolean = vposssb.Visible
        If vkick Then
            yardline = 20
            PrepareKickoff(vraw, hraw, New Boolean() {vK1injured, vK2injured, vK3injured, vK4injured, vK5injured})
            If playerchooser.Items.Contains(vraw(416)) Then playerchooser.SelectedItem = vraw(416)
            priorside = vraw(27)
        Else
            yardline = 80
            PrepareKickoff(hraw, vraw, New Boolean() {hK1injured, hK2injured, hK3injured, hK4injured, hK5injured})
            If playerchooser.Items.Contains(hraw(416)) Then playerchooser.SelectedItem = hraw(416)
            priorside = hraw(27)
        End If
        prioryardline = "20"
        puntORsafety = "sends the free kick"
        puntreturnaverage = kickreturnrating
        pbp.Text = "After the safety, the " & If(vkick, vraw(0), hraw(0)) & " will free kick from their own 20. " & playerchooser.SelectedItem & " will send it to " & kickreturner & "..."
        pbp.Refresh()
        If vkick And vstcontrol Or Not vkick And hstcontrol Then
            safetyPunter.Visible = True
            Timer3.Enabled = False
        Else
            safetypuntAWAY = True
            Timer3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Holding on the team returning a free kick or punt (ActionSPKRtackle logged the return).
    ''' </summary>
    Sub Safetykickholdingaction()
        soundvhold()
        If vposssb.Visible Then KickHolding(vraw, -10, "") Else KickHolding(hraw, 10, "")
        safetykickresolution = True
    End Sub

    ''' <summary>
    ''' The returning side keeps a free kick or punt at yardline: the return goes into the punt or
    ''' kick return stats and the returning side starts a series.
    ''' </summary>
    Sub SafetykickresolEND()
        Dim side As String = If(vposssb.Visible, "v", "h")
        If injuredNOSTATS = False Then
            If puntORsafety = "punts" Then
                KRgridAdd(If(side = "v", vPRdata, hPRdata), puntreturnyds, 0)
                KRcount(side, "prn", 1)
                KRcount(side, "pry", puntreturnyds)
            Else
                KRgridAdd(If(side = "v", vKRData, hKRdata), puntreturnyds, 0)
                KRcount(side, "krn", 1)
                KRcount(side, "kry", puntreturnyds)
            End If
        End If
        If side = "v" Then KickSeries(vraw(0), yardline >= 90) Else KickSeries(hraw(0), yardline <= 10)
    End Sub

    ''' <summary>
    ''' The returner fumbled a free kick or punt return and the kicking side recovers.
    ''' </summary>
    Sub SafetyKRfumlostaction()
        Dim vret As Boolean = vposssb.Visible
        Dim side As String = If(vret, "v", "h")
        Dim st As String = If(puntORsafety = "punts", "pr", "kr")
        If vret Then BalltoHometeam() Else BalltoVisteam()
        specialfumblename()
        If vret Then soundhfumrec() Else soundvfumrec()
        Dim team As String = If(vret, hraw(0), vraw(0))
        pbp.Text = "The " & team & " recover the fumble! " & fumbleretainer & "!"
        pbp.Refresh()
        Gamesummary.AppendText(Environment.NewLine & If(puntORsafety = "sends the free kick", "- & --", Down & " & " & Distancesb.Text) & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards, fum lost - " & fumbleretainer & " recovers")
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(team))
        Gamesummary.Refresh()
        If vret Then vturn = vturn + 1 Else hturn = hturn + 1
        If st = "pr" Then
            KRgridAdd(If(vret, vPRdata, hPRdata), puntreturnyds, 0, 1)
        Else
            KRgridAdd(If(vret, vKRData, hKRdata), puntreturnyds, 0, 1)
        End If
        KRcount(side, st & "n", 1)
        KRcount(side, st & "y", puntreturnyds)
        KRcount(side, st & "f", 1)
        KickSeries(team, Not vret And yardline >= 90 Or vret And yardline <= 10, False)
        Clock()
        If vret Then Otcheckvposs() Else Otcheckhposs()
    End Sub

    ' ---- Shared helpers of the kick steps ----

    ''' <summary>
    ''' A Module1 field by name, such as "hWR2kry" or "vK1KO".
    ''' </summary>
    Function ModField(ByVal name As String) As System.Reflection.FieldInfo
        Return GetType(Module1).GetField(name, System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)
    End Function

    ''' <summary>
    ''' Finds kickreturner on the roster (RB, WR, KR and DB slots), sets kickreturnrating from his
    ''' kick return rating (70 when none) and returns his slot, such as "WR2", or "".
    ''' </summary>
    Function KRslot(raw() As String) As String
        kickreturnrating = 70
        For Each g As Object() In {New Object() {"RB", 60, 11, 5, 7}, New Object() {"WR", 115, 11, 8, 7}, New Object() {"KR", 203, 5, 4, 1}, New Object() {"DB", 268, 9, 6, 5}}
            For n As Integer = 1 To g(3)
                Dim i As Integer = g(1) + g(2) * (n - 1)
                If raw(i) = kickreturner Then
                    If Val(raw(i + g(4))) > 70 Then kickreturnrating = Val(raw(i + g(4)))
                    Return g(0) & n
                End If
            Next
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Adds amount to the returner's season counter (krn, kry, krt, krf or the pr ones).
    ''' </summary>
    Sub KRcount(ByVal side As String, ByVal stat As String, ByVal amount As Integer)
        Dim slot As String = KRslot(If(side = "v", vraw, hraw))
        If slot = "" Then Exit Sub
        Dim f As System.Reflection.FieldInfo = ModField(side & slot & stat)
        f.SetValue(Nothing, CInt(f.GetValue(Nothing)) + amount)
    End Sub

    ''' <summary>
    ''' One more return for kickreturner in a return table (columns: name, returns, yards, TD,
    ''' fumbles lost). Rows 0 and 1 are used, as in the other return updates.
    ''' </summary>
    Sub KRgridAdd(grid As DataGridView, ByVal yds As Integer, ByVal td As Integer, Optional ByVal fum As Integer = 0)
        Dim r As Integer = 0
        If grid(0, 0).Value <> kickreturner And (grid(0, 1).Value = kickreturner Or IsNumeric(grid(1, 0).Value)) Then r = 1
        If grid(0, r).Value <> kickreturner Or IsNumeric(grid(1, r).Value) = False Then
            grid(0, r).Value = kickreturner
            grid(1, r).Value = 0
            grid(2, r).Value = 0
            grid(3, r).Value = 0
            grid(4, r).Value = 0
        End If
        grid(1, r).Value = CInt(grid(1, r).Value) + 1
        grid(2, r).Value = CInt(grid(2, r).Value) + yds
        grid(3, r).Value = CInt(grid(3, r).Value) + td
        grid(4, r).Value = CInt(grid(4, r).Value) + fum
        grid.Refresh()
    End Sub

    ''' <summary>
    ''' Counts a kickoff ("KO") or touchback ("TB") for the kicker in playerchooser and shows
    ''' "touchbacks / kickoffs" in his row of the specialist table: the first row that is blank or
    ''' already holds him, else a new row.
    ''' </summary>
    Sub KickerCount(ByVal side As String, ByVal what As String)
        Dim raw() As String = If(side = "v", vraw, hraw)
        Dim grid As DataGridView = If(side = "v", vSpecialist, hSpecialist)
        Dim n As Integer = 5
        For k As Integer = 1 To 4
            If playerchooser.SelectedItem = raw(214 + 9 * k) Then
                n = k
                Exit For
            End If
        Next
        Dim f As System.Reflection.FieldInfo = ModField(side & "K" & n & what)
        f.SetValue(Nothing, CInt(f.GetValue(Nothing)) + 1)
        Dim shown As String = ModField(side & "K" & n & "TB").GetValue(Nothing) & " / " & ModField(side & "K" & n & "KO").GetValue(Nothing)
        For r As Integer = 0 To grid.RowCount - 1
            If grid.Rows(r).IsNewRow Then Exit For
            If grid(0, r).Value = "" Or grid(0, r).Value = playerchooser.SelectedItem Then
                grid(0, r).Value = playerchooser.SelectedItem
                grid(1, r).Value = shown
                grid.Refresh()
                Exit Sub
            End If
        Next
        grid.Rows.Add(New String() {playerchooser.SelectedItem, shown})
    End Sub

    ''' <summary>
    ''' The kickoff spot chosen in TeamSelect (30, 35 or 40).
    ''' </summary>
    Function KOspot() As Integer
        If TeamSelect.KOfromBOX.SelectedItem = "30" Then Return 30
        If TeamSelect.KOfromBOX.SelectedItem = "40" Then Return 40
        Return 35
    End Function

    ''' <summary>
    ''' yardline as the announcer says it, named for the side of the field it is on.
    ''' </summary>
    Function KickSpot() As String
        If yardline = 50 Then Return "midfield"
        If yardline > 50 Then Return "the " & hraw(465) & " " & 100 - yardline & "-yard line"
        Return "the " & vraw(465) & " " & yardline & "-yard line"
    End Function

    ''' <summary>
    ''' The summary line of a returned kickoff; the length is counted from the chosen spot.
    ''' </summary>
    Function KickLine() As String
        Return "- & -- @ " & If(gotovkickoff = 1, vraw(27), hraw(27)) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff " & (kickoffdistance + 35 - KOspot()) & " yards -- returned by " & kickreturner & " " & kickreturn & " yards"
    End Function

    ''' <summary>
    ''' The drive header of the summary: team, clock, quarter and score, leader first.
    ''' </summary>
    Function ScoreHeader(ByVal team As String) As String
        Timeforsum()
        If vscore > hscore Then
            currentScore = vscore & "-" & hscore & " " & vraw(27)
        ElseIf vscore < hscore Then
            currentScore = hscore & "-" & vscore & " " & hraw(27)
        Else
            currentScore = vscore & "-" & hscore
        End If
        Return "--- " & team & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---"
    End Function

End Class
