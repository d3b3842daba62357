''' <summary>
''' The offense's random names, shared by TeamEditor and TeamCreator, whose tabs hold the same
''' boxes: QB1 to QB4, RB1 to RB5 and WR1 to WR8, each with its name box and its check box.
''' </summary>
Module OffenseNames
    Private ReadOnly slots() As String = {"QB1", "QB2", "QB3", "QB4", "RB1", "RB2", "RB3", "RB4", "RB5",
                                          "WR1", "WR2", "WR3", "WR4", "WR5", "WR6", "WR7", "WR8"}

    Private Function Check(f As Form, slot As String) As CheckBox
        Return CType(f.Controls.Find(slot.Substring(0, 2) & "check" & slot.Substring(2), True)(0), CheckBox)
    End Function

    ''' <summary>
    ''' Gives each checked quarterback, running back and receiver a random name from the name lists.
    ''' </summary>
    Sub RandomNames(f As Form)
        For Each slot In slots
            If Check(f, slot).Checked = True Then
                Dim name As Control = f.Controls.Find(slot & "name", True)(0)
                name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
                ' Next's upper bound is exclusive, so this draws 1 to 50, and "Jr" is appended about
                ' once in 50 names.
                If Dice.Next(1, 51) = 25 Then name.Text = name.Text & " " & "Jr"
            End If
        Next
    End Sub

    ''' <summary>
    ''' The direction comes from Ocreatechecked, not from the boxes themselves. If some boxes were
    ''' ticked by hand, the first call still ticks all 17, and the next call clears all 17.
    ''' </summary>
    Sub CheckAllOffense(f As Form)
        Ocreatechecked = Not Ocreatechecked
        For Each slot In slots
            Check(f, slot).Checked = Ocreatechecked
        Next
    End Sub
End Module
