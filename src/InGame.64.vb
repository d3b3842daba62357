Option Explicit On

Partial Public Class InGame

    Inherits System.Windows.Forms.Form

    Private Sub Clock()
    End Sub
    Private Sub Timeforsum()
    End Sub
    Private Sub Checkendhalfgame()
    End Sub
    Private Sub CheckotTD()
    End Sub
    Private Sub Otcheckhposs()
    End Sub
    Private Sub Otcheckvposs()
    End Sub
    Private Sub Check1Dor4Daction()
    End Sub
    Private Sub Home1stand10orG()
    End Sub
    Private Sub Vis1stand10orG()
    End Sub
    Private Sub Yardlinetoballon()
    End Sub
    Private Sub BalltoHometeam()
    End Sub
    Private Sub BalltoVisteam()
    End Sub
    Private Sub Clearboxes()
    End Sub
    Private Sub NEXTPLAY_Click(sender As Object, e As System.EventArgs) Handles NEXTPLAY.Click
    End Sub
    Private Sub VTIMEOUT_Click(sender As Object, e As System.EventArgs) Handles VTIMEOUT.Click
    End Sub
    Private Sub Windload()
    End Sub
    Private Sub Flipwind()
    End Sub
    Private Sub CalcAttendance()
    End Sub
    Private Sub SplitDecimalh()
    End Sub
    Private Sub SplitDecimalv()
    End Sub
    Private Sub QInjuryUpdate()
    End Sub
    Private Sub HInjuryUpdate()
    End Sub
    Private Sub PostInjury()
    End Sub
    Private Sub BACK_Click(sender As Object, e As System.EventArgs) Handles BACK.Click
    End Sub
    Private Sub CSV_Click(sender As Object, e As System.EventArgs) Handles CSV.Click
    End Sub
    Private Sub SAVE_Click(sender As Object, e As System.EventArgs) Handles SAVE.Click
    End Sub
    Private Sub Exitbutton_Click(sender As Object, e As System.EventArgs) Handles Exitbutton.Click
    End Sub
    Private Sub mainmenubutton_Click(sender As Object, e As System.EventArgs) Handles mainmenubutton.Click
    End Sub
    Private Sub unotes_Click(sender As Object, e As System.EventArgs) Handles unotes.Click
    End Sub

End Class
