' Sets obroll from the chosen run type and bounds boxes, rolling Dice for index 1, Jet Sweep or
' index 2, and using a fixed 4 otherwise.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Partial Public Class InGame
    Inherits System.Windows.Forms.Form

  Public Sub Obroller()
    ' Jet Sweep at index 0 skips the fixed 4.
    If Runtype.SelectedIndex = 0 And Runtype.SelectedItem <> "Jet Sweep" Then
      obroll = 4

    ElseIf Runtype.SelectedIndex = 1 Or (Runtype.SelectedIndex = 0 And Runtype.SelectedItem = "Jet Sweep") Then
      ' OutofBounds wins if both boxes are checked.
      If OutofBounds.Checked Then
        obroll = Dice.Next(1, 6)
      ElseIf Inbounds.Checked Then
        obroll = Dice.Next(1, 61)
      Else
        obroll = Dice.Next(1, 16)
      End If
    ElseIf Runtype.SelectedIndex = 2 Then
      If OutofBounds.Checked Then
        obroll = Dice.Next(1, 5)
      ElseIf Inbounds.Checked Then
        obroll = Dice.Next(1, 9)
      Else
        obroll = Dice.Next(1, 7)
      End If
    Else
      obroll = 4

    End If
  End Sub
End Class
