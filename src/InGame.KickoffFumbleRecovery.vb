' After a kick is fumbled and recovered, these two routines give the recovering side a first down
' and post it to the play-by-play and scoreboard boxes. One routine serves each side. Each then
' credits the kick returner in a kick-return grid, either by adding to the row that matches the
' returner or by filling one of its two rows. Both routines read the shared form state yardline,
' kickreturner and kickreturn, then finish with Clock and a possession check.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Public Sub VactionKicksFUMrecFINAL()
        ' The vraw side gains toward 100, so when the ball is inside the last ten yards there is
        ' no separate line to gain. For example, yardline 95 fails this test and gives 1st and
        ' Goal.
        If yardline < 90 Then
            pbp.Text = "1st and 10 for the " + vraw(0) + "!"
            pbp.Refresh()
            Down = 1
            downsb.Text = Down
            downsb.Refresh()
            Distance = 10
            Distancesb.Text = Distance.ToString
            Distancesb.Refresh()
        Else
            pbp.Text = "1st and Goal for the " + vraw(0) + "!"
            pbp.Refresh()
            Down = 1
            downsb.Text = Down
            downsb.Refresh()
            ' A Distance of -1 marks goal-to-go, and the scoreboard shows "G" instead of a number.
            Distance = -1
            Distancesb.Text = "G"
            Distancesb.Refresh()
        End If
        Down = 1
        downsb.Text = Down.ToString
        downsb.Refresh()
        ' Column 0 of each of the two rows holds a returner name. A match adds one to column 1,
        ' adds the return yards to column 2, adds nothing to column 3 and adds one to column 4.
        If kickreturner = hKRdata.Item(0, 0).Value Then
            hKRdata.Item(1, 0).Value = CInt(hKRdata.Item(1, 0).Value) + 1
            hKRdata.Item(2, 0).Value = CInt(hKRdata.Item(2, 0).Value) + kickreturn
            hKRdata.Item(3, 0).Value = CInt(hKRdata.Item(3, 0).Value) + 0
            hKRdata.Item(4, 0).Value = CInt(hKRdata.Item(4, 0).Value) + 1
        ElseIf kickreturner = hKRdata.Item(0, 1).Value Then
            hKRdata.Item(1, 1).Value = CInt(hKRdata.Item(1, 1).Value) + 1
            hKRdata.Item(2, 1).Value = CInt(hKRdata.Item(2, 1).Value) + kickreturn
            hKRdata.Item(3, 1).Value = CInt(hKRdata.Item(3, 1).Value) + 0
            hKRdata.Item(4, 1).Value = CInt(hKRdata.Item(4, 1).Value) + 1
        Else
            ' If column 1 of row 0 is numeric, row 0 is already used, so an unmatched returner is
            ' written into row 1. Any later unmatched returner replaces row 1.
            If IsNumeric(hKRdata.Item(1, 0).Value) Then
                hKRdata.Item(0, 1).Value = kickreturner
                hKRdata.Item(1, 1).Value = 1
                hKRdata.Item(2, 1).Value = kickreturn
                hKRdata.Item(3, 1).Value = 0
                hKRdata.Item(4, 1).Value = 1
            Else
                hKRdata.Item(0, 0).Value = kickreturner
                hKRdata.Item(1, 0).Value = 1
                hKRdata.Item(2, 0).Value = kickreturn
                hKRdata.Item(3, 0).Value = 0
                hKRdata.Item(4, 0).Value = 1
            End If
        End If
        hKRdata.Refresh()
        ' Clock runs only after the down, distance and return grid are updated.
        Clock()
        Otcheckhposs()
    End Sub

    Public Sub HactionKicksFUMrecFINAL()
        ' The hraw side gains toward 0, so a yardline of 10 or less, such as 8, gives goal-to-go.
        If yardline > 10 Then
            pbp.Text = "1st and 10 for the " + hraw(0) + "!"
            pbp.Refresh()
            Distance = 10
            Distancesb.Text = Distance.ToString
        Else
            pbp.Text = "1st and Goal for the " + hraw(0) + "!"
            pbp.Refresh()
            Distance = -1
            Distancesb.Text = "G"
        End If
        Distancesb.Refresh()
        Down = 1
        downsb.Text = Down.ToString
        downsb.Refresh()
        ' This uses the same matching and row-filling rules as the hKRdata grid above, applied to
        ' vKRData.
        If kickreturner = vKRData.Item(0, 0).Value Then
            vKRData.Item(1, 0).Value = CInt(vKRData.Item(1, 0).Value) + 1
            vKRData.Item(2, 0).Value = CInt(vKRData.Item(2, 0).Value) + kickreturn
            vKRData.Item(3, 0).Value = CInt(vKRData.Item(3, 0).Value) + 0
            vKRData.Item(4, 0).Value = CInt(vKRData.Item(4, 0).Value) + 1
        ElseIf kickreturner = vKRData.Item(0, 1).Value Then
            vKRData.Item(1, 1).Value = CInt(vKRData.Item(1, 1).Value) + 1
            vKRData.Item(2, 1).Value = CInt(vKRData.Item(2, 1).Value) + kickreturn
            vKRData.Item(3, 1).Value = CInt(vKRData.Item(3, 1).Value) + 0
            vKRData.Item(4, 1).Value = CInt(vKRData.Item(4, 1).Value) + 1
        Else
            If IsNumeric(vKRData.Item(1, 0).Value) Then
                vKRData.Item(0, 1).Value = kickreturner
                vKRData.Item(1, 1).Value = 1
                vKRData.Item(2, 1).Value = kickreturn
                vKRData.Item(3, 1).Value = 0
                vKRData.Item(4, 1).Value = 1
            Else
                vKRData.Item(0, 0).Value = kickreturner
                vKRData.Item(1, 0).Value = 1
                vKRData.Item(2, 0).Value = kickreturn
                vKRData.Item(3, 0).Value = 0
                vKRData.Item(4, 0).Value = 1
            End If
        End If
        vKRData.Refresh()
        Clock()
        Otcheckvposs()
    End Sub
End Class
