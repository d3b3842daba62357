' Handles part of a team editor form: a label that toggles eight offensive-line checkboxes
' together, accent colour input from a colour dialog or a text box, helmet preload controls that
' depend on the Flipper selection, and depth-chart editors opened by double-clicking a starter
' label. Each double-click handler first calls Cleardepth, which hides every edit combo and gives
' every starter label the homeplayer colours. The handler then gives the clicked starter the
' roadplayer colours, fills the editNAME combos with roster entries, preselects the current
' starter and shows the editors. The accent fields namebackaccentR, namebackaccentG and
' namebackaccentB are shared by the colour dialog handler and the red text box handler, and
' writing the boxes from the dialog raises the text handler.
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports System.Media
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32


Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only its ForeColor and BackColor are read here, as the colours that mark the starter labels
    ''' whose depth editor is open.
    ''' </summary>
    Friend WithEvents roadplayer As System.Windows.Forms.Label
    ''' <summary>
    ''' Cleardepth copies its ForeColor and BackColor onto every starter label, which removes any
    ''' roadplayer highlight left by an earlier double-click.
    ''' </summary>
    Friend WithEvents homeplayer As System.Windows.Forms.Label

    ''' <summary>
    ''' The direction of the toggle is decided by OLcreatechecked, not by the boxes' current state.
    ''' If the user has ticked some boxes by hand while the flag is False, one click ticks all eight
    ''' rather than clearing them.
    ''' </summary>
    Private Sub Label136_Click(sender As Object, e As EventArgs) Handles Label136.Click
        If OLcreatechecked = False Then
            OLcreatechecked = True
            OLcheck1.Checked = True
            OLcheck2.Checked = True
            OLcheck3.Checked = True
            OLcheck4.Checked = True
            OLcheck5.Checked = True
            OLcheck6.Checked = True
            OLcheck7.Checked = True
            OLcheck8.Checked = True
        Else
            OLcreatechecked = False
            OLcheck1.Checked = False
            OLcheck2.Checked = False
            OLcheck3.Checked = False
            OLcheck4.Checked = False
            OLcheck5.Checked = False
            OLcheck6.Checked = False
            OLcheck7.Checked = False
            OLcheck8.Checked = False
        End If
    End Sub

    Private Sub AccentButton_Click(sender As Object, e As EventArgs) Handles AccentButton.Click
        ' On Cancel the colour is left as it is.
        If ColorDialog7.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The three fields are set before any box is written. When the first box assignment raises
        ' accentR's TextChanged handler, that handler repaints with the new green and blue already
        ' in place.
        namebackaccentR = ColorDialog7.Color.R
        namebackaccentG = ColorDialog7.Color.G
        namebackaccentB = ColorDialog7.Color.B

        ' Each value comes from a Byte, so the text is always a whole number from 0 to 255 and the
        ' red handler's clamp never changes it. An assignment only raises TextChanged when the
        ' text actually differs from what the box held.
        accentR.Text = CStr(namebackaccentR)
        accentG.Text = CStr(namebackaccentG)
        accentB.Text = CStr(namebackaccentB)

        ' The colour is rebuilt from the box texts rather than the fields. Because each box was
        ' just written from a Byte, CInt always gets a value in range here.
        Accent.BackColor = Color.FromArgb(CInt(accentR.Text), CInt(accentG.Text), CInt(accentB.Text))
        ' accentSTARTERS always mirrors the Accent swatch. The red text handler keeps the same
        ' pairing.
        accentSTARTERS.BackColor = Accent.BackColor
        ' Runs only after OK, once both swatches show the new colour.
        TransferToDepth()
    End Sub

    ''' <summary>
    ''' Flipper index 0 drives the V controls, index 1 the H controls, and any other index both
    ''' sets. The two halves split the cases differently: with nothing selected (index -1), checking
    ''' shows both lists, while unchecking shows only Vizhelmload.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles PreloadHelmet.CheckedChanged
        If PreloadHelmet.Checked = True Then
            Helmetwarning.Visible = False
            ' While preload is on, both load buttons are hidden whatever the Flipper index. Only
            ' the lists matching the index are shown.
            If Flipper.SelectedIndex = 0 Then
                Vizhelmload.Visible = False  'contract load button
                HomHelmLoad.Visible = False  'expand load button
                HhelmetPL.Visible = False  'contract box
                VhelmetPL.Visible = True  'expand box
                CreatorVfromfile = False  'hide the From File boolean
                ' The list handler is called directly, with Nothing for both arguments, so it runs
                ' for the current selection without the user having to pick again.
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            ElseIf Flipper.SelectedIndex = 1 Then
                Vizhelmload.Visible = False  'contract load button
                HomHelmLoad.Visible = False  'expand load button
                HhelmetPL.Visible = True  'contract box
                VhelmetPL.Visible = False  'expand box
                CreatorHfromfile = False  'hide the From File boolean
                ' Mirrors the index 0 branch for the H list, and clears only CreatorHfromfile.
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            Else  'flipper is set to visitor/home
                Vizhelmload.Visible = False  'contract load button
                HomHelmLoad.Visible = False  'expand load button
                HhelmetPL.Visible = True  'contract box
                VhelmetPL.Visible = True  'expand box
                CreatorVfromfile = False  'hide the From File boolean
                CreatorHfromfile = False  'hide the From File boolean
                ' When both sides are shown, both handlers run, V first and then H.
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            End If

        Else  'preload helmet box is unchecked
            ' The warning is shown whenever preload is off, whatever the Flipper index.
            Helmetwarning.Visible = True
            ' With preload off, both lists are hidden and only the load buttons for the selected
            ' side are shown. Index 2 shows both buttons, index 1 shows HomHelmLoad, and anything
            ' else shows Vizhelmload.
            If Flipper.SelectedIndex = 2 Then
                Vizhelmload.Visible = True  'contract load button
                HomHelmLoad.Visible = True  'expand load button
                HhelmetPL.Visible = False  'contract box
                VhelmetPL.Visible = False  'expand box
            ElseIf Flipper.SelectedIndex = 1 Then
                Vizhelmload.Visible = False  'contract load button
                HomHelmLoad.Visible = True  'expand load button
                HhelmetPL.Visible = False  'contract box
                VhelmetPL.Visible = False  'expand box
            Else
                Vizhelmload.Visible = True  'contract load button
                HomHelmLoad.Visible = False  'expand load button
                HhelmetPL.Visible = False  'contract box
                VhelmetPL.Visible = False  'expand box
            End If
        End If

    End Sub

    Private Sub accentR_TextChanged(sender As Object, e As EventArgs) Handles accentR.TextChanged
        ' An empty box and any text IsNumeric rejects both give a red channel of 0. The box text
        ' is left as typed.
        If accentR.Text = "" Then
            namebackaccentR = 0
        ElseIf Not IsNumeric(accentR.Text) Then
            namebackaccentR = 0
        Else
            ' Writing 255 back to the box raises this handler again before the next line runs. The
            ' nested call sees 255, which passes this check, so the recursion stops after one
            ' level. Typing 300 leaves the box at "255" and the red channel at 255. A pasted
            ' negative number is stored as 0.
            If CInt(accentR.Text) > 255 Then accentR.Text = CStr(255)
            ' IsNumeric also accepts decimal text, which CInt rounds half to even. For example,
            ' "12.5" gives 12 and "13.5" gives 14.
            namebackaccentR = Math.Max(0, CInt(accentR.Text))
        End If
        ' Green and blue come from the stored fields, so only the red channel changes in this
        ' handler.
        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        accentSTARTERS.BackColor = Accent.BackColor

        ' Refresh repaints the swatch at once, so the colour follows each keystroke.
        Accent.Refresh()
    End Sub
    ''' <summary>
    ''' Opens the single QB depth editor. Cleardepth must run first, because it also resets
    ''' QBstarter1's colours, which are then set to the roadplayer highlight.
    ''' </summary>
    Private Sub QBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles QBstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "QB"
        editNAME1.Items.Clear()
        ' namestring is reassigned in every branch below before it is used, so a "(M)" tag from
        ' one quarterback never carries over to the next.
        Dim namestring As String = ""
        ' The names are read once so that the matching below compares QBstarter1 against the same
        ' values the list entries were built from.
        Dim QB1 As String = QB1name.Text
        Dim QB2 As String = QB2name.Text
        Dim QB3 As String = QB3name.Text
        Dim QB4 As String = QB4name.Text
    
        QBstarter1.ForeColor = roadplayer.ForeColor
        QBstarter1.BackColor = roadplayer.BackColor

        ' Names of one character or fewer are left out of the list. For example, QB1 "Smith" with
        ' pass 80, aud 70, run 60 and the mob box checked becomes "Smith [80-70, 60(M)]".
        If QB1name.Text.Length > 1 Then
            If QB1mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.Items.Add(QB1name.Text & " [" & QB1passrating.Text & "-" & QB1aud.Text & ", " & QB1runrating.Text & namestring & "]")
        End If
        If QB2name.Text.Length > 1 Then
            If QB2mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.Items.Add(QB2name.Text & " [" & QB2passrating.Text & "-" & QB2aud.Text & ", " & QB2runrating.Text & namestring & "]")
        End If
        If QB3name.Text.Length > 1 Then
            If QB3mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.Items.Add(QB3name.Text & " [" & QB3passrating.Text & "-" & QB3aud.Text & ", " & QB3runrating.Text & namestring & "]")
        End If
        If QB4name.Text.Length > 1 Then
            If QB4mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.Items.Add(QB4name.Text & " [" & QB4passrating.Text & "-" & QB4aud.Text & ", " & QB4runrating.Text & namestring & "]")
        End If
        ' The entry to select is rebuilt with exactly the same string as when it was added,
        ' because SelectedItem matches by value. The checks run in order, so if two quarterbacks
        ' share a name, the first one's entry wins.
        If QBstarter1.Text = QB1 Then
            If QB1mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.SelectedItem = (QB1name.Text & " [" & QB1passrating.Text & "-" & QB1aud.Text & ", " & QB1runrating.Text & namestring & "]")
        ElseIf QBstarter1.Text = QB2 Then
            If QB2mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.SelectedItem = (QB2name.Text & " [" & QB2passrating.Text & "-" & QB2aud.Text & ", " & QB2runrating.Text & namestring & "]")
        ElseIf QBstarter1.Text = QB3 Then
            If QB3mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.SelectedItem = (QB3name.Text & " [" & QB3passrating.Text & "-" & QB3aud.Text & ", " & QB3runrating.Text & namestring & "]")
        ElseIf QBstarter1.Text = QB4 Then
            If QB4mob.Checked = True Then
                namestring = "(M)"
            Else
                namestring = ""
            End If
            editNAME1.SelectedItem = (QB4name.Text & " [" & QB4passrating.Text & "-" & QB4aud.Text & ", " & QB4runrating.Text & namestring & "]")
        Else
            ' If the starter text matches no quarterback, the first entry is selected. An empty
            ' roster leaves nothing selected.
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0
            End If
        End If
        editNAME1.Visible = True
        editPOS1.Visible = True
    End Sub
    ''' <summary>
    ''' Opens two RB editors that share the same candidate list. The running backs come first, then
    ''' every wide receiver, tagged " WR" and shown with that receiver's run rating.
    ''' </summary>
    Private Sub Label143_DoubleClick(sender As Object, e As EventArgs) Handles RBstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "RB A"
        editPOS2.Text = "RB B"
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        Dim RB1 As String = RB1name.Text
        Dim RB2 As String = RB2name.Text
        Dim RB3 As String = RB3name.Text
        Dim RB4 As String = RB4name.Text
        Dim RB5 As String = RB5name.Text
        Dim WR1 As String = WR1name.Text
        Dim WR2 As String = WR2name.Text
        Dim WR3 As String = WR3name.Text
        Dim WR4 As String = WR4name.Text
        Dim WR5 As String = WR5name.Text
        Dim WR6 As String = WR6name.Text
        Dim WR7 As String = WR7name.Text
        Dim WR8 As String = WR8name.Text

        ' Both RB starter labels are highlighted, so two labels carry the roadplayer colours after
        ' this handler, not one.
        RBstarter1.ForeColor = roadplayer.ForeColor
        RBstarter1.BackColor = roadplayer.BackColor
        RBstarter2.ForeColor = roadplayer.ForeColor
        RBstarter2.BackColor = roadplayer.BackColor
        If RB1name.Text.Length > 1 Then
            ' Entries have the form name [run rating]. For example, an RB named "Jones" rated 75
            ' gives "Jones [75]", and a receiver "Lee" rated 68 gives "Lee [68 WR]".
            editNAME1.Items.Add(RB1name.Text & " [" & RB1runrating.Text & "]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1runrating.Text & "]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2runrating.Text & "]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2runrating.Text & "]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3runrating.Text & "]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3runrating.Text & "]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4runrating.Text & "]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4runrating.Text & "]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5runrating.Text & "]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5runrating.Text & "]")
        End If

        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text & " [" & WR1runrating.Text & " WR]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1runrating.Text & " WR]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2runrating.Text & " WR]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2runrating.Text & " WR]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3runrating.Text & " WR]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3runrating.Text & " WR]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4runrating.Text & " WR]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4runrating.Text & " WR]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5runrating.Text & " WR]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5runrating.Text & " WR]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6runrating.Text & " WR]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6runrating.Text & " WR]")
        End If
        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7runrating.Text & " WR]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7runrating.Text & " WR]")
        End If
        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8runrating.Text & " WR]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8runrating.Text & " WR]")
        End If
        ' "(none)" is always the last entry in both lists. This means the Count > 0 checks in the
        ' fallback branches below always hold, and an unmatched starter shows "(none)".
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")

        ' Each slot is matched on its own, so both editors can preselect the same player. The RB
        ' names are tested before the WR names, so a receiver who shares a running back's name
        ' resolves to the running back's entry.
        If RBstarter1.Text = RB1 Then
            editNAME1.SelectedItem = (RB1name.Text & " [" & RB1runrating.Text & "]")
        ElseIf RBstarter1.Text = RB2 Then
            editNAME1.SelectedItem = (RB2name.Text & " [" & RB2runrating.Text & "]")
        ElseIf RBstarter1.Text = RB3 Then
            editNAME1.SelectedItem = (RB3name.Text & " [" & RB3runrating.Text & "]")
        ElseIf RBstarter1.Text = RB4 Then
            editNAME1.SelectedItem = (RB4name.Text & " [" & RB4runrating.Text & "]")
        ElseIf RBstarter1.Text = RB5 Then
            editNAME1.SelectedItem = (RB5name.Text & " [" & RB5runrating.Text & "]")
        ElseIf RBstarter1.Text = WR1 Then
            editNAME1.SelectedItem = (WR1name.Text & " [" & WR1runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR2 Then
            editNAME1.SelectedItem = (WR2name.Text & " [" & WR2runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR3 Then
            editNAME1.SelectedItem = (WR3name.Text & " [" & WR3runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR4 Then
            editNAME1.SelectedItem = (WR4name.Text & " [" & WR4runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR5 Then
            editNAME1.SelectedItem = (WR5name.Text & " [" & WR5runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR6 Then
            editNAME1.SelectedItem = (WR6name.Text & " [" & WR6runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR7 Then
            editNAME1.SelectedItem = (WR7name.Text & " [" & WR7runrating.Text & " WR]")
        ElseIf RBstarter1.Text = WR8 Then
            editNAME1.SelectedItem = (WR8name.Text & " [" & WR8runrating.Text & " WR]")
        Else
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedItem = "(none)"
            End If
        End If

        ' Same lookup as for slot A, applied to RBstarter2 and editNAME2.
        If RBstarter2.Text = RB1 Then
            editNAME2.SelectedItem = (RB1name.Text & " [" & RB1runrating.Text & "]")
        ElseIf RBstarter2.Text = RB2 Then
            editNAME2.SelectedItem = (RB2name.Text & " [" & RB2runrating.Text & "]")
        ElseIf RBstarter2.Text = RB3 Then
            editNAME2.SelectedItem = (RB3name.Text & " [" & RB3runrating.Text & "]")
        ElseIf RBstarter2.Text = RB4 Then
            editNAME2.SelectedItem = (RB4name.Text & " [" & RB4runrating.Text & "]")
        ElseIf RBstarter2.Text = RB5 Then
            editNAME2.SelectedItem = (RB5name.Text & " [" & RB5runrating.Text & "]")
        ElseIf RBstarter2.Text = WR1 Then
            editNAME2.SelectedItem = (WR1name.Text & " [" & WR1runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR2 Then
            editNAME2.SelectedItem = (WR2name.Text & " [" & WR2runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR3 Then
            editNAME2.SelectedItem = (WR3name.Text & " [" & WR3runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR4 Then
            editNAME2.SelectedItem = (WR4name.Text & " [" & WR4runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR5 Then
            editNAME2.SelectedItem = (WR5name.Text & " [" & WR5runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR6 Then
            editNAME2.SelectedItem = (WR6name.Text & " [" & WR6runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR7 Then
            editNAME2.SelectedItem = (WR7name.Text & " [" & WR7runrating.Text & " WR]")
        ElseIf RBstarter2.Text = WR8 Then
            editNAME2.SelectedItem = (WR8name.Text & " [" & WR8runrating.Text & " WR]")
        Else
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"
            End If
        End If
        ' All four controls are shown only after both lists are filled and selected.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
    End Sub


    ''' <summary>
    ''' Resets the depth editor area to its idle state. It hides all five name combos and all five
    ''' position labels, then returns every starter label to the homeplayer colours. The
    ''' double-click handlers call it first and then highlight their own labels.
    ''' </summary>
    Sub Cleardepth()
        editNAME1.Visible = False
        editPOS1.Visible = False
        editNAME2.Visible = False
        editNAME3.Visible = False
        editNAME3.Visible = False
        editNAME4.Visible = False
        editNAME5.Visible = False
        editPOS2.Visible = False
        editPOS3.Visible = False
        editPOS3.Visible = False
        editPOS4.Visible = False
        editPOS5.Visible = False
        ' Every starter label is reset, including the one about to be highlighted. After a
        ' double-click handler finishes, only that position's labels keep the roadplayer colours.
        QBstarter1.BackColor = homeplayer.BackColor
        RBstarter1.BackColor = homeplayer.BackColor
        WRstarter1.BackColor = homeplayer.BackColor
        OLstarter1.BackColor = homeplayer.BackColor
        DBstarter1.BackColor = homeplayer.BackColor
        LBstarter1.BackColor = homeplayer.BackColor
        DLstarter1.BackColor = homeplayer.BackColor
        Kstarter1.BackColor = homeplayer.BackColor
        Pstarter1.BackColor = homeplayer.BackColor
        KOSstarter1.BackColor = homeplayer.BackColor
        KRstarter1.BackColor = homeplayer.BackColor
        PRstarter1.BackColor = homeplayer.BackColor
        RBstarter2.BackColor = homeplayer.BackColor
        WRstarter2.BackColor = homeplayer.BackColor
        OLstarter2.BackColor = homeplayer.BackColor
        DBstarter2.BackColor = homeplayer.BackColor
        LBstarter2.BackColor = homeplayer.BackColor
        DLstarter2.BackColor = homeplayer.BackColor
        KRstarter2.BackColor = homeplayer.BackColor
        PRstarter2.BackColor = homeplayer.BackColor
        WRstarter3.BackColor = homeplayer.BackColor
        OLstarter3.BackColor = homeplayer.BackColor
        DBstarter3.BackColor = homeplayer.BackColor
        LBstarter3.BackColor = homeplayer.BackColor
        DLstarter3.BackColor = homeplayer.BackColor
        OLstarter4.BackColor = homeplayer.BackColor
        DBstarter4.BackColor = homeplayer.BackColor
        LBstarter4.BackColor = homeplayer.BackColor
        DLstarter4.BackColor = homeplayer.BackColor
        OLstarter5.BackColor = homeplayer.BackColor

        ' The foreground colours are reset separately from the background, and every label that
        ' gets a BackColor above also gets its ForeColor here, so none keeps a half-highlighted
        ' look.
        QBstarter1.ForeColor = homeplayer.ForeColor
        RBstarter1.ForeColor = homeplayer.ForeColor
        WRstarter1.ForeColor = homeplayer.ForeColor
        OLstarter1.ForeColor = homeplayer.ForeColor
        DBstarter1.ForeColor = homeplayer.ForeColor
        LBstarter1.ForeColor = homeplayer.ForeColor
        DLstarter1.ForeColor = homeplayer.ForeColor
        Kstarter1.ForeColor = homeplayer.ForeColor
        Pstarter1.ForeColor = homeplayer.ForeColor
        KOSstarter1.ForeColor = homeplayer.ForeColor
        KRstarter1.ForeColor = homeplayer.ForeColor
        PRstarter1.ForeColor = homeplayer.ForeColor
        RBstarter2.ForeColor = homeplayer.ForeColor
        WRstarter2.ForeColor = homeplayer.ForeColor
        OLstarter2.ForeColor = homeplayer.ForeColor
        DBstarter2.ForeColor = homeplayer.ForeColor
        LBstarter2.ForeColor = homeplayer.ForeColor
        DLstarter2.ForeColor = homeplayer.ForeColor
        KRstarter2.ForeColor = homeplayer.ForeColor
        PRstarter2.ForeColor = homeplayer.ForeColor
        WRstarter3.ForeColor = homeplayer.ForeColor
        OLstarter3.ForeColor = homeplayer.ForeColor
        DBstarter3.ForeColor = homeplayer.ForeColor
        LBstarter3.ForeColor = homeplayer.ForeColor
        DLstarter3.ForeColor = homeplayer.ForeColor
        OLstarter4.ForeColor = homeplayer.ForeColor
        DBstarter4.ForeColor = homeplayer.ForeColor
        LBstarter4.ForeColor = homeplayer.ForeColor
        DLstarter4.ForeColor = homeplayer.ForeColor
        OLstarter5.ForeColor = homeplayer.ForeColor
    End Sub

End Class
