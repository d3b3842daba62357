' Handles the breaks between periods: the halftime announcement, the restart for the second half,
' and the start of overtime. Halftimestartaction posts the score and an injury notice, then
' refreshes injuries and defenses. It starts Timer3 with a long delay and sets halftimeEND.
' Halftimeendaction advances qtr, resets timeouts, the clock, weather and wind, and names the team
' that receives the ball. StartingupOTaction advances qtr for overtime and sets possessions and
' timeouts by overtimeselection, then either arms the automatic coin toss or shows the Heads/Tails
' buttons.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Public Sub Halftimestartaction()
        soundwhistle()
        Gamesummary.AppendText(Environment.NewLine & "--- HALFTIME ---")
        downsb.Text = ""
        Distancesb.Text = ""
        downsb.Refresh()
        Distancesb.Refresh()
        Gamesummary.Refresh()
        fourthdowncallout = False
        fourthcalledout = False
        ' Quarters after the fourth are overtime, so this branch runs for a halftime inside
        ' overtime and skips the score line.
        If qtr > 4 Then
            pbp.Text = "We've reached halftime of overtime! This game just won't end!"
            ' The notice appears if any of the forty slots in the four ten-entry injury arrays is
            ' non-empty. The check runs before HInjuryUpdate and QInjuryUpdate change those
            ' arrays.
            If vHinjury(0) <> "" Or vHinjury(1) <> "" Or vHinjury(2) <> "" Or vHinjury(3) <> "" Or vHinjury(4) <> "" Or vHinjury(5) <> "" Or vHinjury(6) <> "" Or vHinjury(7) <> "" Or vHinjury(8) <> "" Or vHinjury(9) <> "" Or
          hHinjury(0) <> "" Or hHinjury(1) <> "" Or hHinjury(2) <> "" Or hHinjury(3) <> "" Or hHinjury(4) <> "" Or hHinjury(5) <> "" Or hHinjury(6) <> "" Or hHinjury(7) <> "" Or hHinjury(8) <> "" Or hHinjury(9) <> "" Or
          vQinjury(0) <> "" Or vQinjury(1) <> "" Or vQinjury(2) <> "" Or vQinjury(3) <> "" Or vQinjury(4) <> "" Or vQinjury(5) <> "" Or vQinjury(6) <> "" Or vQinjury(7) <> "" Or vQinjury(8) <> "" Or vQinjury(9) <> "" Or
          hQinjury(0) <> "" Or hQinjury(1) <> "" Or hQinjury(2) <> "" Or hQinjury(3) <> "" Or hQinjury(4) <> "" Or hQinjury(5) <> "" Or hQinjury(6) <> "" Or hQinjury(7) <> "" Or hQinjury(8) <> "" Or hQinjury(9) <> "" Then
                pbp.Text = pbp.Text & " Some injured players are ready to play again."
            End If

            HInjuryUpdate()
            QInjuryUpdate()
            Clearboxes()
            RecalculateDefenses()
            pbp.Refresh()
        Else
            ' The leader is named first. A tie, such as 14-14, falls to the Else branch, which
            ' names the visitors first.
            If hscore > vscore Then
                ' The stadium name is the text before " - ". If Stadiumname lacks that separator,
                ' IndexOf returns -1 and Substring throws.
                pbp.Text = "Halftime at " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & "! It's the " & hraw(0) & " " & hscore.ToString & ", and the " & vraw(0) & " " & vscore.ToString & "."
            Else
                pbp.Text = "Halftime at " & Stadiumname.Text.Substring(0, Stadiumname.Text.IndexOf(" - ")) & "! It's the " & vraw(0) & " " & vscore.ToString & ", and the " & hraw(0) & " " & hscore.ToString & "."
            End If
            If vHinjury(0) <> "" Or vHinjury(1) <> "" Or vHinjury(2) <> "" Or vHinjury(3) <> "" Or vHinjury(4) <> "" Or vHinjury(5) <> "" Or vHinjury(6) <> "" Or vHinjury(7) <> "" Or vHinjury(8) <> "" Or vHinjury(9) <> "" Or
          hHinjury(0) <> "" Or hHinjury(1) <> "" Or hHinjury(2) <> "" Or hHinjury(3) <> "" Or hHinjury(4) <> "" Or hHinjury(5) <> "" Or hHinjury(6) <> "" Or hHinjury(7) <> "" Or hHinjury(8) <> "" Or hHinjury(9) <> "" Or
          vQinjury(0) <> "" Or vQinjury(1) <> "" Or vQinjury(2) <> "" Or vQinjury(3) <> "" Or vQinjury(4) <> "" Or vQinjury(5) <> "" Or vQinjury(6) <> "" Or vQinjury(7) <> "" Or vQinjury(8) <> "" Or vQinjury(9) <> "" Or
          hQinjury(0) <> "" Or hQinjury(1) <> "" Or hQinjury(2) <> "" Or hQinjury(3) <> "" Or hQinjury(4) <> "" Or hQinjury(5) <> "" Or hQinjury(6) <> "" Or hQinjury(7) <> "" Or hQinjury(8) <> "" Or hQinjury(9) <> "" Then
                pbp.Text = pbp.Text & " Some injured players are ready to play again."
            End If

            HInjuryUpdate()
            QInjuryUpdate()
            Clearboxes()
            RecalculateDefenses()
            pbp.Refresh()
        End If
        pbp.Refresh()
        ' The halftime pause is longer than a normal delay. When speeed is 1990 the interval is
        ' CInt(4975.0) = 4975 ms. Otherwise it is three times speeed, so 1000 gives 3000 ms.
        If speeed = 1990 Then
            Timer3.Interval = CInt(speeed * 2.5)
        Else
            Timer3.Interval = speeed * 3
        End If
        Timer3.Start()
        ' Marks that halftime has begun and still needs its ending step.
        halftimeEND = True
    End Sub
    Public Sub Halftimeendaction()


        ' Starts the next quarter. Both sides then get three timeouts back.
        qtr = qtr + 1
        qtrsb.Text = qtr
        qtrsb.Refresh()
        vTOL = 3
        hTOL = 3
        vTOLsb.Text = vTOL
        hTOLsb.Text = hTOL
        vTOLsb.Refresh()
        hTOLsb.Refresh()
        'LET THEM KNOW WHO GETS TO START THE HALF.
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
        Call Weatherupdate()
        Call Windupdate()
        Timesb.Text = Time
        Timesb.Refresh()
        ' When vball2ndhalf is 0, the home team receives and the visitors' prekick flag is set.
        ' Otherwise the roles are swapped.
        If vball2ndhalf = 0 Then
            pbp.Text = "The " & hraw(0) & " will get the ball to start the second half."
            vpregameprekick = True
        Else
            pbp.Text = "The " & vraw(0) & " will get the ball to start the second half."
            hpregameprekick = True
        End If
        Defensivechoice.Visible = False
        ' The series is reset to first and ten before the kickoff.
        Down = 1
        Distance = 10
        pbp.Refresh()
        ' Sets the next delay to 1990 × 3 = 5970 ms for that speed, or four times speeed
        ' otherwise. Timer3 is not started here.
        If speeed = 1990 Then
            Timer3.Interval = speeed * 3
        Else
            Timer3.Interval = speeed * 4
        End If
    End Sub
    Public Sub StartingupOTaction()
        fourthdowncallout = False
        fourthcalledout = False
        ' Overtime modes 3 and 4 start both possession counters at 0. Every other mode starts them
        ' at 1.
        If overtimeselection = 3 Or overtimeselection = 4 Then
            hotposs = 0
            votposs = 0
        Else
            hotposs = 1
            votposs = 1
        End If
        qtr = qtr + 1
        qtrsb.Text = qtr
        qtrsb.Refresh()

        ' The dropdown item is compared as text. Anything other than "15:00" or "10:00", including
        ' no selection, gives a five-minute period.
        If TeamSelect.OTlengthBOX.SelectedItem = "15:00" Then
            Time = "15:00"
            gameMinutes = 15
            gameSeconds = 0
        ElseIf TeamSelect.OTlengthBOX.SelectedItem = "10:00" Then
            Time = "10:00"
            gameMinutes = 10
            gameSeconds = 0
        Else
            Time = "5:00"
            gameMinutes = 5
            gameSeconds = 0
        End If

        ' Modes 1 and 2 give each side two timeouts, and all other modes give three. hTOLsb shows
        ' vTOL, which always equals hTOL at this point.
        If overtimeselection = 1 Or overtimeselection = 2 Then
            vTOL = 2
            vTOLsb.Text = vTOL
            vTOLsb.Refresh()
            hTOL = 2
            hTOLsb.Text = vTOL
            hTOLsb.Refresh()
        Else
            vTOL = 3
            vTOLsb.Text = vTOL
            vTOLsb.Refresh()
            hTOL = 3
            hTOLsb.Text = vTOL
            hTOLsb.Refresh()
        End If
        Call Weatherupdate()
        Call Windupdate()
        Timesb.Text = Time
        Timesb.Refresh()
        pbp.Text = "The visiting " & vraw(0) & " will call the coin toss here in overtime."
        startgame.Text = "START OT"
        pbp.Refresh()
        ' If the visitors control none of offense, defense or special teams, the toss is flagged
        ' for automatic handling after the timer delay. Otherwise the Heads and Tails buttons are
        ' shown so the user can call it.
        If vocontrol = False And vdcontrol = False And vstcontrol = False Then
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            calltheOTtoss = True
        Else
            Heads.Visible = True
            Tails.Visible = True
        End If

    End Sub
End Class
