' Finishes a pass play that ended in a sack. It names the sacker, shows one of three randomly
' chosen play-by-play lines, and then branches on the yard line. A ball at or past either goal
' line is a safety: two points go to the defending team, the play is recorded in Gamesummary and
' in the scoring Summary, and safetykick is set before Clock and an overtime check run. Otherwise
' the sack is logged with Runyards, the ball is moved and the clock run, and an injury roll sets
' either QBsackinjured or check1Dor4D for what follows.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Sub PassSackEnd()
        SackerIdentify()
        ' With injuries turned off, both no-injury flags become 1, which keeps the injury roll
        ' below from ever equalling 1.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If
        ' Interval is the play speed scaled up, e.g. a speeed of 400 gives 1000.
        Timer3.Interval = speeed * 2.5
        ' Next excludes its upper bound, so this picks 1, 2 or 3, one value per message case
        ' below.
        Dim rndpssckpbp As Integer = Dice.Next(1, 4)

        ' A yard line of 0 or less, or 100 or more, means the quarterback went down in his own end
        ' zone.
        If yardline <= 0 Or yardline >= 100 Then
            Select Case rndpssckpbp
                Case 1
                    pbp.Text = "That's a safety!  " & sackerid & " blasted through and got the quarterback!"
                Case 2
                    pbp.Text = "That's a safety!  " & sackerid & " with the big defensive play!"
                Case 3
                    pbp.Text = "That's a safety!  " & sackerid & " dropped the quarterback in the end zone!"
            End Select
            pbp.Refresh()
            ' When the visitor's possession marker shows, the visitor was sacked, so the home
            ' score rises; the Else branch mirrors this with the teams swapped.
            If vposssb.Visible = True Then
                ' Yards lost are written as the prior yard line, e.g. a sack from the 3 reads
                ' "sacked for -3".
                Gamesummary.AppendText(Environment.NewLine &
                                       Down & " & " & Distancesb.Text &
                                       YLspace & "@ " & priorside & " " & prioryardline & " " &
                                       passer & " sacked for -" & prioryardline & " and a SAFETY by " & sackerid & " (vs " & Dchoice & ")")
                Gamesummary.Refresh()
                Conversionfailure()
                pbp.Refresh()
                hscore = hscore + 2
                Hsafety2ptsb()
                hscoresb.Text = hscore
                hscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine &
                                       "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")

                Gamesummary.Refresh()
                ' That dashed line is Summary's initial text, so a separator is appended only once
                ' earlier entries exist.
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else
                    Summary.AppendText(Environment.NewLine &
                                       "----------")
                End If
                Timeforsum()
                ' The clock is zero-padded to five characters (3:05 becomes 03:05), the team to
                ' four and the score to seven, so the summary columns line up.
                Summary.AppendText(Environment.NewLine &
                                   qtr.ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " &
                                   hraw(27).ToString.PadRight(4, " "c) & " " &
                                   (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked for Safety by " & sackerid)
                safetykick = 1
                Clock()
                Otcheckvposs()
            Else
                Gamesummary.AppendText(Environment.NewLine &
                                       Down & " & " & Distancesb.Text &
                                       YLspace & "@ " & priorside & " " & prioryardline & " " &
                                       passer & " sacked for -" & prioryardline & " and a SAFETY by " & sackerid & " (vs " & Dchoice & ")")
                Gamesummary.Refresh()
                Conversionfailure()
                pbp.Refresh()
                vscore = vscore + 2
                Vsafety2ptsb()
                vscoresb.Text = vscore
                vscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine &
                                       "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")

                Gamesummary.Refresh()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else
                    Summary.AppendText(Environment.NewLine &
                                       "----------")
                End If
                Timeforsum()
                Summary.AppendText(Environment.NewLine &
                                   qtr.ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " &
                                   vraw(27).ToString.PadRight(4, " "c) & " " &
                                   (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked for Safety by " & sackerid)
                safetykick = 1
                Clock()
                Otcheckhposs()
            End If
        Else
            Select Case rndpssckpbp
                Case 1
                    pbp.Text = "It was " & sackerid & " who blasted through and dropped the quarterback!"
                Case 2
                    pbp.Text = sackerid & " with the sack!"
                Case 3
                    pbp.Text = sackerid & " drops the quarterback in the backfield!"
            End Select
            pbp.Refresh()

            ' Next(1, 20) yields 1 to 19; adding the sacked team's no-injury flag means a roll of
            ' 1 counts only while that flag is 0.
            Dim seeifinjury As Integer = Dice.Next(1, 20)
            If vposssb.Visible = True Then
                seeifinjury = seeifinjury + vNoinjury
            Else
                seeifinjury = seeifinjury + hNoinjury
            End If

            Gamesummary.AppendText(Environment.NewLine &
                                   Down & " & " & Distancesb.Text &
                                    YLspace & "@ " & priorside & " " & prioryardline & " " &
                                    passer & " sacked for " & Runyards & " by " & sackerid & " (vs " & Dchoice & ")")
            Gamesummary.Refresh()

            ' Field position is updated from the sack before the clock runs.
            Yardlinetoballon()
            Clock()

            ' Exactly one follow-up flag is set: an injured quarterback, or the usual first-down
            ' and fourth-down check.
            If seeifinjury = 1 Then
                QBsackinjured = True
            Else
                check1Dor4D = True
            End If
        End If
    End Sub 'end QB sacked, no YCs, not a fumble

End Class
