' Runs the game form's weather: Windupdate steps an encoded wind value at random and redraws the
' wind dial, and Weatherupdate steps the temperature and a signed weather code and repaints the
' form. The defend-side handlers choose which end to defend, either from a button click or from
' Vwindselect, which reads the wind. The fields windnumber, weathernumber, temperature, dome and
' rdome are shared by these methods and keep their values between calls, so each update builds on
' the last result. Optionbutton_Click opens the in-game options panel and may pause Timer3, the
' timer the defend handlers start.
Option Strict On

Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' windnumber holds direction in its tens digit and strength in its units digit (1 to 3), with
    ''' 0 for calm. The tens digit runs 1 to 8, matching the N, NE, E, SE, S, SW, W, NW dial images.
    ''' Every branch below keeps the value inside that set. Strength is rolled first, then
    ''' direction, and then the dial and tooltips are redrawn.
    ''' </summary>
    Public Sub Windupdate()
        Dim die5 As Integer
        die5 = Dice.Next(1, 101)
        ' If either dome flag is set, the wind is left as it is and the dial is not redrawn.
        If dome = False And rdome = False Then
            ' Strength roll: results 1 to 60 keep it, 61 to 80 raise it one step, and 81 and up
            ' lower it one step.
            Select Case die5
                Case 1 To 60
                    'windnumber stays same
                    windnumber = windnumber
                Case 61 To 80
                    windnumber = windnumber + 1
                    ' Calm plus one gives 1, which has no direction, so a light breeze is given a
                    ' random one of the eight headings; for example, a draw of 3 gives 31, an east
                    ' light breeze.
                    If windnumber = 1 Then
                        Select Case Dice.Next(1, 9)
                            Case 1
                                windnumber = 11
                            Case 2
                                windnumber = 21
                            Case 3
                                windnumber = 31
                            Case 4
                                windnumber = 41
                            Case 5
                                windnumber = 51
                            Case 6
                                windnumber = 61
                            Case 7
                                windnumber = 71
                            Case 8
                                windnumber = 81
                        End Select
                    ElseIf windnumber = 14 Then
                        ' A units digit of 4 is past the top strength, so it is pulled back to 3;
                        ' for example, 23 + 1 = 24 becomes 23.
                        windnumber = 13
                    ElseIf windnumber = 24 Then
                        windnumber = 23
                    ElseIf windnumber = 34 Then
                        windnumber = 33
                    ElseIf windnumber = 44 Then
                        windnumber = 43
                    ElseIf windnumber = 54 Then
                        windnumber = 53
                    ElseIf windnumber = 64 Then
                        windnumber = 63
                    ElseIf windnumber = 74 Then
                        windnumber = 73
                    ElseIf windnumber = 84 Then
                        windnumber = 83
                    Else : windnumber = windnumber
                    End If
                Case 81 To 101
                    'change wind down one step
                    windnumber = windnumber - 1
                    ' Lowering calm gives -1, and lowering any light breeze gives a round ten such
                    ' as 40, which has no strength; both fall back to calm 0. For example, 42 - 1
                    ' = 41 is kept, but 41 - 1 = 40 becomes 0.
                    If windnumber = -1 Then
                        windnumber = 0
                    ElseIf windnumber = 10 Then
                        windnumber = 0
                    ElseIf windnumber = 20 Then
                        windnumber = 0
                    ElseIf windnumber = 30 Then
                        windnumber = 0
                    ElseIf windnumber = 40 Then
                        windnumber = 0
                    ElseIf windnumber = 50 Then
                        windnumber = 0
                    ElseIf windnumber = 60 Then
                        windnumber = 0
                    ElseIf windnumber = 70 Then
                        windnumber = 0
                    ElseIf windnumber = 80 Then
                        windnumber = 0
                    Else : windnumber = windnumber
                    End If
            End Select
            ' The direction roll comes after strength, so a wind that has just died stays calm.
            ' Results 1 to 70 keep the heading, 71 to 85 turn it one step counterclockwise (tens
            ' minus one), and 86 and up turn it one step clockwise.
            die5 = Dice.Next(1, 101)
            Select Case die5
                Case 1 To 70
                    'wind direction stays the same
                    windnumber = windnumber
                Case 71 To 85
                    'wind shifts direction left
                    windnumber = windnumber - 10
                    ' Calm minus 10 is -10 and goes back to 0. North minus 10 leaves only the
                    ' units digit, so 1 to 3 wrap round to northwest with the same strength; for
                    ' example, 12 becomes 2 and then 82.
                    If windnumber = -10 Then
                        windnumber = 0
                    ElseIf windnumber = 1 Then
                        windnumber = 81
                    ElseIf windnumber = 2 Then
                        windnumber = 82
                    ElseIf windnumber = 3 Then
                        windnumber = 83
                    Else : windnumber = windnumber
                    End If

                Case 86 To 101
                    'wind shifts direction right
                    windnumber = windnumber + 10
                    ' Calm plus 10 goes back to 0, and northwest plus 10 reaches the 90s, which
                    ' wrap to north with the same strength; for example, 83 becomes 93 and then
                    ' 13.
                    If windnumber = 10 Then
                        windnumber = 0
                    ElseIf windnumber = 91 Then
                        windnumber = 11
                    ElseIf windnumber = 92 Then
                        windnumber = 12
                    ElseIf windnumber = 93 Then
                        windnumber = 13
                    Else : windnumber = windnumber
                    End If
            End Select
            ' Each valid code picks its dial image. The defend-button tooltips mark the right end
            ' "Not recommended" for NE, E and SE winds, and the left end for SW, W and NW winds.
            ' N, S and calm leave both blank. Only case 0 sets the dial tooltip here.
            Select Case windnumber
                Case 0
                    winddial.Image = My.Resources.windno   'NOWIND 
                    ToolTip1.SetToolTip(winddial, "No wind")
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 11
                    winddial.Image = My.Resources.windN1
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 21
                    winddial.Image = My.Resources.windNE1
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 31
                    winddial.Image = My.Resources.windE1
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 41
                    winddial.Image = My.Resources.windSE1
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 51
                    winddial.Image = My.Resources.windS1
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 61
                    winddial.Image = My.Resources.windSW1
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 71
                    winddial.Image = My.Resources.windW1
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 81
                    winddial.Image = My.Resources.windNW1
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 12
                    winddial.Image = My.Resources.windN2
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 22
                    winddial.Image = My.Resources.windNE2
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 32
                    winddial.Image = My.Resources.windE2
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 42
                    winddial.Image = My.Resources.windSE2
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 52
                    winddial.Image = My.Resources.windS2
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 62
                    winddial.Image = My.Resources.windSW2
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 72
                    winddial.Image = My.Resources.windW2
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 82
                    winddial.Image = My.Resources.windNW2
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")

                Case 13
                    winddial.Image = My.Resources.windN3
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 23
                    winddial.Image = My.Resources.windNE3
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 33
                    winddial.Image = My.Resources.windE3
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 43
                    winddial.Image = My.Resources.windSE3
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "Not recommended")
                Case 53
                    winddial.Image = My.Resources.windS3
                    ToolTip1.SetToolTip(defendleft, "")
                    ToolTip1.SetToolTip(defendright, "")
                Case 63
                    winddial.Image = My.Resources.windSW3
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 73
                    winddial.Image = My.Resources.windW3
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
                Case 83
                    winddial.Image = My.Resources.windNW3
                    ToolTip1.SetToolTip(defendleft, "Not recommended")
                    ToolTip1.SetToolTip(defendright, "")
            End Select
            ' The dial tooltip depends only on the units digit; Case Else catches the strength-3
            ' codes 13 to 83.
            Select Case windnumber
                Case 0
                    ToolTip1.SetToolTip(winddial, "No wind")
                Case 11, 21, 31, 41, 51, 61, 71, 81
                    ToolTip1.SetToolTip(winddial, "Light breeze")
                Case 12, 22, 32, 42, 52, 62, 72, 82
                    ToolTip1.SetToolTip(winddial, "Moderate wind")
                Case Else
                    ToolTip1.SetToolTip(winddial, "Strong gusting wind")
            End Select
            ' Refresh redraws the dial at once instead of waiting for the next paint.
            winddial.Refresh()
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' weathernumber is a signed code: 0 is the dome, a positive sign picks the day image set and a
    ''' negative sign the night set. By the image and tooltip tables below, the magnitude means 1
    ''' clear, 2 partly cloudy, 3 cloudy, 4 light rain, 5 light snow, 6 heavy rain and 7 heavy snow.
    ''' The order is: move the temperature by the old code, possibly close the retractable dome,
    ''' step the code, force rain or snow by temperature, then redraw.
    ''' </summary>
    Public Sub Weatherupdate()
        Dim die5, die, bump As Integer
        ' die5 drives the weather step and die drives the temperature step; both are drawn first,
        ' even when the dome leaves them unused.
        die5 = Dice.Next(1, 101)
        die = Dice.Next(1, 101)
        If weathernumber = 0 Then
            'dome, don't change
        Else
            ' bump is 0, 1 or 2 for rolls of 1 to 60, 61 to 90, and 91 and up.
            Select Case die
                Case 1 To 60
                    bump = 0
                Case 61 To 90
                    bump = 1
                Case 91 To 101
                    bump = 2
            End Select
            If weathernumber = 0 Then
            ElseIf weathernumber > 0 Then
                ' Day codes: clear warms by bump, partly cloudy by at most 1, cloudy by bump - 1
                ' (-1 to +1), and any precipitation by bump - 2 (-2 to 0). For example, code 4
                ' with a roll of 95 gives bump 2 and no change.
                If weathernumber < 2 Then
                    temperature = temperature + bump
                ElseIf weathernumber = 2 Then
                    If bump = 2 Then
                        bump = 1
                        temperature = temperature + bump
                    Else : temperature = temperature + bump
                    End If
                ElseIf weathernumber = 3 Then
                    bump = bump - 1
                    temperature = temperature + bump
                Else
                    bump = bump - 2
                    temperature = temperature + bump
                End If
            Else
                'negative number
                If weathernumber > -3 Then
                    ' Night codes -1 and -2 cool by the full bump.
                    temperature = temperature - bump
                ElseIf weathernumber = -3 Then
                    ' Night cloudy (-3) cools by at most 1 degree.
                    If bump = 2 Then
                        bump = 1
                        temperature = temperature - bump
                    Else : temperature = temperature - bump
                    End If
                Else
                    ' Night precipitation (-4 and below) cools by bump + 1, capped at 2, so it
                    ' always drops 1 or 2 degrees. For example, a roll of 70 gives bump 1, then 2,
                    ' for a 2-degree drop.
                    bump = bump + 1
                    If bump = 3 Then
                        bump = 2  'max drop
                    End If
                    temperature = temperature - bump

                End If
            End If
        End If
        ' When rdome is set, any precipitation (magnitude above 3) or a temperature outside 60 to
        ' 80 turns the code to 0. The later steps then treat it as the dome: no weather step, and
        ' the temperature is reset to 72.
        If rdome = True Then
            If weathernumber < -3 Then
                weathernumber = 0
            ElseIf weathernumber > 3 Then
                weathernumber = 0
            ElseIf temperature < 60 Then
                weathernumber = 0
            ElseIf temperature > 80 Then
                weathernumber = 0
            Else
            End If
        End If
        ' Code 0 never steps, so the dome lasts until other code changes weathernumber.
        If weathernumber = 0 Then
        Else

            Select Case die5
                Case 1 To 60
                    'weather stays same
                    weathernumber = weathernumber
                ' Results 61 to 80 step toward clearer weather, for either sign.
                Case 61 To 80
                    ' look at positive weather and move down scale 1
                    If weathernumber > 0 Then
                        ' positives
                        weathernumber = weathernumber - 1
                        ' Sunny cannot drop to 0, which would mean the dome, so it stays 1. Light
                        ' rain or snow becomes cloudy (5 - 1 = 4 maps to 3, and 4 - 1 = 3 is
                        ' kept). Heavy rain or snow becomes light: rain above 30 degrees, snow at
                        ' 30 or below. For example, 7 at 45 degrees gives 6 and then 4.
                        If weathernumber = 0 Then
                            weathernumber = 1
                        ElseIf weathernumber = 4 Then
                            weathernumber = 3
                        ElseIf weathernumber = 5 Then
                            If temperature > 30 Then
                                weathernumber = 4
                            Else : weathernumber = 5
                            End If
                        ElseIf weathernumber = 6 Then
                            If temperature > 30 Then
                                weathernumber = 4
                            Else : weathernumber = 5
                            End If
                        Else : weathernumber = weathernumber
                        End If
                    Else
                        'negatives
                        weathernumber = weathernumber + 1
                        ' This mirrors the day branch: -1 stays -1, light precipitation becomes
                        ' -3, and heavy precipitation becomes light rain or snow by temperature.
                        If weathernumber = 0 Then
                            weathernumber = -1
                        ElseIf weathernumber = -4 Then
                            weathernumber = -3
                        ElseIf weathernumber = -5 Then
                            If temperature > 30 Then
                                weathernumber = -4
                            Else : weathernumber = -5
                            End If
                        ElseIf weathernumber = -6 Then
                            If temperature > 30 Then
                                weathernumber = -4
                            Else : weathernumber = -5
                            End If
                        Else : weathernumber = weathernumber
                        End If

                    End If
                ' Results 81 to 100 step toward worse weather.
                Case 81 To 100
                    'move weather up the scale 1
                    If weathernumber > 0 Then
                        weathernumber = weathernumber + 1
                        ' Rain and snow come in pairs, so a step from cloudy or light
                        ' precipitation lands on light rain or snow, and a step from 5 or above
                        ' lands on heavy, each chosen by temperature. Reaching 8 folds back to 6
                        ' or 7, so the code never goes above 7. For example, 5 at 20 degrees
                        ' becomes 6 and then 7.
                        If weathernumber = 4 Then
                            If temperature > 30 Then
                                weathernumber = 4
                            Else : weathernumber = 5
                            End If
                        ElseIf weathernumber = 5 Then
                            If temperature > 30 Then
                                weathernumber = 4
                            Else : weathernumber = 5
                            End If
                        ElseIf weathernumber = 6 Then
                            If temperature > 30 Then
                                weathernumber = 6
                            Else
                                weathernumber = 7
                            End If
                        ElseIf weathernumber = 7 Then
                            If temperature > 30 Then
                                weathernumber = 6
                            Else
                                weathernumber = 7
                            End If
                        ElseIf weathernumber = 8 Then
                            If temperature > 30 Then
                                weathernumber = 6
                            Else
                                weathernumber = 7
                            End If
                        Else : weathernumber = weathernumber
                        End If
                    Else
                        'negative numbers
                        weathernumber = weathernumber - 1
                        ' Night mirror: -4 and -5 become light rain or snow, and -6 to -8 become
                        ' heavy rain or snow, so the code never drops below -7.
                        If weathernumber = -4 Then
                            If temperature > 30 Then
                                weathernumber = -4
                            Else
                                weathernumber = -5
                            End If
                        ElseIf weathernumber = -5 Then
                            If temperature > 30 Then
                                weathernumber = -4
                            Else
                                weathernumber = -5
                            End If
                        ElseIf weathernumber = -6 Then
                            If temperature > 30 Then
                                weathernumber = -6
                            Else
                                weathernumber = -7
                            End If
                        ElseIf weathernumber = -7 Then
                            If temperature > 30 Then
                                weathernumber = -6
                            Else
                                weathernumber = -7
                            End If
                        ElseIf weathernumber = -8 Then
                            If temperature > 30 Then
                                weathernumber = -6
                            Else
                                weathernumber = -7
                            End If
                        Else : weathernumber = weathernumber
                        End If
                    End If
            End Select
        End If
        ' This final pass makes the precipitation type match the temperature, whatever the steps
        ' produced, including a code kept by a 1 to 60 roll. At 30 degrees or below it becomes
        ' snow, at 31 or above rain, keeping intensity and day or night. Codes 0 and ±1 to ±3 are
        ' not touched.
        If temperature < 31 Then
            If weathernumber = -6 Then
                weathernumber = -7
            ElseIf weathernumber = 6 Then
                weathernumber = 7
            ElseIf weathernumber = -4 Then
                weathernumber = -5
            ElseIf weathernumber = 4 Then
                weathernumber = 5
            End If
        Else
            If weathernumber = -7 Then
                weathernumber = -6
            ElseIf weathernumber = 7 Then
                weathernumber = 6
            ElseIf weathernumber = -5 Then
                weathernumber = -4
            ElseIf weathernumber = 5 Then
                weathernumber = 4
            End If
        End If
        ' Each precipitation code sets its own background, while the dome, clear and cloudy codes
        ' of both signs share the same plain background.
        Select Case weathernumber
            Case -7
                weatherbox1.Image = My.Resources.NHSNOW
                Me.BackgroundImage = My.Resources.heavysnowSB
            Case -6
                weatherbox1.Image = My.Resources.NHRAIN
                Me.BackgroundImage = My.Resources.heavyrainSB
            Case -5
                weatherbox1.Image = My.Resources.NLSNOW
                Me.BackgroundImage = My.Resources.lightsnowSB
            Case -4
                weatherbox1.Image = My.Resources.NLRAIN
                Me.BackgroundImage = My.Resources.lightrainSB
            Case -3
                weatherbox1.Image = My.Resources.NCLOUD
                Me.BackgroundImage = My.Resources.nSB
            Case -2
                weatherbox1.Image = My.Resources.NPCLOUD
                Me.BackgroundImage = My.Resources.nSB
            Case -1
                weatherbox1.Image = My.Resources.NCLEAR
                Me.BackgroundImage = My.Resources.nSB
            Case 0
                weatherbox1.Image = My.Resources.DOME
                Me.BackgroundImage = My.Resources.nSB
            Case 1
                weatherbox1.Image = My.Resources.DCLEAR
                Me.BackgroundImage = My.Resources.nSB
            Case 2
                weatherbox1.Image = My.Resources.DPCLOUD
                Me.BackgroundImage = My.Resources.nSB
            Case 3
                weatherbox1.Image = My.Resources.DCLOUD
                Me.BackgroundImage = My.Resources.nSB
            Case 4
                weatherbox1.Image = My.Resources.DLRAIN
                Me.BackgroundImage = My.Resources.lightrainSB
            Case 5
                weatherbox1.Image = My.Resources.DLSNOW
                Me.BackgroundImage = My.Resources.lightsnowSB
            Case 6
                weatherbox1.Image = My.Resources.DHRAIN
                Me.BackgroundImage = My.Resources.heavyrainSB
            Case 7
                weatherbox1.Image = My.Resources.DHSNOW
                Me.BackgroundImage = My.Resources.heavysnowSB
        End Select
        weatherbox1.Refresh()
        ' The dome holds a fixed 72 degrees; either way the display shows the value with a degree
        ' sign.
        If weathernumber = 0 Then
            temperature = 72
            tempdisplay1.Text = temperature.ToString & "°"
        Else
            tempdisplay1.Text = temperature.ToString & "°"
        End If
        ' The tooltips ignore day or night except for magnitude 1, which reads Clear at night and
        ' Sunny by day.
        Select Case weathernumber
            Case 0
                ToolTip1.SetToolTip(weatherbox1, "Dome")
            Case -1
                ToolTip1.SetToolTip(weatherbox1, "Clear")
            Case 1
                ToolTip1.SetToolTip(weatherbox1, "Sunny")
            Case -2
                ToolTip1.SetToolTip(weatherbox1, "Partly Cloudy")
            Case 2
                ToolTip1.SetToolTip(weatherbox1, "Partly Cloudy")
            Case -3
                ToolTip1.SetToolTip(weatherbox1, "Cloudy")
            Case 3
                ToolTip1.SetToolTip(weatherbox1, "Cloudy")
            Case -4
                ToolTip1.SetToolTip(weatherbox1, "Light Rain")
            Case 4
                ToolTip1.SetToolTip(weatherbox1, "Light Rain")
            Case -5
                ToolTip1.SetToolTip(weatherbox1, "Light Snow")
            Case 5
                ToolTip1.SetToolTip(weatherbox1, "Light Snow")
            Case -6
                ToolTip1.SetToolTip(weatherbox1, "Heavy Rain")
            Case 6
                ToolTip1.SetToolTip(weatherbox1, "Heavy Rain")
            Case -7
                ToolTip1.SetToolTip(weatherbox1, "Heavy Snow")
            Case 7
                ToolTip1.SetToolTip(weatherbox1, "Heavy Snow")
        End Select
    End Sub

    ''' <summary>
    ''' Turns the stat panel into the options panel: the headings are renamed, the other panels
    ''' hidden, and each option button filled from the current control and sound flags.
    ''' </summary>
    Private Sub Optionbutton_Click(sender As Object, e As EventArgs) Handles Optionbutton.Click
        Label3.Text = "GAME SOUND"
        unotes.Visible = False
        Label1.Text = "TEAM COACH SETTINGS"
        Stats.Visible = False
        Label5.Text = "GAME SPEED"
        InjuryUpdateBox.Visible = False
        Label2.Text = "QUICKSIM TO END"
        gsummary.Visible = False
        SAVE.Visible = False
        ReturnBtn.Visible = True
        CSV.Visible = False
        ' The team abbreviations come from element 465 of the home and visitor arrays and are
        ' shown in each team's title colours.
        IGoptionHomAbb.Text = CStr(hraw(465))
        IGoptionVisAbb.Text = CStr(vraw(465))
        IGoptionVisAbb.BackColor = Vnametitle.BackColor
        IGoptionHomAbb.BackColor = Hnametitle.BackColor
        IGoptionVisAbb.ForeColor = Vnametitle.ForeColor
        IGoptionHomAbb.ForeColor = Hnametitle.ForeColor
        ' And binds tighter than Or, so the visitor coordinator button stays visible only when
        ' exactly one of offense and defense is human-controlled. Both human or both CPU hides it;
        ' this handler never shows it.
        If vocontrol = False And vdcontrol = True Or vocontrol = True And vdcontrol = False Then

        Else
            IGoptionVcoord.Visible = False
        End If

        ' The same exactly-one-human rule applies to the home coordinator button.
        If hocontrol = False And hdcontrol = True Or hocontrol = True And hdcontrol = False Then

        Else
            IGoptionHcoord.Visible = False
        End If

        If vocontrol = True Then IGoptionVOFF.Text = "OFFENSE: HUMAN" Else IGoptionVOFF.Text = "OFFENSE: CPU"
        If hocontrol = True Then IGoptionHOFF.Text = "OFFENSE: HUMAN" Else IGoptionHOFF.Text = "OFFENSE: CPU"
        If vdcontrol = True Then IGoptionVDEF.Text = "DEFENSE: HUMAN" Else IGoptionVDEF.Text = "DEFENSE: CPU"
        If hdcontrol = True Then IGoptionHDEF.Text = "DEFENSE: HUMAN" Else IGoptionHDEF.Text = "DEFENSE: CPU"
        If sound = True Then IGoptionSound.Text = "ON" Else IGoptionSound.Text = "OFF"
        IGoptionHDEF.Visible = True
        IGoptionHOFF.Visible = True
        IGoptionHomAbb.Visible = True
        IGoptionQuicksim.Visible = True
        IGoptionSound.Visible = True
        IGoptionSpeed.Visible = True
        IGoptionVDEF.Visible = True
        IGoptionVOFF.Visible = True
        IGoptionVisAbb.Visible = True
        ' Timer3 is paused only while it is running and none of the listed prompts (BACK, SPECIAL,
        ' NEXTPLAY, Squibkick, gofor2, Heads, defendleft) is visible; then startgame becomes a
        ' resume button. Otherwise the timer is left as it was.
        If Timer3.Enabled = True And BACK.Visible = False And SPECIAL.Visible = False And NEXTPLAY.Visible = False And Squibkick.Visible = False And gofor2.Visible = False And Heads.Visible = False And defendleft.Visible = False Then
            Timer3.Stop()
            startgame.Text = "RESUME GAME"
            startgame.Visible = True
        End If
        ' statpanel is moved to a fixed top of 158 before it is shown.
        statpanel.Top = 158
        statpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Picks the end to defend from the wind's tens digit. Calm, N, NE, E, SE and S choose left,
    ''' and SW, W and NW choose right, so the choice avoids every end the wind tooltips mark "Not
    ''' recommended". The choice is the same whatever qtr holds, and a code outside the listed
    ''' ranges calls neither handler.
    ''' </summary>
    Public Sub Vwindselect()
        If qtr < 4 Then
            Select Case windnumber
                Case 0 To 13
                    ' The handlers are called directly with Nothing for sender and e; neither
                    ' handler reads them.
                    Defendleft_Click(Nothing, Nothing)
                Case 21 To 43
                    Defendleft_Click(Nothing, Nothing)
                Case 51 To 53
                    Defendleft_Click(Nothing, Nothing)
                Case 61 To 83
                    Defendright_Click(Nothing, Nothing)
            End Select
        Else
            Select Case windnumber
                Case 0 To 13
                    Defendleft_Click(Nothing, Nothing)
                Case 21 To 43
                    Defendleft_Click(Nothing, Nothing)
                Case 51 To 53
                    Defendleft_Click(Nothing, Nothing)
                Case 61 To 83
                    Defendright_Click(Nothing, Nothing)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' If the defend buttons are showing, the choice takes effect at once through Actiondefendleft.
    ''' If they are hidden, for example when Vwindselect calls while they are not shown, the choice
    ''' is stored in defendleft1 and Timer3 is started instead. Both buttons end up hidden either
    ''' way.
    ''' </summary>
    Private Sub Defendleft_Click(sender As Object, e As EventArgs) Handles defendleft.Click
        If defendleft.Visible = True Then
            defendleft.Visible = False
            defendright.Visible = False
            Actiondefendleft()
        Else : defendleft.Visible = False
            defendright.Visible = False
            defendleft1 = True
            Timer3.Start()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of Defendleft_Click for the right end. It tests defendleft.Visible to stand for both
    ''' buttons, since these handlers always hide the two together.
    ''' </summary>
    Private Sub Defendright_Click(sender As Object, e As EventArgs) Handles defendright.Click
        If defendleft.Visible = True Then
            defendleft.Visible = False
            defendright.Visible = False
            Actiondefendright()
        Else : defendleft.Visible = False
            defendright.Visible = False
            defendright1 = True
            Timer3.Start()
        End If
    End Sub
End Class
