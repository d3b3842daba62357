' Decides what happens just before a pass: a random roll or overrides may show the passer having
' time or under pressure (a delay via Timer3, with PrePass2 set), and otherwise the pass is
' resolved at once.
Partial Class InGame
    Inherits System.Windows.Forms.Form

    Sub PrePassAction()
        ' Random.Next excludes its upper bound, so the roll is 1 to 9, and only 2 or 3 delays the
        ' pass.
        Dim Prepass As Integer = Dice.Next(1, 10)
        If (Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1) Then
            Prepass = 4
        End If

        ' This runs after the pass-type override, so a defenseeffect of 5 forces pressure even for
        ' pass types 0 and 1.
        If defenseeffect = 5 Then
            Prepass = 3
        End If

        If Prepass = 2 Then
            pbp.Text = passer & " has time..."
            pbp.Refresh()
            If speeed = 1990 Then
                Timer3.Interval = CInt(speeed * 2.5)
            Else
                Timer3.Interval = speeed * 3
            End If


            PrePass2 = True

        ElseIf Prepass = 3 Then
            pbp.Text = "He's under pressure!"
            pbp.Refresh()
            Timer3.Interval = speeed * 2

            PrePass2 = True
        Else

            Vpasscalculate()
        End If

    End Sub

End Class
