' Removes an injured defender from play and rebuilds the coded pass and run figures in hraw around
' the changed team totals. The routine finds the defender in vraw whose identifier matches
' injuredd, strikes that row through in the vDefense grid and reads the player's pass and run
' values. It strips the current vpassd and vrundavg out of the hraw codes, adds the scaled
' injured-player values to those totals, snaps the totals onto fixed bands and re-adds them to
' rebuild each code.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Data.DataRowCollection
Partial Public Class InGame
	Inherits System.Windows.Forms.Form
	Private Sub Vdinjkickrreturner()
		Dim vinjother As Integer
		Dim vinjrdavg As Decimal
		'ASSIGN VALUE
		If injuredd = vraw(53) Then
			' Each defender takes four vraw slots: identifier, pass value at +1 and run value at
			' +2, shown in column 0, row n of vDefense; slot 53 maps to row 0 and 99 to row 10,
			' and slots 77 to 82 are not consulted.
			vDefense.Item(0, 0).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 0).Value = "-" & vraw(53)
			vinjother = CInt(vraw(54))
			vinjrdavg = CDec(vraw(55)) * 0.1
		ElseIf injuredd = vraw(57) Then
			vDefense.Item(0, 1).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 1).Value = "-" & vraw(57)
			vinjother = CInt(vraw(58))
			vinjrdavg = CDec(vraw(59)) * 0.1
		ElseIf injuredd = vraw(61) Then
			vDefense.Item(0, 2).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 2).Value = "-" & vraw(61)
			vinjother = CInt(vraw(62))
			vinjrdavg = CDec(vraw(63)) * 0.1
		ElseIf injuredd = vraw(65) Then
			vDefense.Item(0, 3).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 3).Value = "-" & vraw(65)
			vinjother = CInt(vraw(66))
			vinjrdavg = CDec(vraw(67)) * 0.1
		ElseIf injuredd = vraw(69) Then
			vDefense.Item(0, 4).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 4).Value = "-" & vraw(69)
			vinjother = CInt(vraw(70))
			vinjrdavg = CDec(vraw(71)) * 0.1
		ElseIf injuredd = vraw(73) Then
			vDefense.Item(0, 5).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 5).Value = "-" & vraw(73)
			vinjother = CInt(vraw(74))
			vinjrdavg = CDec(vraw(75)) * 0.1
		ElseIf injuredd = vraw(83) Then
			vDefense.Item(0, 6).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 6).Value = "-" & vraw(83)
			vinjother = CInt(vraw(84))
			vinjrdavg = CDec(vraw(85)) * 0.1
		ElseIf injuredd = vraw(87) Then
			vDefense.Item(0, 7).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 7).Value = "-" & vraw(87)
			vinjother = CInt(vraw(88))
			vinjrdavg = CDec(vraw(89)) * 0.1
		ElseIf injuredd = vraw(91) Then
			vDefense.Item(0, 8).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 8).Value = "-" & vraw(91)
			vinjother = CInt(vraw(92))
			vinjrdavg = CDec(vraw(93)) * 0.1
		ElseIf injuredd = vraw(95) Then
			vDefense.Item(0, 9).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 9).Value = "-" & vraw(95)
			vinjother = CInt(vraw(96))
			vinjrdavg = CDec(vraw(97)) * 0.1
		ElseIf injuredd = vraw(99) Then
			vDefense.Item(0, 10).Style.Font = New Font(New FontFamily("Arial"), 8.25, FontStyle.Strikeout)
			vDefense.Item(0, 10).Value = "-" & vraw(99)
			vinjother = CInt(vraw(100))
			vinjrdavg = CDec(vraw(101)) * 0.1
		Else

		End If
		Dim v As Integer
		' Codes 17 to 27 become raw sums with the current vpassd removed, e.g. code 20 with vpassd
		' 50 gives 112 - 50 = 62; other values are left alone.
		Select Case hraw(11)
			Case 17
				hraw(11) = 94 - vpassd
			Case 18
				hraw(11) = 100 - vpassd
			Case 19
				hraw(11) = 106 - vpassd
			Case 20
				hraw(11) = 112 - vpassd
			Case 21
				hraw(11) = 115 - vpassd
			Case 22
				hraw(11) = 121 - vpassd
			Case 23
				hraw(11) = 127 - vpassd
			Case 24
				hraw(11) = 136 - vpassd
			Case 25
				hraw(11) = 142 - vpassd
			Case 26
				hraw(11) = 145 - vpassd
			Case 27
				hraw(11) = 148 - vpassd
		End Select
		Select Case hraw(14)
			Case 17
				hraw(14) = 94 - vpassd
			Case 18
				hraw(14) = 100 - vpassd
			Case 19
				hraw(14) = 106 - vpassd
			Case 20
				hraw(14) = 112 - vpassd
			Case 21
				hraw(14) = 115 - vpassd
			Case 22
				hraw(14) = 121 - vpassd
			Case 23
				hraw(14) = 127 - vpassd
			Case 24
				hraw(14) = 136 - vpassd
			Case 25
				hraw(14) = 142 - vpassd
			Case 26
				hraw(14) = 145 - vpassd
			Case 27
				hraw(14) = 148 - vpassd
		End Select
		v = 17
		' The v += 2 plus the loop's own step visits only 17, 20, 23, 26 and 29; each run code
		' becomes its base sum minus vrundavg, e.g. 4.5 with vrundavg 4.2 gives 8.4 - 4.2 = 4.2.
		For v = 17 To 29
			Select Case hraw(v)
				Case 3.0
					hraw(v) = 6.9 - vrundavg
				Case 3.3
					hraw(v) = 7.2 - vrundavg
				Case 3.6
					hraw(v) = 7.5 - vrundavg
				Case 3.9
					hraw(v) = 7.8 - vrundavg
				Case 4.2
					hraw(v) = 8.1 - vrundavg
				Case 4.5
					hraw(v) = 8.4 - vrundavg
				Case 4.8
					hraw(v) = 8.7 - vrundavg
				Case 5.1
					hraw(v) = 9.0 - vrundavg
				Case 5.4
					hraw(v) = 9.3 - vrundavg
				Case 5.7
					hraw(v) = 9.6 - vrundavg
				Case 6.0
					hraw(v) = 9.9 - vrundavg
			End Select
			v += 2
		Next
		' A run value of 0.1 (raw 1) adds nothing and any other is halved, so raw 6 gives 0.6 then
		' 0.3; with no matching defender both values stay 0 and the totals are only re-banded.
		If CDbl(vinjrdavg) = 0.1 Then
			vinjrdavg = 0
		Else
			vinjrdavg = vinjrdavg / 2
		End If
		If vinjother = 1 Then
			vinjother = 0
		Else
			' Assigning the quotient to an Integer rounds half to even, so 5 gives 2 and 7 gives
			' 4.
			vinjother = vinjother / 2
		End If

		vrundavg += vinjrdavg
		vpassd += vinjother
		' vrundavg snaps to 0.3-wide bands from 3.0 to 6.0; 4.2 + 0.3 stays 4.5, while 4.25 would
		' become 4.2.
		If vrundavg <= 3.1 Then
			vrundavg = 3
		ElseIf vrundavg > 3.1 And vrundavg <= 3.4 Then
			vrundavg = 3.3
		ElseIf vrundavg > 3.4 And vrundavg <= 3.7 Then
			vrundavg = 3.6
		ElseIf vrundavg > 3.7 And vrundavg <= 4 Then
			vrundavg = 3.9
		ElseIf vrundavg > 4 And vrundavg <= 4.3 Then
			vrundavg = 4.2
		ElseIf vrundavg > 4.3 And vrundavg <= 4.6 Then
			vrundavg = 4.5
		ElseIf vrundavg > 4.6 And vrundavg <= 4.9 Then
			vrundavg = 4.8
		ElseIf vrundavg > 4.9 And vrundavg <= 5.2 Then
			vrundavg = 5.1
		ElseIf vrundavg > 5.2 And vrundavg <= 5.5 Then
			vrundavg = 5.4
		ElseIf vrundavg > 5.5 And vrundavg <= 5.8 Then
			vrundavg = 5.7
		Else
			vrundavg = 6
		End If
		' vpassd snaps to steps of 3 from 47 to 74; 48 or below becomes 47 and 73 or above becomes
		' 74.
		If vpassd <= 48 Then
			vpassd = 47
		ElseIf vpassd >= 49 And vpassd <= 51 Then
			vpassd = 50
		ElseIf vpassd >= 52 And vpassd <= 54 Then
			vpassd = 53
		ElseIf vpassd >= 55 And vpassd <= 57 Then
			vpassd = 56
		ElseIf vpassd >= 58 And vpassd <= 60 Then
			vpassd = 59
		ElseIf vpassd >= 61 And vpassd <= 63 Then
			vpassd = 62
		ElseIf vpassd >= 64 And vpassd <= 66 Then
			vpassd = 65
		ElseIf vpassd >= 67 And vpassd <= 69 Then
			vpassd = 68
		ElseIf vpassd >= 70 And vpassd <= 72 Then
			vpassd = 71
		Else
			vpassd = 74
		End If
		Dim xxx As Integer
		Dim resst As Integer
		v = 11
		' With the same inner step this visits only 11 and 14. Re-adding vpassd gives the new
		' code, e.g. 62 + 53 = 115 becomes 21; sums between cases, such as 95, stay as raw sums.
		For v = 11 To 14
			xxx = vpassd + hraw(v)
			resst = xxx
			Select Case resst
				Case 94
					hraw(v) = 17
				Case 97 To 100
					hraw(v) = 18
				Case 103 To 106
					hraw(v) = 19
				Case 109 To 112
					hraw(v) = 20
				Case 115
					hraw(v) = 21
				Case 118 To 121
					hraw(v) = 22
				Case 124 To 127
					hraw(v) = 23
				Case 130 To 136
					hraw(v) = 24
				Case 139 To 142
					hraw(v) = 25
				Case 145
					hraw(v) = 26
				Case 148
					hraw(v) = 27
			End Select
			v += 2
		Next
		v = 17
		vrundavg = vrundavg
		' The run entries hold Decimal values before being summed into rrrp.
		hraw(17) = CDec(hraw(17))
		hraw(20) = CDec(hraw(20))
		hraw(23) = CDec(hraw(23))
		hraw(26) = CDec(hraw(26))
		hraw(29) = CDec(hraw(29))
		For v = 17 To 29
			Dim rrrp As Decimal
			rrrp = vrundavg + hraw(v)
			' Sums below 6 blank the entry, 6 to 6.9 floor at 3.0 and 9.9 to 12 cap at 6.0; e.g.
			' 4.5 + 4.2 = 8.7 becomes 4.8.
			Select Case rrrp
				Case 0 To 5.9
					hraw(v) = ""
				Case 6 To 6.9
					hraw(v) = 3.0
				Case 7.2
					hraw(v) = 3.3
				Case 7.5
					hraw(v) = 3.6
				Case 7.8
					hraw(v) = 3.9
				Case 8.1
					hraw(v) = 4.2
				Case 8.4
					hraw(v) = 4.5
				Case 8.7
					hraw(v) = 4.8
				Case 9
					hraw(v) = 5.1
				Case 9.3
					hraw(v) = 5.4
				Case 9.6
					hraw(v) = 5.7
				Case 9.9 To 12
					hraw(v) = 6.0
			End Select
			v += 2
		Next
		' When hraw(104) or hraw(105) is 1, a floor of 3 in entry 26 or 29 is lifted to 3.3.
		If hraw(104) = 1 And hraw(26) = 3 Then
			hraw(26) = 3.3
		End If
		If hraw(105) = 1 And hraw(29) = 3 Then
			hraw(29) = 3.3
		End If
		' vNoinjury is set to 1 only after every code has been rebuilt, just before Clearboxes
		' runs.
		vNoinjury = 1
		Clearboxes()

	End Sub
End Class
