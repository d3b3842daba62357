' Takes an injured home defender out of play and rebuilds the visitor's coded pass and run values
' against the weaker defense. The matching defender's cell in row 0 of hDefense is struck through
' and prefixed with a dash, and his two ratings are read from the hraw slots after his name. The
' visitor values in vraw are first decoded into raw offsets using the current hpassd and hrundavg.
' Those two home ratings are then raised by half the injured player's ratings and snapped back
' onto fixed ladders, and the offsets are re-encoded with the new ratings. The method ends by
' setting hNoinjury and calling Clearboxes.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    Private Sub Hdinjkickrreturner()

        Dim i1, dreturners As Integer
        Dim inc As Decimal
        ' Each defender uses a group of hraw slots: the name at n, an integer pass rating at n+1
        ' and a run rating in tenths at n+2. Names are checked at 53 to 73 and at 83 to 99, in
        ' steps of 4, and match grid columns 0 to 10. When no name matches, i1 and inc stay zero,
        ' so the ratings below are only re-snapped.
        If injuredd = hraw(53) Then
            hDefense.Item(0, 0).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 0).Value = "-" & hraw(53)
            i1 = CInt(hraw(54))
            ' The stored value is in tenths, so a stored 3 gives 0.3 here.
            inc = CDec(hraw(55)) * 0.1
        ElseIf injuredd = hraw(57) Then
            hDefense.Item(0, 1).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 1).Value = "-" & hraw(57)
            i1 = CInt(hraw(58))
            inc = CDec(hraw(59)) * 0.1
        ElseIf injuredd = hraw(61) Then
            hDefense.Item(0, 2).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 2).Value = "-" & hraw(61)
            i1 = CInt(hraw(62))
            inc = CDec(hraw(63)) * 0.1
        ElseIf injuredd = hraw(65) Then
            hDefense.Item(0, 3).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 3).Value = "-" & hraw(65)
            i1 = CInt(hraw(66))
            inc = CDec(hraw(67)) * 0.1
        ElseIf injuredd = hraw(69) Then
            hDefense.Item(0, 4).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 4).Value = "-" & hraw(69)
            i1 = CInt(hraw(70))
            inc = CDec(hraw(71)) * 0.1
        ElseIf injuredd = hraw(73) Then
            hDefense.Item(0, 5).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 5).Value = "-" & hraw(73)
            i1 = CInt(hraw(74))
            inc = CDec(hraw(75)) * 0.1
        ElseIf injuredd = hraw(83) Then
            hDefense.Item(0, 6).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 6).Value = "-" & hraw(83)
            i1 = CInt(hraw(84))
            inc = CDec(hraw(85)) * 0.1
        ElseIf injuredd = hraw(87) Then
            hDefense.Item(0, 7).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 7).Value = "-" & hraw(87)
            i1 = CInt(hraw(88))
            inc = CDec(hraw(89)) * 0.1
        ElseIf injuredd = hraw(91) Then
            hDefense.Item(0, 8).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 8).Value = "-" & hraw(91)
            i1 = CInt(hraw(92))
            inc = CDec(hraw(93)) * 0.1
        ElseIf injuredd = hraw(95) Then
            hDefense.Item(0, 9).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 9).Value = "-" & hraw(95)
            i1 = CInt(hraw(96))
            inc = CDec(hraw(97)) * 0.1
        ElseIf injuredd = hraw(99) Then
            hDefense.Item(0, 10).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
            hDefense.Item(0, 10).Value = "-" & hraw(99)
            i1 = CInt(hraw(100))
            inc = CDec(hraw(101)) * 0.1
        Else

        End If

        Dim i As Integer

        ' Decode step, which must run before hpassd changes. A code from 17 to 27 becomes a raw
        ' offset: the code's sum minus the current hpassd. With hpassd 56, code 20 gives 112 - 56
        ' = 56. Values outside 17 to 27 are left untouched.
        Select Case vraw(11)
            Case 17
                vraw(11) = 94 - hpassd
            Case 18
                vraw(11) = 100 - hpassd
            Case 19
                vraw(11) = 106 - hpassd
            Case 20
                vraw(11) = 112 - hpassd
            Case 21
                vraw(11) = 115 - hpassd
            Case 22
                vraw(11) = 121 - hpassd
            Case 23
                vraw(11) = 127 - hpassd
            Case 24
                vraw(11) = 136 - hpassd
            Case 25
                vraw(11) = 142 - hpassd
            Case 26
                vraw(11) = 145 - hpassd
            Case 27
                vraw(11) = 148 - hpassd
        End Select
        ' Slot 14 uses the same table as slot 11.
        Select Case vraw(14)
            Case 17
                vraw(14) = 94 - hpassd
            Case 18
                vraw(14) = 100 - hpassd
            Case 19
                vraw(14) = 106 - hpassd
            Case 20
                vraw(14) = 112 - hpassd
            Case 21
                vraw(14) = 115 - hpassd
            Case 22
                vraw(14) = 121 - hpassd
            Case 23
                vraw(14) = 127 - hpassd
            Case 24
                vraw(14) = 136 - hpassd
            Case 25
                vraw(14) = 142 - hpassd
            Case 26
                vraw(14) = 145 - hpassd
            Case 27
                vraw(14) = 148 - hpassd
        End Select
        ' Run slots 17, 20, 23, 26 and 29 are decoded the same way against hrundavg. With hrundavg
        ' 4.2, code 3.9 gives 7.8 - 4.2 = 3.6.
        For i = 17 To 29 Step 3

            Select Case vraw(i)
                Case 3.0
                    vraw(i) = 6.9 - hrundavg
                Case 3.3
                    vraw(i) = 7.2 - hrundavg
                Case 3.6
                    vraw(i) = 7.5 - hrundavg
                Case 3.9
                    vraw(i) = 7.8 - hrundavg
                Case 4.2
                    vraw(i) = 8.1 - hrundavg
                Case 4.5
                    vraw(i) = 8.4 - hrundavg
                Case 4.8
                    vraw(i) = 8.7 - hrundavg
                Case 5.1
                    vraw(i) = 9.0 - hrundavg
                Case 5.4
                    vraw(i) = 9.3 - hrundavg
                Case 5.7
                    vraw(i) = 9.6 - hrundavg
                Case 6.0
                    vraw(i) = 12.0 - hrundavg
            End Select
        Next
        ' Half the injured player's run rating is added, except that a rating of 0.1 adds nothing.
        ' A rating of 0.3 adds 0.15.
        If inc = 0.1 Then
            inc = 0
        Else
            inc = inc / 2
        End If
        ' A pass rating of 1 adds nothing, and any other rating adds half.
        If i1 = 1 Then
            i1 = 0
        Else
            ' The quotient is assigned back to an Integer, which rounds halves to even, so 3 gives
            ' 2 and 5 also gives 2.
            i1 = i1 / 2
        End If
        hrundavg = hrundavg + inc
        hpassd = hpassd + i1


        ' Snaps hrundavg onto the ladder from 3.0 to 6.0 in steps of 0.3. For example, 4.2 + 0.15
        ' = 4.35 lies above 4.3 and becomes 4.5. Values above 5.8 all become 6.
        If hrundavg <= 3.1 Then
            hrundavg = 3
        ElseIf hrundavg > 3.1 And hrundavg <= 3.4 Then
            hrundavg = 3.3
        ElseIf hrundavg > 3.4 And hrundavg <= 3.7 Then
            hrundavg = 3.6
        ElseIf hrundavg > 3.7 And hrundavg <= 4 Then
            hrundavg = 3.9
        ElseIf hrundavg > 4 And hrundavg <= 4.3 Then
            hrundavg = 4.2
        ElseIf hrundavg > 4.3 And hrundavg <= 4.6 Then
            hrundavg = 4.5
        ElseIf hrundavg > 4.6 And hrundavg <= 4.9 Then
            hrundavg = 4.8
        ElseIf hrundavg > 4.9 And hrundavg <= 5.2 Then
            hrundavg = 5.1
        ElseIf hrundavg > 5.2 And hrundavg <= 5.5 Then
            hrundavg = 5.4
        ElseIf hrundavg > 5.5 And hrundavg <= 5.8 Then
            hrundavg = 5.7
        Else
            hrundavg = 6
        End If
        ' Snaps hpassd onto 47, 50 and so on up to 74. For example, 56 + 2 = 58 becomes 59.
        If hpassd <= 48 Then
            hpassd = 47
        ElseIf hpassd >= 49 And hpassd <= 51 Then
            hpassd = 50
        ElseIf hpassd >= 52 And hpassd <= 54 Then
            hpassd = 53
        ElseIf hpassd >= 55 And hpassd <= 57 Then
            hpassd = 56
        ElseIf hpassd >= 58 And hpassd <= 60 Then
            hpassd = 59
        ElseIf hpassd >= 61 And hpassd <= 63 Then
            hpassd = 62
        ElseIf hpassd >= 64 And hpassd <= 66 Then
            hpassd = 65
        ElseIf hpassd >= 67 And hpassd <= 69 Then
            hpassd = 68
        ElseIf hpassd >= 70 And hpassd <= 72 Then
            hpassd = 71
        Else
            hpassd = 74
        End If
        ' Re-encode step: the new hpassd plus the raw offset is mapped back to a code from 17 to
        ' 27. For example, 59 + 56 = 115 gives 21. A sum that matches no case leaves the raw
        ' offset in the slot.
        For i = 11 To 14 Step 3
            Select Case CInt(hpassd + vraw(i))
                Case 94
                    vraw(i) = 17
                Case 97 To 100
                    vraw(i) = 18
                Case 103 To 106
                    vraw(i) = 19
                Case 109 To 112
                    vraw(i) = 20
                Case 115
                    vraw(i) = 21
                Case 118 To 121
                    vraw(i) = 22
                Case 124 To 127
                    vraw(i) = 23
                Case 130 To 136
                    vraw(i) = 24
                Case 139 To 142
                    vraw(i) = 25
                Case 145
                    vraw(i) = 26
                Case 148
                    vraw(i) = 27
            End Select
        Next
        i = 17
        vrundavg = vrundavg
        ' The five run slots are converted to Decimal before they are added to hrundavg in the
        ' next loop.
        vraw(17) = CDec(vraw(17))
        vraw(20) = CDec(vraw(20))
        vraw(23) = CDec(vraw(23))
        vraw(26) = CDec(vraw(26))
        vraw(29) = CDec(vraw(29))

        ' Re-encodes each run slot from hrundavg plus its raw offset. With hrundavg 4.5 and offset
        ' 3.6, the sum is 8.1, which gives 4.2, one step above the earlier 3.9. A sum that falls
        ' between listed cases, such as 7.0, keeps the raw offset.
        For i = 17 To 29 Step 3
            ' Sums below 6 leave the slot as an empty string. Sums of 9.9 and above give 6.0.
            Select Case CDec(hrundavg + vraw(i))
                Case 0 To 5.9
                    vraw(i) = ""
                Case 6 To 6.9
                    vraw(i) = 3.0
                Case 7.2
                    vraw(i) = 3.3
                Case 7.5
                    vraw(i) = 3.6
                Case 7.8
                    vraw(i) = 3.9
                Case 8.1
                    vraw(i) = 4.2
                Case 8.4
                    vraw(i) = 4.5
                Case 8.7
                    vraw(i) = 4.8
                Case 9
                    vraw(i) = 5.1
                Case 9.3
                    vraw(i) = 5.4
                Case 9.6
                    vraw(i) = 5.7
                Case Is >= 9.9
                    vraw(i) = 6.0
            End Select
        Next
        ' When the flag in vraw(104) is 1, a slot 26 value at the bottom of the ladder is lifted
        ' one step to 3.3. The flag in vraw(105) does the same for slot 29.
        If vraw(104) = 1 And vraw(26) = 3 Then
            vraw(26) = 3.3
        End If
        If vraw(105) = 1 And vraw(29) = 3 Then
            vraw(29) = 3.3
        End If

        ' Set only after every rating and slot has been rebuilt, and Clearboxes is called last.
        hNoinjury = 1
        Clearboxes()

    End Sub

End Class
