Option Explicit On
Option Strict On
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Sub ENDmissedFG()
        Timer3.Interval = speeed
        ' Checked before possession switches, so it still shows the team that missed; that decides
        ' which way the ball moves.
        If vposssb.Visible = True Then
            yardline = Math.Max(yardline - 7, 1)
            BalltoHometeam()
        Else
            yardline = Math.Min(yardline + 7, 99)
            BalltoVisteam()
        End If

        Yardlinetoballon()
        Resetfatigue()
        Down = 1
        downsb.Text = CStr(Down)
        Distance = 10
        Distancesb.Text = CStr(Distance)
        ' Timeouts are disallowed after the missed kick.
        timeoutallow = 0

        Clock()
        ' The ball has changed hands: the visitors now holding it means the home side missed.
        If vposssb.Visible = True Then
            Otcheckhposs()
        Else
            Otcheckvposs()
        End If

    End Sub
End Class
