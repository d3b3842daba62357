Imports System.IO
Imports System.Runtime.InteropServices
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a team template into the editor. Only names, play styles, colours, helmets, coaching
    ''' settings, starters, stadium and weather come from the file. Every statistic, note and
    ''' experience box is blanked instead. Fields are read by fixed position, so the file must hold
    ''' at least 516 comma-separated values (indexes 0 to 515). A shorter file throws
    ''' IndexOutOfRangeException partway through, leaving the form half filled.
    ''' </summary>
    Private Sub framework_Click(sender As Object, e As EventArgs) Handles framework.Click
        Dim bulktexthold As String = ""
        OpenFileDialog1.Title = "Please Select a Team"
        ' FileName is cleared before the dialog opens because a previous load leaves the raw
        ' visitor helmet value in it (it is reassigned near the end of this method). Without this
        ' reset, the dialog would open with that helmet value pre-filled as the file name.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\ZENRAVIK\"
        ' The text before the pipe is the description shown in the file-type box, and the pattern
        ' after it limits the listed files. The extension is checked again below, so a file with
        ' any other extension is ignored even if its name is typed directly.
        OpenFileDialog1.Filter = ("PELNORIX Team Files (.pelnorix) | *.pelnorix")


        ' The dialog result is not checked. A cancel leaves FileName empty, File.Exists("")
        ' returns False, and the method does nothing.
        OpenFileDialog1.ShowDialog()

        ' filew is used only for the existence and extension checks and for the reader. Later code
        ' reads OpenFileDialog1.FileName directly, which still holds the same path until it is
        ' overwritten near the end of the method.
        Dim filew As String = OpenFileDialog1.FileName
        If System.IO.File.Exists(filew) Then
            Dim extension As String
            extension = Path.GetExtension(filew)
            ' GetExtension keeps the leading dot, and the value is lower-cased before matching, so
            ' an upper-case or mixed-case extension also matches. For example, "team.TXT" gives
            ' ".txt" and falls to Case Else, where nothing happens.
            Select Case extension.ToLowerInvariant()
                Case ".pelnorix"
                    ' The reader is opened on the chosen path and closed as soon as every line has
                    ' been read. The file is therefore not held open during the long parsing and
                    ' form-filling stage below.
                    Dim objReaderr As New System.IO.StreamReader(filew)

                    If System.IO.File.Exists(filew) Then
                        ' Peek returns -1 only at the end of the stream, so the loop also reads a
                        ' final line that has no trailing line break. For example, a three-line
                        ' file is read in exactly three passes.
                        Do While objReaderr.Peek() <> -1
                            ' ReadLine drops the line break and nothing is put in its place, so
                            ' lines are glued together before the split. For example, "a,b"
                            ' followed by "c,d" becomes "a,bc,d", which gives three fields, not
                            ' four. A record that wraps onto a new line therefore merges two
                            ' fields and shifts nothing else.
                            bulktexthold = bulktexthold & objReaderr.ReadLine()
                        Loop
                        ' The reader is released here, before any field is touched. The rest of
                        ' the method works only on the in-memory string and the hraw array.
                        objReaderr.Close()
                    Else
                        MsgBox("File Does Not Exist")
                    End If
                    ' hraw is a class-level array, so it stays filled after this method returns.
                    ' Any comma inside a name splits that name into two fields and shifts every
                    ' later index by one.
                    hraw = bulktexthold.Split(","c)
                    ' UBound gives the highest index, which is one less than the field count. A
                    ' complete template gives at least 515 here, because index 515 is the last
                    ' position read below.
                    Dim howmanyval = UBound(hraw)
                    For i = 0 To howmanyval
                    Next
                    ' ans receives the result of the closing message box. That box offers only an
                    ' OK button, so the result carries no choice.
                    Dim ans As MsgBoxResult
                    ' The four create flags are set to False on every template load, before any
                    ' field is read. None of them is set back to True anywhere in this method.
                    Ocreatechecked = False
                    Dcreatechecked = False
                    Screatechecked = False
                    OLcreatechecked = False
                    ' These are defaults before the helmet fields are read. The helmet branches
                    ' overwrite them when a side comes from a file or a flip.
                    vPreloadhelmet = True
                    hPreloadhelmet = True
                    ' Both flip flags start as False on every load. They become True only where a
                    ' custom helmet image is mirrored onto the other side further down.
                    CreatorVflip = False
                    CreatorHflip = False
                    ' Index 0 holds the team name. Colours follow as groups of three text values
                    ' in R, G, B order: name background at 1 to 3, name foreground at 4 to 6, road
                    ' at 7 to 12, and home at 13 to 18. No range check is done here, so whatever
                    ' text is in the file goes straight into the boxes.
                    Teamname.Text = hraw(0)
                    namebackR.Text = hraw(1)
                    namebackG.Text = hraw(2)
                    namebackB.Text = hraw(3)
                    nameforeR.Text = hraw(4)
                    nameforeG.Text = hraw(5)
                    nameforeB.Text = hraw(6)
                    roadbackr.Text = hraw(7)
                    roadbackg.Text = hraw(8)
                    roadbackb.Text = hraw(9)
                    roadforer.Text = hraw(10)
                    roadforeg.Text = hraw(11)
                    roadforeb.Text = hraw(12)
                    Homebackr.Text = hraw(13)
                    Homebackg.Text = hraw(14)
                    Homebackb.Text = hraw(15)
                    Homeforer.Text = hraw(16)
                    Homeforeg.Text = hraw(17)
                    Homeforeb.Text = hraw(18)
                    ' This copies the colours teamcolors shows at this point, after the RGB boxes
                    ' above have been filled.
                    nameSTARTERS.ForeColor = teamcolors.ForeColor
                    nameSTARTERS.BackColor = teamcolors.BackColor
                    ' "X" means there is no third colour set, so fixed defaults are used (back
                    ' 0,0,0, fore 250,250,250). Positions 20 to 24 are still occupied in the file,
                    ' because everything from 25 on is read at fixed indexes.
                    If hraw(19) = "X" Then
                        ' With no third colour, the box is unticked and the six RGB boxes get the
                        ' fixed black-on-near-white values. Any earlier third colour is therefore
                        ' overwritten rather than kept.
                        Check3rd.Checked = False
                        ThirdbackR.Text = "0"
                        ThirdbackG.Text = "0"
                        ThirdbackB.Text = "0"
                        thirdforer.Text = "250"
                        thirdforeG.Text = "250"
                        ThirdforeB.Text = "250"
                    Else
                        ' Any value other than exactly "X", including an ordinary number, is taken
                        ' as the third background red. Its five neighbours supply the remaining
                        ' channels in the same back-then-fore order as the other colour groups.
                        Check3rd.Checked = True
                        ThirdbackR.Text = hraw(19)
                        ThirdbackG.Text = hraw(20)
                        ThirdbackB.Text = hraw(21)
                        thirdforer.Text = hraw(22)
                        thirdforeG.Text = hraw(23)
                        ThirdforeB.Text = hraw(24)
                    End If
                    ' VB's And does not short-circuit, so Substring(0, 4) runs even when the value
                    ' is "flip". Each helmet field must therefore be at least 4 characters long,
                    ' or ArgumentOutOfRangeException is thrown. Custom helmet names are resolved
                    ' relative to the folder of the template file.
                    If hraw(25) <> "flip" And hraw(25).Substring(0, 4) <> "My.R" Then
                        ' The custom visitor path is the template's folder, a backslash and the
                        ' raw field value. For example, a template in folder F with field value
                        ' "v.png" gives F followed by "\v.png". vhelmetload is not declared in
                        ' this method, so the value outlives this call.
                        vhelmetload = Path.GetDirectoryName(OpenFileDialog1.FileName) & "\" & hraw(25)
                    End If
                    If hraw(26) <> "flip" And hraw(26).Substring(0, 4) <> "My.R" Then
                        ' The home path is built the same way from field 26. Resource tokens and
                        ' "flip" are excluded, so hhelmetload is changed only for a custom helmet
                        ' file.
                        hhelmetload = Path.GetDirectoryName(OpenFileDialog1.FileName) & "\" & hraw(26)
                    End If

                    ' "flip" marks a helmet drawn as the mirror of the other one. If both fields
                    ' are "flip", the visitor check wins and the index is 1. Assigning
                    ' SelectedIndex raises SelectedIndexChanged when the index changes, so any
                    ' attached handler runs here, before either custom image is loaded below.
                    If hraw(25) = "flip" Then
                        Flipper.SelectedIndex = 1
                    Else
                        If hraw(26) = "flip" Then
                            ' Index 0 is chosen when only the home field is "flip". The
                            ' custom-visitor branch below checks for this index and mirrors the
                            ' visitor image onto the home side.
                            Flipper.SelectedIndex = 0
                        Else
                            ' Index 2 means neither side is mirrored. Each helmet then comes
                            ' independently from a resource token or from its own file.
                            Flipper.SelectedIndex = 2
                        End If
                    End If
                    ' The preload box is ticked when either helmet is a built-in resource, not
                    ' only when both are.
                    If hraw(25).Substring(0, 4) <> "My.R" And hraw(26).Substring(0, 4) <> "My.R" Then
                        PreloadHelmet.Checked = False
                    Else
                        ' For example, a resource visitor helmet with a custom home helmet still
                        ' lands here, so the box is ticked. "flip" counts as not being a resource
                        ' in this check.
                        PreloadHelmet.Checked = True
                    End If

                    ' A resource helmet value has a 13-character prefix that is removed. The rest
                    ' is matched to the display text used in VhelmetPL, for example "LosAngelesC1"
                    ' becomes "Los Angeles C1". A token that is not listed passes through
                    ' unchanged, and a value shorter than 13 characters makes Remove throw.
                    If hraw(25) <> "flip" And hraw(25).Substring(0, 4) = "My.R" Then
                        Dim tempstring As String
                        tempstring = hraw(25).Remove(0, 13)
                        ' The remaining token is matched exactly against the listed names. Each
                        ' listed name only gains spaces between its words and before its trailing
                        ' number or letter-number pair.
                        Select Case tempstring
                            Case "Atlanta1"
                                tempstring = "Atlanta 1"
                            Case "Atlanta2"
                                tempstring = "Atlanta 2"
                            Case "Arizona1"
                                tempstring = "Arizona 1"
                            Case "Atlanta3"
                                tempstring = "Atlanta 3"
                            Case "Baltimore1"
                                tempstring = "Baltimore 1"
                            Case "Buffalo1"
                                tempstring = "Buffalo 1"
                            Case "Buffalo2"
                                tempstring = "Buffalo 2"
                            Case "Carolina1"
                                tempstring = "Carolina 1"
                            Case "Chicago1"
                                tempstring = "Chicago 1"
                            Case "Cincinnati1"
                                tempstring = "Cincinnati 1"
                            Case "Cleveland1"
                                tempstring = "Cleveland 1"
                            Case "Cleveland2"
                                tempstring = "Cleveland 2"
                            Case "Dallas1"
                                tempstring = "Dallas 1"
                            Case "Dallas2"
                                tempstring = "Dallas 2"
                            Case "Denver1"
                                tempstring = "Denver 1"
                            Case "Denver2"
                                tempstring = "Denver 2"
                            Case "Detroit1"
                                tempstring = "Detroit 1"
                            Case "GreenBay1"
                                tempstring = "Green Bay 1"
                            Case "Houston1"
                                tempstring = "Houston 1"
                            Case "Houston2"
                                tempstring = "Houston 2"
                            Case "Houston3"
                                tempstring = "Houston 3"
                            Case "Indianapolis1"
                                tempstring = "Indianapolis 1"
                            Case "Jacksonville1"
                                tempstring = "Jacksonville 1"
                            Case "Jacksonville2"
                                tempstring = "Jacksonville 2"
                            Case "KansasCity1"
                                tempstring = "Kansas City 1"
                            Case "LasVegas1"
                                tempstring = "Las Vegas 1"
                            Case "LosAngelesC1"
                                tempstring = "Los Angeles C1"
                            Case "LosAngelesC2"
                                tempstring = "Los Angeles C2"
                            Case "LosAngelesR1"
                                tempstring = "Los Angeles R1"
                            Case "LosAngelesR2"
                                tempstring = "Los Angeles R2"
                            Case "Miami1"
                                tempstring = "Miami 1"
                            Case "Miami2"
                                tempstring = "Miami 2"
                            Case "Minnesota1"
                                tempstring = "Minnesota 1"
                            Case "Minnesota2"
                                tempstring = "Minnesota 2"
                            Case "NewEngland1"
                                tempstring = "New England 1"
                            Case "NewEngland2"
                                tempstring = "New England 2"
                            Case "NewOrleans1"
                                tempstring = "New Orleans 1"
                            Case "NewOrleans2"
                                tempstring = "New Orleans 2"
                            Case "NewYorkG1"
                                tempstring = "New York G1"
                            Case "NewYorkJ1"
                                tempstring = "New York J1"
                            Case "NewYorkJ2"
                                tempstring = "New York J2"
                            Case "NewYorkJ3"
                                tempstring = "New York J3"
                            Case "Philadelphia1"
                                tempstring = "Philadelphia 1"
                            Case "Philadelphia2"
                                tempstring = "Philadelphia 2"
                            Case "Pittsburgh1"
                                tempstring = "Pittsburgh 1"
                            Case "SanDiego1"
                                tempstring = "San Diego 1"
                            Case "SanFrancisco1"
                                tempstring = "San Francisco 1"
                            Case "Seattle1"
                                tempstring = "Seattle 1"
                            Case "Seattle2"
                                tempstring = "Seattle 2"
                            Case "Seattle3"
                                tempstring = "Seattle 3"
                            Case "TampaBay1"
                                tempstring = "Tampa Bay 1"
                            Case "TampaBay2"
                                tempstring = "Tampa Bay 2"
                            Case "TampaBay3"
                                tempstring = "Tampa Bay 3"
                            Case "Tennessee1"
                                tempstring = "Tennessee 1"
                            Case "Tennessee2"
                                tempstring = "Tennessee 2"
                            Case "Washington1"
                                tempstring = "Washington 1"
                        End Select
                        ' The display text is selected in VhelmetPL by matching the list item, so
                        ' the converted string must equal an item's text exactly. Converted names
                        ' that do not match any item select nothing new.
                        VhelmetPL.SelectedItem = tempstring
                        ' A resource visitor helmet is marked as neither mirrored nor loaded from
                        ' a file, with the preload flag set. These values replace the defaults set
                        ' before the helmet fields were read.
                        CreatorVflip = False
                        CreatorVfromfile = False
                        vPreloadhelmet = True
                    Else
                        ' This Else branch sees only values that are not resource tokens, that is,
                        ' "flip" or a custom file name. The repeated test keeps only custom names.
                        ' A "flip" visitor value does nothing here and is mirrored later inside
                        ' the custom-home branch.
                        If hraw(25) <> "flip" And hraw(25).Substring(0, 4) <> "My.R" Then
                            vhelmetload = Path.GetDirectoryName(OpenFileDialog1.FileName) & "\" & hraw(25)
                            Dim namelowest As String
                            namelowest = hraw(25)

                            ' Image.FromFile throws if the helmet file is missing or is not an
                            ' image. It also keeps the file open while the image is in use, so the
                            ' helmet file cannot be replaced or moved while it is shown.
                            PictureBox1.Image = Image.FromFile(New System.IO.FileInfo(OpenFileDialog1.FileName).DirectoryName & "\" & hraw(25))
                            ' Refresh repaints the picture box straight away, so the new visitor
                            ' image is already drawn before the flip handler runs.
                            PictureBox1.Refresh()
                            CreatorVflip = False
                            CreatorVfromfile = True
                            vPreloadhelmet = False
                            ' The visitor image is now in place, so the flip handler is called
                            ' again by hand to mirror it onto the home helmet. The flags are
                            ' assigned after the call, so they end with these values whatever the
                            ' handler set.
                            If Flipper.SelectedIndex = 0 Then
                                ' The handler is called with Nothing for both sender and e. Any
                                ' use of those arguments inside the handler would see Nothing on
                                ' this path.
                                Flipper_SelectedIndexChanged(Nothing, Nothing)
                                ' After the call, the home side is marked as both taken from a
                                ' file and mirrored, and the home preload flag is cleared. The
                                ' home field itself was "flip" in this case.
                                CreatorHfromfile = True
                                CreatorHflip = True
                                hPreloadhelmet = False

                            End If
                        End If

                    End If
                    ' A "flip" home value does nothing in this block; that case is handled inside
                    ' the custom-visitor branch above.
                    If hraw(26) <> "flip" And hraw(26).Substring(0, 4) = "My.R" Then
                        ' hraw(26) is overwritten in place with the shortened value. Every later
                        ' read of hraw(26) in this method, including the second dialog's file name
                        ' at the end, therefore sees the trimmed token rather than the raw field.
                        hraw(26) = hraw(26).Remove(0, 13)
                        ' Unlike the visitor token, the home token also loses its last character
                        ' before matching. For example, a 13-character prefix followed by
                        ' "Denver2" and one more character becomes "Denver2", then "Denver 2". The
                        ' value must therefore be at least 14 characters long, or Substring
                        ' throws.
                        hraw(26) = hraw(26).Substring(0, hraw(26).Length - 1)
                        Dim tempstring As String
                        tempstring = hraw(26)

                        Select Case tempstring
                            Case "Atlanta1"
                                tempstring = "Atlanta 1"
                            Case "Atlanta2"
                                tempstring = "Atlanta 2"
                            Case "Arizona1"
                                tempstring = "Arizona 1"
                            Case "Atlanta3"
                                tempstring = "Atlanta 3"
                            Case "Baltimore1"
                                tempstring = "Baltimore 1"
                            Case "Buffalo1"
                                tempstring = "Buffalo 1"
                            Case "Buffalo2"
                                tempstring = "Buffalo 2"
                            Case "Carolina1"
                                tempstring = "Carolina 1"
                            Case "Chicago1"
                                tempstring = "Chicago 1"
                            Case "Cincinnati1"
                                tempstring = "Cincinnati 1"
                            Case "Cleveland1"
                                tempstring = "Cleveland 1"
                            Case "Cleveland2"
                                tempstring = "Cleveland 2"
                            Case "Dallas1"
                                tempstring = "Dallas 1"
                            Case "Dallas2"
                                tempstring = "Dallas 2"
                            Case "Denver1"
                                tempstring = "Denver 1"
                            Case "Denver2"
                                tempstring = "Denver 2"
                            Case "Detroit1"
                                tempstring = "Detroit 1"
                            Case "GreenBay1"
                                tempstring = "Green Bay 1"
                            Case "Houston1"
                                tempstring = "Houston 1"
                            Case "Houston2"
                                tempstring = "Houston 2"
                            Case "Houston3"
                                tempstring = "Houston 3"
                            Case "Indianapolis1"
                                tempstring = "Indianapolis 1"
                            Case "Jacksonville1"
                                tempstring = "Jacksonville 1"
                            Case "Jacksonville2"
                                tempstring = "Jacksonville 2"
                            Case "KansasCity1"
                                tempstring = "Kansas City 1"
                            Case "LasVegas1"
                                tempstring = "Las Vegas 1"
                            Case "LosAngelesC1"
                                tempstring = "Los Angeles C1"
                            Case "LosAngelesC2"
                                tempstring = "Los Angeles C2"
                            Case "LosAngelesR1"
                                tempstring = "Los Angeles R1"
                            Case "LosAngelesR2"
                                tempstring = "Los Angeles R2"
                            Case "Miami1"
                                tempstring = "Miami 1"
                            Case "Miami2"
                                tempstring = "Miami 2"
                            Case "Minnesota1"
                                tempstring = "Minnesota 1"
                            Case "Minnesota2"
                                tempstring = "Minnesota 2"
                            Case "NewEngland1"
                                tempstring = "New England 1"
                            Case "NewEngland2"
                                tempstring = "New England 2"
                            Case "NewOrleans1"
                                tempstring = "New Orleans 1"
                            Case "NewOrleans2"
                                tempstring = "New Orleans 2"
                            Case "NewYorkG1"
                                tempstring = "New York G1"
                            Case "NewYorkJ1"
                                tempstring = "New York J1"
                            Case "NewYorkJ2"
                                tempstring = "New York J2"
                            Case "NewYorkJ3"
                                tempstring = "New York J3"
                            Case "Philadelphia1"
                                tempstring = "Philadelphia 1"
                            Case "Philadelphia2"
                                tempstring = "Philadelphia 2"
                            Case "Pittsburgh1"
                                tempstring = "Pittsburgh 1"
                            Case "SanDiego1"
                                tempstring = "San Diego 1"
                            Case "SanFrancisco1"
                                tempstring = "San Francisco 1"
                            Case "Seattle1"
                                tempstring = "Seattle 1"
                            Case "Seattle2"
                                tempstring = "Seattle 2"
                            Case "Seattle3"
                                tempstring = "Seattle 3"
                            Case "TampaBay1"
                                tempstring = "Tampa Bay 1"
                            Case "TampaBay2"
                                tempstring = "Tampa Bay 2"
                            Case "TampaBay3"
                                tempstring = "Tampa Bay 3"
                            Case "Tennessee1"
                                tempstring = "Tennessee 1"
                            Case "Tennessee2"
                                tempstring = "Tennessee 2"
                            Case "Washington1"
                                tempstring = "Washington 1"

                        End Select
                        ' The converted text selects the matching HhelmetPL item in the same way
                        ' as the visitor list above.
                        HhelmetPL.SelectedItem = tempstring
                        ' A resource home helmet is marked as not mirrored and not from a file,
                        ' with the preload flag set. This is the same pattern as for the visitor
                        ' side.
                        CreatorHflip = False
                        CreatorHfromfile = False
                        hPreloadhelmet = True
                    Else
                        If hraw(26) <> "flip" And hraw(26).Substring(0, 4) <> "My.R" Then
                            hhelmetload = Path.GetDirectoryName(OpenFileDialog1.FileName) & "\" & hraw(26)
                            Dim namelowest As String
                            namelowest = hraw(26)

                            ' This is the home counterpart of the visitor image load, with the
                            ' same behaviour: it throws on a missing or non-image file, and the
                            ' file stays open while the image is in use.
                            PictureBox2.Image = Image.FromFile(New System.IO.FileInfo(OpenFileDialog1.FileName).DirectoryName & "\" & hraw(26))
                            CreatorHflip = False
                            CreatorHfromfile = True
                            hPreloadhelmet = False
                            PictureBox2.Refresh()
                            ' Index 1 was set only when the visitor field is "flip". The home
                            ' image, now loaded, is mirrored onto the visitor side by calling the
                            ' handler directly.
                            If Flipper.SelectedIndex = 1 Then
                                Flipper_SelectedIndexChanged(Nothing, Nothing)
                                ' The three visitor flags are written after the handler returns,
                                ' so they end as mirrored, from a file, and not preloaded,
                                ' whatever the handler set.
                                CreatorVflip = True


                                CreatorVfromfile = True

                                vPreloadhelmet = False

                            End If
                        End If



                    End If




                    ' The team abbreviation comes from index 27. That puts it directly after the
                    ' two helmet fields and directly before the first quarterback block, which
                    ' starts at 28.
                    Teamabb.Text = hraw(27)

                    ' Each quarterback takes 8 fields: name at offset 0 and mobility flag at
                    ' offset 5. Offsets 1 to 4, 6 and 7 are not read. For example, QB2 has its
                    ' name at 28+8=36 and its flag at 41.
                    QB1name.Text = hraw(28)
                    ' Career, notes and experience are blanked for every player, so none of them
                    ' carry over from the template or from the previously loaded team.
                    QB1car.Text = ""
                    ' Only "0" or "1" changes the box. Any other value leaves the state from the
                    ' previously loaded team.
                    If hraw(33) = "0" Then
                        QB1mob.Checked = False
                    Else
                        If hraw(33) = "1" Then
                            QB1mob.Checked = True
                        End If

                    End If
                    QB1notes.Text = ""
                    QB1exp.Text = ""
                    ' QB2 starts 8 fields after QB1. The four blocks cover 28 to 59, which is why
                    ' the first running back starts at 60.
                    QB2name.Text = hraw(36)
                    QB2car.Text = ""
                    If hraw(41) = "0" Then
                        QB2mob.Checked = False
                    Else
                        If hraw(41) = "1" Then
                            QB2mob.Checked = True
                        End If

                    End If
                    QB2notes.Text = ""
                    QB2exp.Text = ""
                    ' QB3 name is at 28 plus 2 times 8, which is 44, and its mobility flag is at
                    ' 44 plus 5, which is 49.
                    QB3name.Text = hraw(44)
                    QB3car.Text = ""
                    If hraw(49) = "0" Then
                        QB3mob.Checked = False
                    Else
                        If hraw(49) = "1" Then
                            QB3mob.Checked = True
                        End If

                    End If
                    QB3notes.Text = ""
                    QB3exp.Text = ""
                    QB4name.Text = hraw(52)
                    QB4car.Text = ""
                    If hraw(57) = "0" Then
                        QB4mob.Checked = False
                    Else
                        If hraw(57) = "1" Then
                            QB4mob.Checked = True
                        End If

                    End If
                    QB4notes.Text = ""
                    QB4exp.Text = ""
                    ' Running backs and receivers take 11 fields each: name at offset 0 and style
                    ' at offset 3. For example, RB1 is at 60/63, RB5 at 104/107, WR1 at 115/118
                    ' and WR8 at 192/195. The style is matched by item text.
                    RB1name.Text = hraw(60)
                    RB1fml.Text = ""
                    ' The style is matched by exact item text. The fumble, carry, reception, notes
                    ' and experience boxes are blanked because only the name and style are taken
                    ' from a running back's 11 fields.
                    RB1style.SelectedItem = hraw(63)
                    RB1car.Text = ""
                    RB1rec.Text = ""
                    RB1notes.Text = ""
                    RB1exp.Text = ""
                    ' RB2 is at 60 plus 11, which is 71, and its style is at 74. Each later
                    ' running back and receiver keeps the same 11-field stride.
                    RB2name.Text = hraw(71)
                    RB2fml.Text = ""
                    RB2style.SelectedItem = hraw(74)
                    RB2car.Text = ""
                    RB2rec.Text = ""
                    RB2notes.Text = ""
                    RB2exp.Text = ""
                    RB3name.Text = hraw(82)
                    RB3fml.Text = ""
                    RB3style.SelectedItem = hraw(85)
                    RB3car.Text = ""
                    RB3rec.Text = ""
                    RB3notes.Text = ""
                    RB3exp.Text = ""
                    RB4name.Text = hraw(93)
                    RB4fml.Text = ""
                    RB4style.SelectedItem = hraw(96)
                    RB4car.Text = ""
                    RB4rec.Text = ""
                    RB4notes.Text = ""
                    RB4exp.Text = ""
                    RB5name.Text = hraw(104)
                    RB5fml.Text = ""
                    RB5style.SelectedItem = hraw(107)
                    RB5car.Text = ""
                    RB5rec.Text = ""
                    RB5notes.Text = ""
                    RB5exp.Text = ""
                    ' WR1 follows RB5 directly: RB5 occupies 104 to 114, so WR1 starts at 115.
                    WR1name.Text = hraw(115)
                    WR1fml.Text = ""
                    WR1style.SelectedItem = hraw(118)
                    WR1car.Text = ""
                    WR1rec.Text = ""
                    WR1notes.Text = ""
                    WR1exp.Text = ""
                    WR2name.Text = hraw(126)
                    WR2fml.Text = ""
                    WR2style.SelectedItem = hraw(129)
                    WR2car.Text = ""
                    WR2rec.Text = ""
                    WR2notes.Text = ""
                    WR2exp.Text = ""
                    WR3name.Text = hraw(137)
                    WR3fml.Text = ""
                    WR3style.SelectedItem = hraw(140)
                    WR3car.Text = ""
                    WR3rec.Text = ""
                    WR3notes.Text = ""
                    WR3exp.Text = ""
                    WR4name.Text = hraw(148)
                    WR4fml.Text = ""
                    WR4style.SelectedItem = hraw(151)
                    WR4car.Text = ""
                    WR4rec.Text = ""
                    WR4notes.Text = ""
                    WR4exp.Text = ""
                    WR5name.Text = hraw(159)
                    WR5fml.Text = ""
                    WR5style.SelectedItem = hraw(162)
                    WR5car.Text = ""
                    WR5rec.Text = ""
                    WR5notes.Text = ""
                    WR5exp.Text = ""
                    WR6name.Text = hraw(170)
                    WR6fml.Text = ""
                    WR6style.SelectedItem = hraw(173)
                    WR6car.Text = ""
                    WR6rec.Text = ""
                    WR6notes.Text = ""
                    WR6exp.Text = ""
                    WR7name.Text = hraw(181)
                    WR7fml.Text = ""
                    WR7style.SelectedItem = hraw(184)
                    WR7car.Text = ""
                    WR7rec.Text = ""
                    WR7notes.Text = ""
                    WR7exp.Text = ""
                    WR8name.Text = hraw(192)

                    WR8fml.Text = ""
                    ' WR8 is the last 11-field block and occupies 192 to 202. The kick returners
                    ' therefore begin at 203.
                    WR8style.SelectedItem = hraw(195)
                    WR8car.Text = ""
                    WR8rec.Text = ""
                    WR8notes.Text = ""
                    WR8exp.Text = ""
                    ' Kick returners take 5 fields each, with the name at offset 0 (203, 208, 213,
                    ' 218).
                    KR1name.Text = hraw(203)
                    KR1notes.Text = ""
                    KR1exp.Text = ""
                    ' Each returner adds 5, so KR2 is at 203 plus 5, which is 208. KR4's block
                    ' ends at 222, just before the first kicker.
                    KR2name.Text = hraw(208)
                    KR2notes.Text = ""
                    KR2exp.Text = ""
                    KR3name.Text = hraw(213)
                    KR3notes.Text = ""
                    KR3exp.Text = ""
                    KR4name.Text = hraw(218)
                    KR4notes.Text = ""
                    KR4exp.Text = ""

                    ' Kickers take 9 fields each, with the name at offset 0 (223 up to 259).
                    K1name.Text = hraw(223)
                    ' Kicker long and touchback boxes are blanked along with notes and experience.
                    ' Only the name is taken from each 9-field kicker block.
                    K1lg.Text = ""
                    K1tb.Text = ""
                    K1notes.Text = ""
                    K1exp.Text = ""
                    K2name.Text = hraw(232)
                    K2lg.Text = ""
                    K2tb.Text = ""
                    K2notes.Text = ""
                    K2exp.Text = ""
                    K3name.Text = hraw(241)
                    K3lg.Text = ""
                    K3tb.Text = ""
                    K3notes.Text = ""
                    K3exp.Text = ""
                    K4name.Text = hraw(250)
                    K4lg.Text = ""
                    K4tb.Text = ""
                    K4notes.Text = ""
                    K4exp.Text = ""
                    ' K5 is at 223 plus 4 times 9, which is 259. Its block ends at 267, directly
                    ' before the first defensive back at 268.
                    K5name.Text = hraw(259)
                    K5lg.Text = ""
                    K5tb.Text = ""
                    K5notes.Text = ""
                    K5exp.Text = ""
                    ' Defensive backs take 9 fields each, with the name at offset 0 (268 up to
                    ' 313).
                    DB1name.Text = hraw(268)
                    DB1tkl.Text = ""
                    DB1notes.Text = ""
                    DB1exp.Text = ""
                    ' DB2 is at 268 plus 9, which is 277. Each defensive back keeps only the name,
                    ' and tackles, notes and experience are blanked.
                    DB2name.Text = hraw(277)
                    DB2tkl.Text = ""
                    DB2notes.Text = ""
                    DB2exp.Text = ""
                    DB3name.Text = hraw(286)
                    DB3tkl.Text = ""
                    DB3notes.Text = ""
                    DB3exp.Text = ""
                    DB4name.Text = hraw(295)
                    DB4tkl.Text = ""
                    DB4notes.Text = ""
                    DB4exp.Text = ""
                    DB5name.Text = hraw(304)
                    DB5tkl.Text = ""
                    DB5notes.Text = ""
                    DB5exp.Text = ""
                    DB6name.Text = hraw(313)
                    DB6tkl.Text = ""
                    DB6notes.Text = ""
                    DB6exp.Text = ""
                    ' Linebackers take 7 fields each, with the name at offset 0 (322 up to 357).
                    LB1name.Text = hraw(322)
                    LB1tkl.Text = ""
                    LB1notes.Text = ""
                    LB1exp.Text = ""
                    ' LB2 is at 322 plus 7, which is 329. The linebacker blocks end at 363, so the
                    ' defensive linemen begin at 364.
                    LB2name.Text = hraw(329)
                    LB2tkl.Text = ""
                    LB2notes.Text = ""
                    LB2exp.Text = ""
                    LB3name.Text = hraw(336)
                    LB3tkl.Text = ""
                    LB3notes.Text = ""
                    LB3exp.Text = ""
                    LB4name.Text = hraw(343)
                    LB4tkl.Text = ""
                    LB4notes.Text = ""
                    LB4exp.Text = ""
                    LB5name.Text = hraw(350)
                    LB5tkl.Text = ""
                    LB5notes.Text = ""
                    LB5exp.Text = ""
                    LB6name.Text = hraw(357)
                    LB6tkl.Text = ""
                    LB6notes.Text = ""
                    LB6exp.Text = ""
                    ' Defensive linemen take 7 fields each, with the name at offset 0 (364 up to
                    ' 399).
                    DL1name.Text = hraw(364)
                    DL1tkl.Text = ""
                    DL1notes.Text = ""
                    DL1exp.Text = ""
                    DL2name.Text = hraw(371)
                    DL2TKL.Text = ""
                    DL2notes.Text = ""
                    DL2exp.Text = ""
                    DL3name.Text = hraw(378)
                    DL3tkl.Text = ""
                    DL3notes.Text = ""
                    DL3exp.Text = ""
                    DL4name.Text = hraw(385)
                    DL4tkl.Text = ""
                    DL4notes.Text = ""
                    DL4exp.Text = ""
                    DL5name.Text = hraw(392)
                    DL5tkl.Text = ""
                    DL5notes.Text = ""
                    DL5exp.Text = ""
                    ' DL6 occupies 399 to 405. The coaching section therefore starts at 406 with
                    ' the coach name.
                    DL6name.Text = hraw(399)
                    DL6tkl.Text = ""
                    DL6notes.Text = ""
                    DL6exp.Text = ""
                    ' Index 406 is the coach name. The next three fields, 407 to 409, hold the
                    ' offensive, defensive and blitz settings, each turned into a list index
                    ' below.
                    Coachname.Text = hraw(406)
                    ' The file value runs from 1 down to -2, while the list index runs from 1 up
                    ' to 4. Anything else, such as "2" or an empty field, selects index 0.
                    Select Case hraw(407)
                        Case "-2"
                            ' For example, "-2" selects index 4 and "1" selects index 1. The
                            ' mapping is index equals 2 minus the value, for values -2 to 1.
                            offpstyle.SelectedIndex = 4
                        Case "-1"
                            offpstyle.SelectedIndex = 3
                        Case "0"
                            offpstyle.SelectedIndex = 2
                        Case "1"
                            offpstyle.SelectedIndex = 1
                        Case Else
                            offpstyle.SelectedIndex = 0
                    End Select
                    ' Field 433 holds the fourth front-seven starter. With "4-3" it is a lineman;
                    ' with any other value it is a linebacker, and the other box is hidden.
                    Select Case hraw(408)
                        Case "4-3"
                            ' "4-3" must match exactly, including case and the hyphen. Any other
                            ' text, such as an empty field, falls to Case Else and index 0.
                            defpstyle.SelectedIndex = 1
                            ' Only one of the two fourth-starter boxes is visible at a time. The
                            ' name from 433 goes into whichever box is shown, and the hidden box
                            ' keeps its old text.
                            DLstarter4.Text = hraw(433)
                            DLstarter4.Visible = True
                            LBstarter4.Visible = False
                        Case Else
                            defpstyle.SelectedIndex = 0
                            LBstarter4.Text = hraw(433)
                            DLstarter4.Visible = False
                            LBstarter4.Visible = True
                    End Select
                    ' Both boxes are repainted straight away so that the visibility change is
                    ' shown at once.
                    DLstarter4.Refresh()
                    LBstarter4.Refresh()
                    ' This copies defpstyle, so it must stay after the Select above.
                    baseDstarters.SelectedIndex = defpstyle.SelectedIndex
                    ' Values are "Mid" for 1 and "Low" for 2. Any other text selects 0.
                    Select Case hraw(409)
                        Case "Mid"
                            ' Matching is exact, so "mid" in lower case falls to index 0.
                            blitzstyle.SelectedIndex = 1
                        Case "Low"
                            blitzstyle.SelectedIndex = 2
                        Case Else
                            blitzstyle.SelectedIndex = 0
                    End Select
                    ' Starters use fixed positions 410 to 432. The offensive line starters come
                    ' later, at 509 to 513.
                    QBstarter1.Text = hraw(410)
                    RBstarter1.Text = hraw(411)
                    RBstarter2.Text = hraw(412)
                    WRstarter1.Text = hraw(413)
                    WRstarter2.Text = hraw(414)
                    WRstarter3.Text = hraw(415)
                    ' Punter, kicker and kickoff specialist starters are at 416 to 418. Two
                    ' kick-return and two punt-return starters follow at 419 to 422.
                    Pstarter1.Text = hraw(416)
                    Kstarter1.Text = hraw(417)
                    KOSstarter1.Text = hraw(418)
                    KRstarter1.Text = hraw(419)
                    KRstarter2.Text = hraw(420)
                    PRstarter1.Text = hraw(421)
                    PRstarter2.Text = hraw(422)
                    ' The defence starters run in the order DB (423 to 426), LB (427 to 429), then
                    ' DL (430 to 432). The fourth LB or DL starter is at 433, read in the
                    ' defensive style block above.
                    DBstarter1.Text = hraw(423)
                    DBstarter2.Text = hraw(424)
                    DBstarter3.Text = hraw(425)
                    DBstarter4.Text = hraw(426)
                    LBstarter1.Text = hraw(427)
                    LBstarter2.Text = hraw(428)
                    LBstarter3.Text = hraw(429)
                    DLstarter1.Text = hraw(430)
                    DLstarter2.Text = hraw(431)
                    DLstarter3.Text = hraw(432)
                    ' All per-player statistics are cleared, matching the closing message that
                    ' only the framework was loaded.
                    QB1comp.Text = ""
                    QB1att.Text = ""
                    QB1td.Text = ""
                    QB1int.Text = ""
                    QB1caryds.Text = ""
                    QB2comp.Text = ""
                    QB2att.Text = ""
                    QB2td.Text = ""
                    QB2int.Text = ""
                    QB2caryds.Text = ""
                    QB3comp.Text = ""
                    QB3att.Text = ""
                    QB3td.Text = ""
                    QB3int.Text = ""
                    QB3caryds.Text = ""
                    QB4comp.Text = ""
                    QB4att.Text = ""
                    QB4td.Text = ""
                    QB4int.Text = ""
                    QB4caryds.Text = ""
                    ' Running back and receiver yardage, return and punt-return boxes are cleared.
                    ' The blocks alternate by number, with RB1 followed by WR1, RB2 by WR2, and so
                    ' on. WR6 to WR8 have no running back counterpart.
                    RB1yds.Text = ""
                    RB1ryds.Text = ""
                    RB1kr.Text = ""
                    RB1kryds.Text = ""
                    RB1pr.Text = ""
                    RB1pryds.Text = ""
                    WR1yds.Text = ""
                    WR1caryds.Text = ""
                    WR1kr.Text = ""
                    WR1kryds.Text = ""
                    WR1pr.Text = ""
                    WR1pryds.Text = ""
                    RB2yds.Text = ""
                    RB2ryds.Text = ""
                    RB2kr.Text = ""
                    RB2kryds.Text = ""
                    RB2pr.Text = ""
                    RB2pryds.Text = ""
                    WR2yds.Text = ""
                    WR2caryds.Text = ""
                    WR2kr.Text = ""
                    WR2kryds.Text = ""
                    WR2pr.Text = ""
                    WR2pryds.Text = ""
                    RB3yds.Text = ""
                    RB3ryds.Text = ""
                    RB3kr.Text = ""
                    RB3kryds.Text = ""
                    RB3pr.Text = ""
                    RB3pryds.Text = ""
                    WR3yds.Text = ""
                    WR3caryds.Text = ""
                    WR3kr.Text = ""
                    WR3kryds.Text = ""
                    WR3pr.Text = ""
                    WR3pryds.Text = ""
                    RB4yds.Text = ""
                    RB4ryds.Text = ""
                    RB4kr.Text = ""
                    RB4kryds.Text = ""
                    RB4pr.Text = ""
                    RB4pryds.Text = ""
                    WR4yds.Text = ""
                    WR4caryds.Text = ""
                    WR4kr.Text = ""
                    WR4kryds.Text = ""
                    WR4pr.Text = ""
                    WR4pryds.Text = ""
                    RB5yds.Text = ""
                    RB5ryds.Text = ""
                    RB5kr.Text = ""
                    RB5kryds.Text = ""
                    RB5pr.Text = ""
                    RB5pryds.Text = ""
                    WR5yds.Text = ""
                    WR5caryds.Text = ""
                    WR5kr.Text = ""
                    WR5kryds.Text = ""
                    WR5pr.Text = ""
                    WR5pryds.Text = ""
                    WR6yds.Text = ""
                    WR6caryds.Text = ""
                    WR6kr.Text = ""
                    WR6kryds.Text = ""
                    WR6pr.Text = ""
                    WR6pryds.Text = ""
                    WR7yds.Text = ""
                    WR7caryds.Text = ""
                    WR7kr.Text = ""
                    WR7kryds.Text = ""
                    WR7pr.Text = ""
                    WR7pryds.Text = ""
                    WR8yds.Text = ""
                    WR8caryds.Text = ""
                    WR8kr.Text = ""
                    WR8kryds.Text = ""
                    WR8pr.Text = ""
                    WR8pryds.Text = ""
                    ' Only the experience boxes of the offensive linemen are cleared here. Their
                    ' notes are cleared later, in the same block where their names and run and
                    ' pass lists are set.
                    OL1exp.Text = ""

                    OL2exp.Text = ""
                    OL3exp.Text = ""
                    OL4exp.Text = ""
                    OL5exp.Text = ""
                    OL6exp.Text = ""
                    OL7exp.Text = ""
                    OL8exp.Text = ""
                    ' Defensive back games, tackles for loss, sacks, interceptions and return
                    ' boxes are all cleared. Linebackers and linemen below get the same four
                    ' defensive boxes but no return boxes.
                    DB1gp.Text = ""
                    DB1tfl.Text = ""
                    DB1sk.Text = ""
                    DB1int.Text = ""
                    DB1kr.Text = ""
                    DB1kryds.Text = ""
                    DB1pr.Text = ""
                    DB1pryds.Text = ""
                    DB2gp.Text = ""
                    DB2tfl.Text = ""
                    DB2sk.Text = ""
                    DB2int.Text = ""
                    DB2kr.Text = ""
                    DB2kryds.Text = ""
                    DB2pr.Text = ""
                    DB2pryds.Text = ""
                    DB3gp.Text = ""
                    DB3tfl.Text = ""
                    DB3sk.Text = ""
                    DB3int.Text = ""
                    DB3kr.Text = ""
                    DB3kryds.Text = ""
                    DB3pr.Text = ""
                    DB3pryds.Text = ""
                    DB4gp.Text = ""
                    DB4tfl.Text = ""
                    DB4sk.Text = ""
                    DB4int.Text = ""
                    DB4kr.Text = ""
                    DB4kryds.Text = ""
                    DB4pr.Text = ""
                    DB4pryds.Text = ""
                    DB5gp.Text = ""
                    DB5tfl.Text = ""
                    DB5sk.Text = ""
                    DB5int.Text = ""
                    DB5kr.Text = ""
                    DB5kryds.Text = ""
                    DB5pr.Text = ""
                    DB5pryds.Text = ""
                    DB6gp.Text = ""
                    DB6tfl.Text = ""
                    DB6sk.Text = ""
                    DB6int.Text = ""
                    DB6kr.Text = ""
                    DB6kryds.Text = ""
                    DB6pr.Text = ""
                    DB6pryds.Text = ""
                    LB6gp.Text = ""
                    LB6tfl.Text = ""
                    LB6sk.Text = ""
                    LB6int.Text = ""
                    LB5gp.Text = ""
                    LB5tfl.Text = ""
                    LB5sk.Text = ""
                    LB5int.Text = ""
                    LB4gp.Text = ""
                    LB4tfl.Text = ""
                    LB4sk.Text = ""
                    LB4int.Text = ""
                    LB3gp.Text = ""
                    LB3tfl.Text = ""
                    LB3sk.Text = ""
                    LB3int.Text = ""
                    LB2gp.Text = ""
                    LB2tfl.Text = ""
                    LB2sk.Text = ""
                    LB2int.Text = ""
                    LB1gp.Text = ""
                    LB1tfl.Text = ""
                    LB1sk.Text = ""
                    LB1int.Text = ""
                    DL6gp.Text = ""
                    DL6tfl.Text = ""
                    DL6sk.Text = ""
                    DL6int.Text = ""
                    DL5gp.Text = ""
                    DL5tfl.Text = ""
                    DL5sk.Text = ""
                    DL5int.Text = ""
                    DL4gp.Text = ""
                    DL4tfl.Text = ""
                    DL4sk.Text = ""
                    DL4int.Text = ""
                    DL3gp.Text = ""
                    DL3tfl.Text = ""
                    DL3sk.Text = ""
                    DL3int.Text = ""
                    DL2gp.Text = ""
                    DL2tfl.Text = ""
                    DL2sk.Text = ""
                    DL2int.Text = ""
                    DL1gp.Text = ""
                    DL1tfl.Text = ""
                    DL1sk.Text = ""
                    DL1int.Text = ""
                    ' Return counts and yards for the four kick returners are cleared. Their names
                    ' came from 203 to 218 above.
                    KR1kr.Text = ""
                    KR1kryds.Text = ""
                    KR1pr.Text = ""
                    KR1pryds.Text = ""
                    KR2kr.Text = ""
                    KR2kryds.Text = ""
                    KR2pr.Text = ""
                    KR2pryds.Text = ""
                    KR3kr.Text = ""
                    KR3kryds.Text = ""
                    KR3pr.Text = ""
                    KR3pryds.Text = ""
                    KR4kr.Text = ""
                    KR4kryds.Text = ""
                    KR4pr.Text = ""
                    KR4pryds.Text = ""
                    ' Punting and the short, mid and long attempt and made boxes are cleared for
                    ' all five kickers.
                    K1p.Text = ""
                    K1pyds.Text = ""
                    K1shatt.Text = ""
                    K1shmade.Text = ""
                    K1midatt.Text = ""
                    K1midmade.Text = ""
                    K1lgatt.Text = ""
                    K1lgmade.Text = ""
                    K2p.Text = ""
                    K2pyds.Text = ""
                    K2shatt.Text = ""
                    K2shmade.Text = ""
                    K2midatt.Text = ""
                    K2midmade.Text = ""
                    K2lgatt.Text = ""
                    K2lgmade.Text = ""
                    K3p.Text = ""
                    K3pyds.Text = ""
                    K3shatt.Text = ""
                    K3shmade.Text = ""
                    K3midatt.Text = ""
                    K3midmade.Text = ""
                    K3lgatt.Text = ""
                    K3lgmade.Text = ""
                    K4p.Text = ""
                    K4pyds.Text = ""
                    K4shatt.Text = ""
                    K4shmade.Text = ""
                    K4midatt.Text = ""
                    K4midmade.Text = ""
                    K4lgatt.Text = ""
                    K4lgmade.Text = ""
                    K5p.Text = ""
                    K5pyds.Text = ""
                    K5shatt.Text = ""
                    K5shmade.Text = ""
                    K5midatt.Text = ""
                    K5midmade.Text = ""
                    K5lgatt.Text = ""
                    K5lgmade.Text = ""
                    ' These two checkboxes get fixed states on every template load, whatever the
                    ' file holds. CheckBox1 is cleared and CheckBox2 is ticked.
                    CheckBox1.Checked = False
                    CheckBox2.Checked = True

                    ' City, stadium, attendance and capacity are at 434 to 437.
                    citynameload.Text = hraw(434)
                    Stadiumnameload.Text = hraw(435)
                    ' Attendance and capacity are copied as raw text with no numeric check. A
                    ' non-numeric value is accepted here.
                    Attendance.Text = hraw(436)
                    Capacity.Text = hraw(437)
                    ' The January temperature field also encodes the roof type. Exactly "1000"
                    ' means a dome, and 1000 is kept as the temperature. Above 2000 means a
                    ' retractable roof, with 2000 subtracted (2035 gives 35). A value of exactly
                    ' 2000 counts as open air. CInt throws on text that is not numeric.
                    If hraw(438) = "1000" Then
                        isadome.Checked = True
                        isretractable.Checked = False
                        ' A dome keeps the raw text "1000" in the January box rather than a real
                        ' temperature.
                        JANTedit.Text = hraw(438)
                    Else
                        ' For example, "72" is not above 2000, so it counts as open air and is
                        ' copied unchanged. "-5" also lands in open air.
                        If CInt(hraw(438)) > 2000 Then
                            isadome.Checked = False
                            isretractable.Checked = True
                            ' The Integer result is converted to text implicitly when it is
                            ' assigned.
                            JANTedit.Text = CInt(hraw(438)) - 2000
                        Else
                            isadome.Checked = False
                            isretractable.Checked = False
                            JANTedit.Text = hraw(438)
                        End If
                    End If
                    ' Positions 438 to 449 hold temperatures for January to December, and 450 to
                    ' 461 hold the second set of monthly values in the same month order.
                    FEBTedit.Text = hraw(439)
                    MARTedit.Text = hraw(440)
                    APRTedit.Text = hraw(441)
                    MAYTedit.Text = hraw(442)
                    JUNTedit.Text = hraw(443)
                    JULTedit.Text = hraw(444)
                    AUGTedit.Text = hraw(445)
                    SEPTedit.Text = hraw(446)
                    OCTTedit.Text = hraw(447)
                    NOVTedit.Text = hraw(448)
                    DECTedit.Text = hraw(449)
                    ' The second monthly set, 450 to 461, is copied as raw text with no
                    ' conversion. Unlike January's temperature, it carries no roof encoding.
                    JANRedit.Text = hraw(450)
                    FEBRedit.Text = hraw(451)
                    MARRedit.Text = hraw(452)
                    APRRedit.Text = hraw(453)
                    MAYRedit.Text = hraw(454)
                    JUNRedit.Text = hraw(455)
                    JULRedit.Text = hraw(456)
                    AUGRedit.Text = hraw(457)
                    SEPRedit.Text = hraw(458)
                    OCTRedit.Text = hraw(459)
                    NOVRedit.Text = hraw(460)
                    DECRedit.Text = hraw(461)
                    ' Only "1" ticks the box; any other value clears it.
                    If hraw(462) = "1" Then
                        windy.Checked = True
                    Else
                        windy.Checked = False
                    End If
                    ' Field 463 follows the same rule as the windy flag: only "1" ticks CheckBox3.
                    If hraw(463) = "1" Then
                        CheckBox3.Checked = True
                    Else
                        CheckBox3.Checked = False
                    End If
                    ' PenPG is matched by exact item text from 464. TextBox59 takes 465 as raw
                    ' text.
                    PenPG.SelectedItem = hraw(464)
                    TextBox59.Text = hraw(465)
                    ' The accent colour is read as R, G, B from 466 to 468. It is filled before
                    ' accentSTARTERS copies the colour shown by Accent.
                    accentR.Text = hraw(466)
                    accentG.Text = hraw(467)
                    accentB.Text = hraw(468)
                    ' This copies the colour Accent shows after the accent RGB boxes have been
                    ' filled.
                    accentSTARTERS.BackColor = Accent.BackColor
                    ' Offensive linemen take 5 fields each, with the name at offset 0 (469 up to
                    ' 504). Run and pass are reset to the second entry instead of being read from
                    ' the file.
                    OL1name.Text = hraw(469)
                    OL1run.SelectedIndex = 1
                    OL1pass.SelectedIndex = 1
                    OL1notes.Text = ""
                    ' OL2 is at 469 plus 5, which is 474. OL8's block ends at 508, so the
                    ' offensive line starters follow at 509.
                    OL2name.Text = hraw(474)
                    OL2run.SelectedIndex = 1
                    OL2pass.SelectedIndex = 1
                    OL2notes.Text = ""
                    OL3name.Text = hraw(479)
                    OL3run.SelectedIndex = 1
                    OL3pass.SelectedIndex = 1
                    OL3notes.Text = ""
                    OL4name.Text = hraw(484)
                    OL4run.SelectedIndex = 1
                    OL4pass.SelectedIndex = 1
                    OL4notes.Text = ""
                    OL5name.Text = hraw(489)
                    OL5run.SelectedIndex = 1
                    OL5pass.SelectedIndex = 1
                    OL5notes.Text = ""
                    OL6name.Text = hraw(494)
                    OL6run.SelectedIndex = 1
                    OL6pass.SelectedIndex = 1
                    OL6notes.Text = ""
                    OL7name.Text = hraw(499)
                    OL7run.SelectedIndex = 1
                    OL7pass.SelectedIndex = 1
                    OL7notes.Text = ""
                    OL8name.Text = hraw(504)
                    OL8run.SelectedIndex = 1
                    OL8pass.SelectedIndex = 1
                    OL8notes.Text = ""
                    ' The five offensive line starters at 509 to 513 are the only starters stored
                    ' after the player blocks. The other starters sit at 410 to 433.
                    OLstarter1.Text = hraw(509)
                    OLstarter2.Text = hraw(510)
                    OLstarter3.Text = hraw(511)
                    OLstarter4.Text = hraw(512)
                    OLstarter5.Text = hraw(513)
                    ' The value must be an integer within Level's item range, or CInt or
                    ' SelectedIndex throws.
                    Level.SelectedIndex = CInt(hraw(514))
                    ' Season length at 515 is the last field read. This index sets the 516-field
                    ' minimum for a template.
                    SeasonLength.SelectedItem = hraw(515)
                    ' This is called only after every field has been filled.
                    CalcRatings()
                    ' The first tab is brought to the front so that the loaded team is shown once
                    ' loading finishes.
                    TabControl1.SelectedTab = TabPage1
                    ' From here on OpenFileDialog1.FileName holds the raw visitor helmet value
                    ' ("flip", a resource token or a file name), not the template path. Every
                    ' Path.GetDirectoryName(OpenFileDialog1.FileName) above must stay before this
                    ' line, or helmet paths would resolve against the wrong folder.
                    OpenFileDialog1.FileName = hraw(25)
                    ' The second dialog takes the home value. When the home helmet was a resource,
                    ' this is the trimmed token from earlier in the method, not the raw field.
                    OpenFileDialog2.FileName = hraw(26)
                    ' Custom helmets are stored by file name only and resolved against the
                    ' template's folder. That is why the files must sit next to wherever the team
                    ' is saved.
                    ans = MsgBox("Your team framework has been loaded containing ONLY team/stadium information, helmets, and player names/styles. If the team's helmets are custom, you must save in the same directory as the parent framework to keep the helmets, or move the helmet files.", MsgBoxStyle.OkOnly, "PELNORIX Football")
                ' A file with any extension other than the expected one is ignored without a
                ' message.
                Case Else


            End Select
        End If

    End Sub

End Class
