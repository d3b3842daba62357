' Resolves the moment a thrown pass arrives, using earlier play state (passresult, the selected
' Passtype, weather, wind and team data) to choose play-by-play text, sounds and the next step.
' PassMidAction22 splits on passresult into an incomplete path, an interception path and a
' completion path. Some outcomes act at once through PassIncomplete, InterceptionAction or
' Successfulpass, while others only raise a flag (TippedPass, DefensivePI, BattedINT, battedCatch)
' and lengthen Timer3. DefensivePIaction applies a defensive holding or pass interference penalty
' and forces a first down. TippedPassAction closes a tipped ball as incomplete.
Option Explicit On
Option Infer Off
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each path calls Vpassdefended or Hpassdefended before it narrates, chosen by whether vposssb
    ''' is visible. The incomplete path decides whether the throw can become a defensive penalty,
    ''' and the other two paths decide whether the defense bats the ball first.
    ''' </summary>
    Public Sub PassMidAction22()
        ' passresult 0 or -22 takes the incomplete path, -2 the interception path, and any other
        ' value is treated as a completed pass.
        If passresult = 0 Or passresult = -22 Then


            ' Of this roll only the value 8 matters later, because dpassint = 8 rules out the
            ' defensive penalty. Many outcomes below overwrite it with 8, and the outcomes that
            ' leave it alone are the ones that can still draw a flag.
            dpassint = Dice.Next(1, 34)
            'then call interceptor pi
            passrandomizer = Dice.Next(1, 21)
            ' Reset here so a batted flag from an earlier pass cannot send this pass down the
            ' TippedPass route.
            tipped = 0
            If vposssb.Visible = True Then
                Vpassdefended()
            Else Hpassdefended()
            End If

            If Passtype.SelectedIndex = 0 Then
                If passrandomizer = 1 Then
                    soundbathitwhistle()
                    pbp.Text = "It's just off his hands! Incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 2 Then
                    soundballhitswhistle()
                    pbp.Text = "The pass is off target, incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 3 Then
                    soundballhitswhistle()
                    ' Only these eight windnumber values choose the wind text, and every other
                    ' value, including 0, gets the plain line.
                    If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        pbp.Text = "Over his head, incomplete. This wind played a factor there."
                    Else
                        pbp.Text = "Over his head... incomplete."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 4 Then
                    soundbathitwhistle()
                    ' dpassint keeps its rolled value here, so a pass broken up by the defender
                    ' can still become a flag in the check after the tables.
                    pbp.Text = "The pass is broken up! Good coverage by " & intid & "!"
                ElseIf passrandomizer = 5 Then
                    soundballhitswhistle()
                    pbp.Text = "It falls incomplete--Their timing was just a little off."
                    dpassint = 8
                ElseIf passrandomizer = 6 Then
                    soundballhitswhistle()
                    pbp.Text = "He just missed him--the pass is incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 7 Then
                    soundbatoohwhistle()
                    pbp.Text = "It's incomplete... " & intid & " was all over the receiver!"
                ElseIf passrandomizer = 8 Then
                    soundTFL()
                    pbp.Text = "It's incomplete--" & intid & " drilled the receiver just as the ball got there!"
                ElseIf passrandomizer = 9 Then
                    soundballhitswhistle()
                    pbp.Text = "ALMOST intercepted by " & intid & "! The pass falls incomplete."
                ElseIf passrandomizer = 10 Then
                    soundballhitswhistle()
                    pbp.Text = receivername & " can't quite get there... incomplete."
                ElseIf passrandomizer = 11 Then
                    soundbathitwhistle()
                    pbp.Text = "It's knocked away by " & intid & "! Great defense!"
                ElseIf passrandomizer = 12 Then
                    soundballhitswhistle()
                    ' The wet-ball text needs weathernumber beyond 5 on either side, so -6 or 7
                    ' choose it and anything from -5 to 5 does not.
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "It's incomplete. The wet ball just sailed on him."
                    Else
                        pbp.Text = "Incomplete. " & passer & "'s pass fell short."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 13 Then
                    soundbathitwhistle()
                    pbp.Text = "Incomplete! " & intid & " knocked it away from " & receivername & "!"
                ElseIf passrandomizer = 14 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete... " & passer & " just missed him."
                    dpassint = 8
                ElseIf passrandomizer = 15 Then
                    soundcatchwhistle()
                    pbp.Text = receivername & " makes the catch, but he's out of bounds."
                    dpassint = 8
                ElseIf passrandomizer = 16 Then
                    If weathernumber > 5 Or weathernumber < -5 Then
                        soundbathitwhistle()
                        pbp.Text = "Incomplete! The wet ball slipped right through his hands!"
                    Else
                        soundcatchwhistle()
                        pbp.Text = receivername & " makes the catch, out of bounds."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 17 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete. " & passer & "'s pass sailed out of bounds."
                    dpassint = 8
                ElseIf passrandomizer = 18 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete. " & passer & "'s pass hit the turf in front of " & receivername & "."
                    dpassint = 8
                ElseIf passrandomizer = 19 Then
                    soundbathitwhistle()
                    pbp.Text = "Incomplete. " & receivername & " dove for it, but was well out of bounds."
                    dpassint = 8
                ElseIf passrandomizer = 20 Then
                    ' A batted ball sets tipped = 1 and also dpassint = 8, so it always ends
                    ' through the TippedPass flag rather than a penalty.
                    soundbat()
                    pbp.Text = "It's batted into the air by " & intid & "!"
                    tipped = 1
                    dpassint = 8
                End If


            ElseIf Passtype.SelectedIndex = 2 Then
                ' Setting 8 before the table means no outcome of this pass type can draw a
                ' penalty, and the completion path below also keeps this type from being batted.
                ' Of the 20 values, 7 to 10 and 17 to 20 each cover four, and the other four
                ' groups cover three.
                dpassint = 8

                Select Case passrandomizer
                    Case 1 To 3
                        soundbathitwhistle()
                        pbp.Text = "It's just off his hands! Incomplete!"
                    Case 4 To 6
                        soundballhitswhistle()
                        pbp.Text = "The pass is off target, incomplete."
                    Case 7 To 10
                        soundballhitswhistle()
                        If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                            pbp.Text = "Over his head and out of bounds. This wind is strong."
                        Else
                            pbp.Text = "Over his head and incomplete."
                        End If
                    Case 11 To 13
                        soundballhitswhistle()
                        pbp.Text = "The pass just sails on him... incomplete."
                    Case 14 To 16
                        soundballhitswhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            pbp.Text = "Through his hands! Incomplete. The weather may have made a difference there..."
                        Else
                            pbp.Text = "Through his hands! Incomplete."
                        End If
                    Case Else
                        soundballhitswhistle()
                        pbp.Text = "The ball short-hops him... It's an incomplete pass."

                End Select

            ElseIf Passtype.SelectedIndex = 3 Or Passtype.SelectedIndex = 1 Or Passtype.SelectedIndex = 4 Or Passtype.SelectedIndex = 5 Then
                If passrandomizer = 1 Then
                    soundbathitwhistle()
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "He can't bring in the wet ball! Incomplete!"
                    Else
                        pbp.Text = "It's just off his hands! Incomplete!"
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 2 Then
                    pbp.Text = "The pass is off target, incomplete. " & intid & " was all over the receiver!"
                    soundbatoohwhistle()
                ElseIf passrandomizer = 3 Then
                    soundballhitswhistle()
                    If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        pbp.Text = "Over his head and incomplete. This wind is trouble for the passing game."
                    Else
                        pbp.Text = "Over his head... incomplete."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 4 Then
                    soundbathitwhistle()
                    pbp.Text = "The pass is broken up! Good coverage by " & intid & "!"
                ElseIf passrandomizer = 5 Then
                    soundballhitswhistle()
                    pbp.Text = "It falls incomplete--Their timing was just a little off."
                    dpassint = 8
                ElseIf passrandomizer = 6 Then
                    soundballhitswhistle()
                    pbp.Text = "He just missed him--the pass is incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 7 Then
                    soundbathitwhistle()
                    pbp.Text = "It's knocked away at the last minute by " & intid & "! Well defended!"
                ElseIf passrandomizer = 8 Then
                    soundballhitswhistle()
                    pbp.Text = "Just off target, incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 9 Then
                    soundbatoohwhistle()
                    pbp.Text = "ALMOST intercepted by " & intid & "! The pass falls incomplete."
                ElseIf passrandomizer = 10 Then
                    soundballhitswhistle()
                    pbp.Text = receivername & " can't quite get there... incomplete."
                ElseIf passrandomizer = 11 Then
                    soundbathitwhistle()
                    pbp.Text = "It's knocked away by " & intid & "! Great defense!"
                ElseIf passrandomizer = 12 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete. " & passer & "'s pass fell short."
                    dpassint = 8
                ElseIf passrandomizer = 13 Then
                    soundbathitwhistle()
                    pbp.Text = "Incomplete! " & intid & " knocked it away from " & receivername & "!"
                ElseIf passrandomizer = 14 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete... " & passer & " just missed him."
                ElseIf passrandomizer = 15 Then
                    soundcatchwhistle()
                    pbp.Text = "Caught by " & receivername & "... Wait, they're saying he trapped it."
                    dpassint = 8
                ElseIf passrandomizer = 16 Then
                    soundballhitswhistle()
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "It's incomplete... The wet ball just sailed on him."
                    Else
                        pbp.Text = "Incomplete... The pass just sailed on him."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 17 Then
                    soundbatoohwhistle()
                    ' The interception that is called back leaves dpassint as rolled, so this
                    ' outcome can still be flagged.
                    pbp.Text = "and it's INTERCEPTED!!! Wait! " & intid & " trapped it!  Incomplete!"
                ElseIf passrandomizer = 18 Then
                    soundbathitwhistle()
                    pbp.Text = "Off his fingertips! Incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 19 Then
                    pbp.Text = "Incomplete! " & intid & " was all over him!"
                    soundbatoohwhistle()
                Else
                    pbp.Text = "It's batted into the air by " & intid & "!"
                    soundbat()
                    tipped = 1
                    dpassint = 8
                End If


            ElseIf Passtype.SelectedIndex = 6 Then
                ' Index 6 uses its own table, in which several catch-then-ruled-out lines (7, 15
                ' and 18) set dpassint = 8.
                If passrandomizer = 1 Then
                    soundbatoohwhistle()
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "Incomplete! Oh! The wet ball slipped through his fingertips!"
                    Else
                        pbp.Text = "It's just off his hands! Incomplete!"
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 2 Then
                    soundbatoohwhistle()
                    pbp.Text = "...and " & receivername & " is smothered by " & intid & "!  Incomplete... Where's the flag?"
                ElseIf passrandomizer = 3 Then
                    soundballhitswhistle()
                    If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        pbp.Text = "Not even close. The wind blew that pass well off course."
                    Else
                        pbp.Text = "Over his head... incomplete."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 4 Then
                    pbp.Text = "The pass is broken up! Good coverage by " & intid & "!"
                    soundbatoohwhistle()
                ElseIf passrandomizer = 5 Then
                    pbp.Text = "It falls incomplete--Their timing was just a little off."
                    soundballhitswhistle()
                    dpassint = 8
                ElseIf passrandomizer = 6 Then
                    soundballhitswhistle()
                    pbp.Text = "He just missed him! Incomplete."
                ElseIf passrandomizer = 7 Then
                    soundcatchwhistle()
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "He makes the catch! No! Wait! He couldn't hang on to the wet ball and dropped it!"
                    Else
                        pbp.Text = "He makes the catch... but out of bounds! Incomplete!"
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 8 Then
                    soundballhitswhistle()
                    pbp.Text = "Just off target, incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 9 Then
                    soundbatoohwhistle()
                    pbp.Text = "ALMOST intercepted by " & intid & "! The pass falls incomplete."
                ElseIf passrandomizer = 10 Then
                    soundballhitswhistle()
                    pbp.Text = receivername & " gets tangled with " & intid & " and can't get there... incomplete."
                ElseIf passrandomizer = 11 Then
                    soundbathitwhistle()
                    pbp.Text = "It's knocked away by " & intid & "! Great defense!"
                ElseIf passrandomizer = 12 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete. " & passer & "'s pass fell short."
                    dpassint = 8
                ElseIf passrandomizer = 13 Then
                    soundbathitwhistle()
                    pbp.Text = "Incomplete! " & intid & " knocked it away from " & receivername & "!"
                ElseIf passrandomizer = 14 Then
                    soundbathitwhistle()
                    pbp.Text = "Incomplete... " & passer & " just missed him."
                    dpassint = 8
                ElseIf passrandomizer = 15 Then
                    soundcatchboowhistle()
                    pbp.Text = "Caught by " & receivername & "... but out of bounds, incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 16 Then
                    soundballhitswhistle()
                    pbp.Text = "The pass sails on him... incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 17 Then
                    soundbatoohwhistle()
                    pbp.Text = "and it's INTERCEPTED!!! Wait! " & intid & " dropped it!  Incomplete!"
                ElseIf passrandomizer = 18 Then
                    soundcatchboowhistle()
                    pbp.Text = "He caught it! Oh! They say he was out of bounds! Incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 19 Then
                    soundbatoohwhistle()
                    pbp.Text = "Incomplete! " & intid & " was all over him!"
                Else
                    soundbat()
                    pbp.Text = "It's batted into the air by " & intid & "!"
                    tipped = 1
                    dpassint = 8
                End If


            ElseIf Passtype.SelectedIndex = 8 Or Passtype.SelectedIndex = 7 Then
                ' Indexes 7 and 8 share this table. Unlike the table for 1, 3, 4 and 5, outcome 17
                ' here sets dpassint = 8, so a dropped interception cannot become a flag.
                If passrandomizer = 1 Then
                    soundbatoohwhistle()
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "Through his hands, incomplete! In better conditions he catchs that ball!"
                    Else
                        pbp.Text = "It's just off his hands! Incomplete! Oh my!"
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 2 Then
                    soundballhitswhistle()
                    pbp.Text = "The pass is off target, incomplete."
                    dpassint = 8
                ElseIf passrandomizer = 3 Then
                    soundballhitswhistle()
                    If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        pbp.Text = "Incomplete! The wind blew that pass well off course."
                    Else
                        pbp.Text = "Over his head... incomplete."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 4 Then
                    soundbatoohwhistle()
                    pbp.Text = "The pass is broken up! Good coverage by " & intid & "!"
                ElseIf passrandomizer = 5 Then
                    soundballhitswhistle()
                    pbp.Text = "It falls incomplete--Their timing was just a little off."
                    dpassint = 8
                ElseIf passrandomizer = 6 Then
                    soundbatoohwhistle()
                    pbp.Text = "It falls incomplete... " & intid & " was all over the receiver!"
                ElseIf passrandomizer = 7 Then
                    soundbatoohwhistle()
                    pbp.Text = "He MAKES the catch!... No! He dropped it--incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 8 Then
                    soundballhitswhistle()
                    pbp.Text = "Just off target, incomplete."
                ElseIf passrandomizer = 9 Then
                    soundbatoohwhistle()
                    pbp.Text = "ALMOST intercepted by " & intid & "! The pass falls incomplete."
                ElseIf passrandomizer = 10 Then
                    soundballhitswhistle()
                    pbp.Text = receivername & " can't quite get there... incomplete."
                ElseIf passrandomizer = 11 Then
                    soundbatoohwhistle()
                    pbp.Text = "It's knocked away by " & intid & "! Great defense!"

                ElseIf passrandomizer = 12 Then
                    ' Both weather variants set dpassint = 8 below, so only the text and the sound
                    ' depend on the weather.
                    If weathernumber > 5 Or weathernumber < -5 Then
                        pbp.Text = "He makes the catch! No! Wait! He couldn't hang on to the wet ball and dropped it!"
                        soundbatoohwhistle()
                    Else
                        soundballhitswhistle()
                        pbp.Text = "Incomplete... " & passer & " just missed him."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 13 Then
                    soundbatoohwhistle()
                    pbp.Text = "Incomplete! " & intid & " knocked it away from " & receivername & "!"
                ElseIf passrandomizer = 14 Then
                    soundballhitswhistle()
                    pbp.Text = "Incomplete... " & passer & " just missed him."
                ElseIf passrandomizer = 15 Then
                    soundbatoohwhistle()
                    pbp.Text = "Caught by " & receivername & "! No! He couldn't hang on, it's incomplete!"

                ElseIf passrandomizer = 16 Then
                    soundballhitswhistle()
                    If windnumber = 13 Or windnumber = 23 Or windnumber = 33 Or windnumber = 43 Or windnumber = 53 Or windnumber = 63 Or windnumber = 73 Or windnumber = 83 Then
                        pbp.Text = "The pass sails on him, incomplete. It's tough throwing in this wind."
                    Else
                        pbp.Text = "The pass sails on him... incomplete."
                    End If
                    dpassint = 8
                ElseIf passrandomizer = 17 Then
                    soundbatoohwhistle()
                    pbp.Text = "and it's INTERCEPTED!!! Wait! " & intid & " dropped it!  Incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 18 Then
                    soundbatoohwhistle()
                    pbp.Text = "He dives... and can't make the catch! Incomplete!"
                    dpassint = 8
                ElseIf passrandomizer = 19 Then
                    soundbatoohwhistle()
                    pbp.Text = "Incomplete! " & intid & " was all over him!"
                Else
                    soundbat()
                    pbp.Text = "It's batted into the air by " & intid & "!"
                    tipped = 1
                    dpassint = 8
                End If

            Else
                ' Every index not handled above lands here with dpassint already 8, so these
                ' passes never draw a penalty. A batted ball (value 20) still sets tipped and ends
                ' through TippedPass.
                dpassint = 8
                Select Case passrandomizer
                    Case 1 To 3
                        soundballhitswhistle()
                        pbp.Text = "The pass sails over everyone's heads, incomplete!"
                    Case 4 To 6
                        soundbatoohwhistle()
                        pbp.Text = "The pass is knocked away by " & intid & "!  Incomplete!"
                    Case 7 To 10
                        soundbatoohwhistle()
                        pbp.Text = "It's batted away by " & intid & "! It falls incomplete."
                    Case 11 To 13
                        soundbatoohwhistle()
                        pbp.Text = "It's knocked to the turf by " & intid & "! Incomplete!"
                    Case 14 To 16
                        soundbatoohwhistle()
                        If weathernumber > 5 Or weathernumber < -5 Then
                            pbp.Text = receivername & " HAD IT! The wet ball went RIGHT THROUGH his hands! Incomplete!"
                        Else
                            pbp.Text = receivername & " HAD IT! Off his hands! Incomplete!"
                        End If
                    Case 17 To 19
                        soundballhitswhistle()
                        pbp.Text = "The pass sails out of bounds!  Incomplete!"
                    Case Else
                        soundbat()
                        pbp.Text = "It's batted into the air by " & intid & "!"
                        tipped = 1
                End Select

            End If 'passtype
            ' The text is redrawn at once because the method keeps working before control returns
            ' to the form.
            pbp.Refresh()
            ' When the clock text reads exactly "0:15", the defensive penalty is ruled out
            ' whatever the table chose.
            If Time = "0:15" Then
                dpassint = 8
            End If

            ' The next Timer3 tick is set to twice speeed, giving the commentary time on screen.
            Timer3.Interval = speeed * 2
            ' The penalty needs diceint at or below half of field 464 of the side chosen by
            ' vposssb. For example, hraw(464) = 60 gives a limit of 30, so any roll from 1 to 30
            ' raises DefensivePI.
            Dim diceint As Integer = Dice.Next(1, 101)
            Dim dicevfigure As Decimal = 0
            ' The side whose field 464 is read is the one that DefensivePIaction later charges for
            ' the foul: hraw when vposssb is visible and vraw when it is not.
            If vposssb.Visible = True Then 'home ball reduce risk of int
                dicevfigure = CDec(hraw(464)) / 2
            Else
                dicevfigure = CDec(vraw(464)) / 2
            End If

            ' The play is clean if any one of three holds: dpassint is 8, the roll is above the
            ' limit, or penalties are switched off on TeamSelect. Worked case: dpassint 12,
            ' diceint 30 and a limit of 40 with penalties on fail all three tests, so the else
            ' branch runs.
            If dpassint = 8 Or diceint > dicevfigure Or TeamSelect.PenaltyBOX.Text = "OFF" Then
                'no int - catch battipip if thrown by qb
                If tipped = 1 Then
                    tipped = 0
                    TippedPass = True
                Else
                    PassIncomplete()
                End If
            Else

                ' This branch only runs Clock and raises DefensivePI; no yardage, down or text
                ' changes here.
                tipped = 0
                Clock()
                DefensivePI = True

            End If
        ElseIf passresult = -2 Then
            ' A roll of 3 turns the interception into a batted ball flagged with BattedINT. Every
            ' other roll goes straight to InterceptionAction, and both routes first credit the
            ' defense through the passdefended call.
            Dim interceptionint As Integer = Dice.Next(1, 11)
            If interceptionint = 3 Then
                If vposssb.Visible = True Then
                    Vpassdefended()
                Else Hpassdefended()
                End If
                soundbat()
                pbp.Text = "It's batted into the air by " & intid & "!"
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                BattedINT = True
            Else
                If vposssb.Visible = True Then
                    Vpassdefended()
                Else Hpassdefended()
                End If
                InterceptionAction()
            End If
        Else
            ' Only a roll of 9 turns a completion into a batted ball flagged with battedCatch.
            ' Passtype index 2 forces the roll to 5, so that pass type is never batted here.
            Dim droppedint As Integer = Dice.Next(1, 61)
            If Passtype.SelectedIndex = 2 Then
                droppedint = 5
            End If
            If droppedint = 9 Then
                If vposssb.Visible = True Then
                    Vpassdefended()
                Else Hpassdefended()
                End If
                pbp.Text = "It's batted into the air by " & intid & "!" 'DID ONE CATCH ONE NOT
                soundbat()
                pbp.Refresh()
                Timer3.Interval = speeed * 2
                battedCatch = True
            Else
                ' wasbatted is cleared so Successfulpass does not treat this catch as coming off a
                ' batted ball.
                wasbatted = 0
                Successfulpass()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies a defensive penalty with an automatic first down. The penalized side is taken from
    ''' vposssb: when it is visible, hraw, hpens and hpenyds are charged and yardline grows, and
    ''' when it is hidden, vraw, vpens and vpenyds are charged and yardline shrinks.
    ''' </summary>
    Public Sub DefensivePIaction()
        ' Rolls below 3 (1 or 2) give defensive holding, and higher rolls give spot-of-the-foul
        ' pass interference.
        Dim dicedpi As Integer = Dice.Next(1, 6)
        If dicedpi < 3 Then
            ' A speeed of exactly 1990 waits 2.5 times speeed and any other speed waits 3 times,
            ' leaving the penalty text on screen longer than a normal play.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 2.5
            Else
                Timer3.Interval = speeed * 3
            End If

            Dim DPiyards As Integer = 0
            If vposssb.Visible = False Then
                soundvhold()
                ' From yardline 9 down, the 5 yards are replaced by half the distance to the goal
                ' at yardline 0, rounded down.
                If yardline <= 9 Then
                    ' Each pair of yardlines gives half the yardline, rounded down. For example,
                    ' yardline 7 gives 3 yards, so the ball moves to 4, and yardline 1 or less
                    ' gives 0.
                    Select Case yardline
                        Case 8 To 9
                            DPiyards = 4
                        Case 6 To 7
                            DPiyards = 3
                        Case 4 To 5
                            DPiyards = 2
                        Case 2 To 3
                            DPiyards = 1
                        Case Else
                            DPiyards = 0
                    End Select
                    pbp.Text = "Holding on the defense! That'll be half the distance to the goal and an automatic first down!"
                    ' The summary line uses the down, distance and prior spot from before the
                    ' penalty, because it is written before Down and yardline change.
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                 "PENALTY - " & vraw(27) & " " & "Defensive Holding")
                Else : DPiyards = 5
                    pbp.Text = "Holding on the defense! That's a 5-yard penalty and an automatic first down!"
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                 "PENALTY - " & vraw(27) & " " & "Defensive Holding")
                End If
                pbp.Refresh()
                Gamesummary.Refresh()
                ' The penalty count and the yards are added to the stats of the side that is moved
                ' backward.
                vpens = vpens + 1
                vpenyds = vpenyds + DPiyards
                yardline = yardline - DPiyards
                ' The clamp keeps the ball at yardline 1 or beyond, so the penalty alone cannot
                ' carry it over the goal.
                If yardline < 1 Then
                    yardline = 1
                End If

            Else
                soundboo()
                ' This mirrors the other side with the goal at 100, so the yards are half of (100
                ' - yardline), rounded down. For example, yardline 93 gives 3 yards, and the ball
                ' moves to 96.
                If yardline >= 91 Then
                    Select Case yardline
                        Case 91 To 92
                            DPiyards = 4
                        Case 93 To 94
                            DPiyards = 3
                        Case 95 To 96
                            DPiyards = 2
                        Case 97 To 98
                            DPiyards = 1
                        Case Else
                            DPiyards = 0
                    End Select
                    pbp.Text = "Holding on the defense! That'll be half the distance to the goal and an automatic first down!"

                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                 "PENALTY - " & hraw(27) & " " & "Defensive Holding")
                Else
                    DPiyards = 5
                    pbp.Text = "Holding on the defense! That'll be a 5-yard penalty and an automatic first down!"
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                 "PENALTY - " & hraw(27) & " " & "Defensive Holding")
                End If
                pbp.Refresh()
                Gamesummary.Refresh()
                hpens = hpens + 1
                hpenyds = hpenyds + DPiyards

                yardline = yardline + DPiyards
                ' The clamp stops the ball at 99 on this side.
                If yardline > 99 Then
                    yardline = 99
                End If

            End If

            Yardlinetoballon()

            ' Holding always resets to first down. The first-down distance routine is skipped when
            ' Distancesb shows "G", so a goal-to-go situation keeps that marker.
            Down = 1
            downsb.Text = "1"
            If Distancesb.Text <> "G" Then
                If vposssb.Visible = True Then
                    Vis1stand10orG()
                Else : Home1stand10orG()
                End If
            End If
            ' nextPlayQBpicker is raised after the penalty.
            nextPlayQBpicker = True
        Else
            ' Pass interference moves the ball by caughtat yards, the distance of the pass, rather
            ' than a fixed amount.
            pbp.Text = "There was contact, and that was enough to draw the pass interference penalty!"
            If vposssb.Visible = True Then
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                "PENALTY - " & hraw(27) & " " & "- Pass Interference (vs " & Dchoice & ")")
                ' If the throw would reach 100 or beyond, the ball is placed at 99 and only the
                ' yards actually gained are counted. For example, yardline 85 with caughtat 20
                ' adds 15 to hpenyds and sets yardline to 99.
                If yardline + caughtat >= 100 Then
                    hpens = hpens + 1
                    hpenyds = hpenyds + (100 - yardline)
                    yardline = 99
                Else
                    yardline = yardline + caughtat
                    hpens = hpens + 1
                    hpenyds = hpenyds + caughtat
                    If yardline > 99 Then
                        yardline = 99
                    End If
                End If
            Else
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " &
                                "PENALTY - " & vraw(27) & " " & "- Pass Interference (vs " & Dchoice & ")")
                ' On this side, a throw reaching 0 or beyond places the ball at 1 and charges
                ' yardline yards. For example, yardline 12 with caughtat 15 adds 12 to vpenyds and
                ' sets yardline to 1.
                If yardline - caughtat <= 0 Then
                    vpens = vpens + 1
                    vpenyds = vpenyds + yardline
                    yardline = 1
                Else
                    yardline = yardline - caughtat
                    vpens = vpens + 1
                    vpenyds = vpenyds + caughtat
                    If yardline < 1 Then
                        yardline = 1
                    End If
                End If
            End If
            Gamesummary.Refresh()
            pbp.Refresh()
            ' The pause here is twice speeed, shorter than the 2.5 or 3 times used for holding.
            Timer3.Interval = speeed * 2
            Yardlinetoballon()

            ' Unlike holding, this branch runs the first-down distance routine without checking
            ' for "G".
            Down = 1
            downsb.Text = Down
            downsb.Refresh()

            If vposssb.Visible = True Then
                Vis1stand10orG()
            Else : Home1stand10orG()
            End If
            nextPlayQBpicker = True
        End If

    End Sub
    ''' <summary>
    ''' Closes a tipped pass as incomplete with one of four lines. No tipped ball reaching this
    ''' method is ever caught.
    ''' </summary>
    Public Sub TippedPassAction()
        ' The four text cases cover values 1 to 4 from Dice.Next(1, 5), and the sound and
        ' PassIncomplete follow whatever value comes up.
        Dim tippedactionint As Integer = Dice.Next(1, 5)
        ' Passtype index 9 gets more excited versions of the same four outcomes, and every other
        ' index gets the calm versions.
        If Passtype.SelectedIndex = 9 Then
            If tippedactionint = 1 Then
                pbp.Text = "...and it BARELY falls incomplete!"
            ElseIf tippedactionint = 2 Then
                pbp.Text = "...ALMOST intercepted, but it falls incomplete anyway!"
            ElseIf tippedactionint = 3 Then
                pbp.Text = "...ALMOST caught, but it falls incomplete! Wow!"
            ElseIf tippedactionint = 4 Then
                pbp.Text = "...but it falls harmlessly incomplete."
            End If

        Else
            If tippedactionint = 1 Then
                pbp.Text = "...and it falls incomplete."
            ElseIf tippedactionint = 2 Then
                pbp.Text = "...ALMOST intercepted, but it falls incomplete."
            ElseIf tippedactionint = 3 Then
                pbp.Text = "...ALMOST caught, but it falls incomplete."
            ElseIf tippedactionint = 4 Then
                pbp.Text = "...but it falls harmlessly incomplete."
            End If

        End If
        soundballhitswhistle()
        ' Every call finishes with PassIncomplete, so the tip changes only the commentary and not
        ' the outcome of the play.
        PassIncomplete()

    End Sub

End Class
