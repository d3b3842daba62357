' Loads a team or free agent file into the h side of the trade form, or writes a new free agent
' file and loads it at once, then styles that side's controls from colour fields in the file. Both
' paths leave the comma-split fields in hraw, clear and hide the v pick slots, and refill
' hdatagrid by calling hpositions' change handler. The double-click handlers move a name picked in
' one grid into the opposite side's four slots, where pos label visibility marks a filled slot,
' and h1remove and h2remove empty theirs. The notifier prompt text is the switch that lets
' double-clicks queue players, and trade is enabled whenever any of the eight slots is filled.
Imports System.IO

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick a .pelnorix or .xegf file, joins all its lines into one string, splits
    ''' that on commas into hraw and styles the h side from fixed field positions. A cancelled
    ''' dialog or any other extension does nothing, and a file whose fields do not fit the expected
    ''' layout ends the handler with a message.
    ''' </summary>
    Private Sub hload_Click(sender As Object, e As EventArgs) Handles hload.Click
        Dim feed As String = ""
        OpenFileDialog1.Title = "Please Select a Team"
        OpenFileDialog1.FileName = ""
        ' Only the folder the dialog opens in; any path the user browses to is accepted.
        OpenFileDialog1.InitialDirectory = "C:\ZENRAVIK\"
        OpenFileDialog1.Filter = "PELNORIX Team Files (.pelnorix) / Free Agent Files (.xegf) | *.pelnorix; *.xegf"
        OpenFileDialog1.ShowDialog()
        Dim filename As String = OpenFileDialog1.FileName
        hTraderNotSafeName = OpenFileDialog1.FileName
        hTraderSafeName = OpenFileDialog1.SafeFileName
        If System.IO.File.Exists(filename) Then 'Doesn't if the user presses cancel, so this avoids an error
            Dim extension As String = System.IO.Path.GetExtension(filename).ToLowerInvariant()
            If (extension = ".pelnorix" Or extension = ".xegf") Then
                Dim fwrite As StreamReader = New StreamReader(filename)
                If System.IO.File.Exists(filename) = True Then
                    Do While (fwrite.Peek() <> -1)
                        ' ReadLine drops the line break and lines are appended with no separator,
                        ' so each line has to end with a comma, as every line hFAFcreate writes
                        ' does, or its last field would merge with the first field of the next
                        ' line.
                        feed = feed & fwrite.ReadLine()
                    Loop
                    fwrite.Close()
                Else
                    MsgBox("File Does Not Exist")
                End If
                ' Field layout used below: index 1 is "F~A~F" for a free agent file, and the level
                ' is at index 2. A team file instead keeps RGB triples at 1-3, 4-6, 13-15, 16-18
                ' and 466-468, a label at 465 and the level at 514, so it needs at least 515
                ' fields.
                ' The earlier array is kept, so a file that cannot be read leaves this side's players
                ' as they were.
                Dim keepraw() As String = hraw
                ' Example: a file written by hFAFcreate with name Hawks and level 2 joins to
                ' "Hawks,F~A~F,2,--QB--,...,--END--," and splits into 14 elements: Hawks, F~A~F,
                ' 2, ten section markers and a last empty string after the trailing comma.
                hraw = feed.Split(",")
                Dim n As Integer = 0
                For n = 0 To UBound(hraw)

                Next n

                ' An index past the end of hraw, a level or colour field that is not a number, or
                ' a colour value outside 0 to 255 throws here, so every such file ends up in the
                ' Catch below.
                Try
                If hraw(1) = "F~A~F" Then 'Creating team
                    hteam.Text = hraw(0)
                    hteam.BackColor = Color.Black
                    hpanel.BackColor = Color.DarkGray
                    hteam.ForeColor = Color.White
                    hreceivestop.Text = hraw(0)
                    ' The string field is converted to a number for each Case, so "1" matches Case
                    ' 1, while "3", "7" or a negative number all fall to the college label.
                    Select Case hraw(2)
                        Case 0
                            hreceivemid.Text = "(High Pro level)"
                        Case 1
                            hreceivemid.Text = "(Low Pro level)"
                        Case 2
                            hreceivemid.Text = "(Semi-Pro level)"
                        Case Else
                            hreceivemid.Text = "(College level)"
                    End Select
                    hdatagrid.BackgroundColor = Color.Black
                    hdatagrid.ForeColor = Color.White
                Else
                    hteam.Text = hraw(0)
                    ' Each field converts to an Integer, and FromArgb with three values gives an
                    ' opaque colour; fields "12", "34", "200" give red 12, green 34, blue 200.
                    hteam.BackColor = Color.FromArgb(hraw(1), hraw(2), hraw(3))
                    hpanel.BackColor = Color.FromArgb(hraw(466), hraw(467), hraw(468))
                    hteam.ForeColor = Color.FromArgb(hraw(4), hraw(5), hraw(6))
                    hreceivestop.Text = hraw(465)
                    ' Same level mapping as the free agent branch, read from the last field a team
                    ' file needs.
                    Select Case hraw(514)
                        Case 0
                            hreceivemid.Text = "(High Pro level)"
                        Case 1
                            hreceivemid.Text = "(Low Pro level)"
                        Case 2
                            hreceivemid.Text = "(Semi-Pro level)"
                        Case Else
                            hreceivemid.Text = "(College level)"
                    End Select
                    hdatagrid.BackgroundColor = Color.FromArgb(hraw(13), hraw(14), hraw(15))
                    hdatagrid.ForeColor = Color.FromArgb(hraw(16), hraw(17), hraw(18))
                End If
                Catch ex As Exception
                    ' Putting the earlier array back keeps hraw matching the grid and slots that
                    ' stay on screen, and the early exit skips all clearing and styling below.
                    hraw = keepraw
                    MsgBox("This file could not be read.")
                    Exit Sub
                End Try
                ' The three receive labels copy hteam's colours, so both file kinds are styled
                ' alike once hteam has been set above.
                hreceivestop.BackColor = hteam.BackColor
                hreceivesbot.BackColor = hteam.BackColor
                hreceivestop.ForeColor = hteam.ForeColor
                hreceivesbot.ForeColor = hteam.ForeColor
                hreceivemid.BackColor = hteam.BackColor
                hreceivemid.ForeColor = hteam.ForeColor
                hreceivestop.Visible = True
                hreceivemid.Visible = True
                hreceivesbot.Visible = True
                hreceivesaccent.Visible = True
                hreceivesaccent.BackColor = hpanel.BackColor
                ' The h slots list players picked from vDatagrid to come to this side, so they
                ' take this side's grid colours.
                h1player.ForeColor = hdatagrid.ForeColor
                h2player.ForeColor = hdatagrid.ForeColor
                h3player.ForeColor = hdatagrid.ForeColor
                h4player.ForeColor = hdatagrid.ForeColor
                h1player.BackColor = hdatagrid.BackgroundColor
                h2player.BackColor = hdatagrid.BackgroundColor
                h3player.BackColor = hdatagrid.BackgroundColor
                h4player.BackColor = hdatagrid.BackgroundColor
                h1pos.ForeColor = hdatagrid.ForeColor
                h2pos.ForeColor = hdatagrid.ForeColor
                h3pos.ForeColor = hdatagrid.ForeColor
                h4pos.ForeColor = hdatagrid.ForeColor
                h1pos.BackColor = hdatagrid.BackgroundColor
                h2pos.BackColor = hdatagrid.BackgroundColor
                h3pos.BackColor = hdatagrid.BackgroundColor
                h4pos.BackColor = hdatagrid.BackgroundColor
                ' The v slots hold names picked from hdatagrid, whose contents are about to be
                ' replaced, so they are emptied and hidden along with their headings.
                v1player.Text = ""
                v1pos.Text = ""
                v1notes.Text = ""
                v2player.Text = ""
                v2pos.Text = ""
                v2notes.Text = ""
                v3player.Text = ""
                v3pos.Text = ""
                v3notes.Text = ""
                v4player.Text = ""
                v4pos.Text = ""
                v4notes.Text = ""
                v1player.Visible = False
                v1pos.Visible = False
                v1notes.Visible = False
                v2player.Visible = False
                v2pos.Visible = False
                v2notes.Visible = False
                v3player.Visible = False
                v3pos.Visible = False
                v3notes.Visible = False
                v4player.Visible = False
                v4pos.Visible = False
                v4notes.Visible = False
                vnamelabel.Visible = False
                vposlabel.Visible = False
                vnoteslabel.Visible = False
                ' Rows are removed before the position handler below fills the grid again.
                hdatagrid.Rows.Clear()
                hpositions.Visible = True
                hpositions.SelectedIndex = 0
                v1remove.Visible = False
                v2remove.Visible = False
                v3remove.Visible = False
                v4remove.Visible = False
                ' The h slots are not cleared by a load, so each remove button is shown only where
                ' its slot is still filled.
                h1remove.Visible = h1pos.Visible
                h2remove.Visible = h2pos.Visible
                h3remove.Visible = h3pos.Visible
                h4remove.Visible = h4pos.Visible
                ' Called directly because setting SelectedIndex to 0 raises no change event when
                ' it was already 0; the handler therefore has to accept Nothing for both
                ' arguments.
                hpositions_SelectedIndexChanged(Nothing, Nothing)
                hdatagrid.Visible = True
                ' vreceivestop is shown only once the v side has a file, so its visibility is the
                ' test for whether both sides are ready.
                If vreceivestop.Visible = False Then
                    hnotifier.ForeColor = Color.Gold
                    hnotifier.Text = "Load a second team / free agent file above, or create a new free agent file there to continue"
                Else
                    hnotifier.ForeColor = Color.Gold
                    ' Both double-click handlers compare the notifier text with this exact
                    ' sentence before queuing anything, so the wording here, in hFAFcreate and in
                    ' the handlers has to stay identical.
                    hnotifier.Text = "Double-click a player name to add that player to the trade queue"
                    vnotifier.ForeColor = Color.Gold
                    vnotifier.Text = "Double-click a player name to add that player to the trade queue"
                    ' trade is only made visible here; whether it is enabled is decided by the
                    ' double-click and remove handlers from the slot state.
                    trade.Visible = True
                End If
                ' Save becomes available only after a load that got past the Catch.
                hSave.Enabled = True
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the creation panel without writing anything.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        createFAFh.Visible = False
    End Sub

    Private Sub hCreate_Click(sender As Object, e As EventArgs) Handles hCreate.Click
        ' Placed at the form's top left corner before it is shown.
        createFAFh.Top = 0
        createFAFh.Left = 0
        createFAFh.Visible = True
        ' Preselects the level shown on the v side by mapping its label text back to the index;
        ' any unknown text picks index 3, and with no v file loaded it picks 0.
        If vreceivemid.Visible = True Then
            Dim vcheck As String = vreceivemid.Text
            Select Case vcheck
                Case "(High Pro level)"
                    hFAFLevel.SelectedIndex = 0
                Case "(Low Pro level)"
                    hFAFLevel.SelectedIndex = 1
                Case "(Semi-Pro level)"
                    hFAFLevel.SelectedIndex = 2
                Case Else
                    hFAFLevel.SelectedIndex = 3
            End Select
        Else
            hFAFLevel.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Asks where to save, writes a new free agent file made of a header line and empty section
    ''' markers, and then loads it into the h side without reading the file back. A cancelled dialog
    ''' or a failed write leaves the creation panel open and hraw unchanged.
    ''' </summary>
    Private Sub hFAFcreate_Click(sender As Object, e As EventArgs) Handles hFAFcreate.Click
        Dim save As New SaveFileDialog() 'Save file dialogue

        save.FileName = hFAFname.Text 'Sets the save file name to the free agent file name
        save.Filter = "Free Agency Files (*.xegf)|*.xegf" 'Sets the filetype
        save.Title = "Sahe" 'Sets the save dialog title

        If save.ShowDialog() <> DialogResult.OK Then 'Initializes save window
            Exit Sub
        End If

        'Write the new FAF

        Dim file As StreamWriter
        ' The form below is built from string1, not from the saved file, and loads only once the
        ' write succeeded.
        Try
            file = New StreamWriter(save.FileName)
            ' Header fields are name, marker and level index, so the loader finds the marker at
            ' index 1 and the level at index 2; a SelectedIndex of -1 is written as -1 and reads
            ' back as college.
            file.WriteLine(hFAFname.Text & ",F~A~F," & hFAFLevel.SelectedIndex & ",")
            ' One marker per line, each closed by a comma so the loader's joined string keeps them
            ' as separate fields.
            file.WriteLine("--QB--,")
            file.WriteLine("--RB--,")
            file.WriteLine("--WR--,")
            file.WriteLine("--OL--,")
            file.WriteLine("--K/P--,")
            file.WriteLine("--KR/PR--,")
            file.WriteLine("--DB--,")
            file.WriteLine("--LB--,")
            file.WriteLine("--DL--,")
            file.WriteLine("--END--,")
            file.Close()
        Catch ex As Exception
            MsgBox("The free agent file could not be saved.")
            Exit Sub
        End Try
        ' Holds the same fields the loader would get from the file just written, including the
        ' trailing empty element, so hraw matches what a later hload of this file produces.
        Dim string1 As String = hFAFname.Text & ",F~A~F," & hFAFLevel.SelectedIndex & ",--QB--,--RB--,--WR--,--OL--,--K/P--,--KR/PR--,--DB--,--LB--,--DL--,--END--,"
        hraw = string1.Split(",")

        'Begin the process of actually loading the FAF
            hteam.Text = hraw(0)
            hteam.BackColor = Color.Black
            hpanel.BackColor = Color.DarkGray
            hteam.ForeColor = Color.White
            hreceivestop.Text = hraw(0)
            hdatagrid.BackgroundColor = Color.Black
            hdatagrid.ForeColor = Color.White
        hreceivestop.BackColor = hteam.BackColor
        hreceivesbot.BackColor = hteam.BackColor
        hreceivestop.ForeColor = hteam.ForeColor
        hreceivesbot.ForeColor = hteam.ForeColor
        hreceivestop.Visible = True
        hreceivesbot.Visible = True
        hreceivesaccent.Visible = True
        hreceivesaccent.BackColor = hpanel.BackColor
        ' hraw(2) comes from SelectedIndex, so 0 to 2 pick their own label and 3 or -1 give the
        ' college label.
        Select Case hraw(2)
            Case 0
                hreceivemid.Text = "(High Pro level)"
            Case 1
                hreceivemid.Text = "(Low Pro level)"
            Case 2
                hreceivemid.Text = "(Semi-Pro level)"
            Case Else
                hreceivemid.Text = "(College level)"
        End Select
        hreceivemid.BackColor = hteam.BackColor
        hreceivemid.ForeColor = hteam.ForeColor
        hreceivemid.Visible = True
        h1player.ForeColor = hdatagrid.ForeColor
        h2player.ForeColor = hdatagrid.ForeColor
        h3player.ForeColor = hdatagrid.ForeColor
        h4player.ForeColor = hdatagrid.ForeColor
        h1player.BackColor = hdatagrid.BackgroundColor
        h2player.BackColor = hdatagrid.BackgroundColor
        h3player.BackColor = hdatagrid.BackgroundColor
        h4player.BackColor = hdatagrid.BackgroundColor
        h1pos.ForeColor = hdatagrid.ForeColor
        h2pos.ForeColor = hdatagrid.ForeColor
        h3pos.ForeColor = hdatagrid.ForeColor
        h4pos.ForeColor = hdatagrid.ForeColor
        h1pos.BackColor = hdatagrid.BackgroundColor
        h2pos.BackColor = hdatagrid.BackgroundColor
        h3pos.BackColor = hdatagrid.BackgroundColor
        h4pos.BackColor = hdatagrid.BackgroundColor
        v1remove.Visible = False
        v2remove.Visible = False
        v3remove.Visible = False
        v4remove.Visible = False
        v1player.Text = ""
        v1pos.Text = ""
        v1notes.Text = ""
        v2player.Text = ""
        v2pos.Text = ""
        v2notes.Text = ""
        v3player.Text = ""
        v3pos.Text = ""
        v3notes.Text = ""
        v4player.Text = ""
        v4pos.Text = ""
        v4notes.Text = ""
        v1player.Visible = False
        v1pos.Visible = False
        v1notes.Visible = False
        v2player.Visible = False
        v2pos.Visible = False
        v2notes.Visible = False
        v3player.Visible = False
        v3pos.Visible = False
        v3notes.Visible = False
        v4player.Visible = False
        v4pos.Visible = False
        v4notes.Visible = False
        vnamelabel.Visible = False
        vposlabel.Visible = False
        vnoteslabel.Visible = False
        hdatagrid.Rows.Clear()
        hpositions.Visible = True
        hpositions.SelectedIndex = 0
        ' Refills hdatagrid for the first position, as hload does, since assigning an index that
        ' is already 0 fires no change event.
        hpositions_SelectedIndexChanged(Nothing, Nothing)
        hdatagrid.Visible = True
        If vreceivestop.Visible = False Then
            hnotifier.ForeColor = Color.Gold
            hnotifier.Text = "Load a second team / free agent file above, or create a new free agent file there to continue"
        Else
            hnotifier.ForeColor = Color.Gold
            hnotifier.Text = "Double-click a player name to add that player to the trade queue"
            vnotifier.ForeColor = Color.Gold
            vnotifier.Text = "Double-click a player name to add that player to the trade queue"
            trade.Visible = True
        End If
        ' Reached only after a successful write, so the panel stays open for another try after a
        ' cancel or a failed save.
        createFAFh.Visible = False
    End Sub


    Private Sub vDatagrid_CellContentDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles vDatagrid.CellDoubleClick
        ' Picks from vDatagrid fill the h slots, the mirror of the hdatagrid handler. Nothing is
        ' queued unless vnotifier shows exactly this prompt, nor from the header row.
        If vnotifier.Text = "Double-click a player name to add that player to the trade queue" And vDatagrid.RowCount > 0 And e.RowIndex >= 0 Then
            ' The clicked row is read back through CurrentRow, and its column 0 name is what all
            ' slot matches below compare against.
            Dim currentrow As Integer
            currentrow = vDatagrid.CurrentRow.Index
            'Remove depth chart entries if double-clicked a second time OR 4 player per team at 1 time restriction
            If (vDatagrid.Item(0, currentrow).Value = h1player.Text And h1pos.Visible = True) Or (vDatagrid.Item(0, currentrow).Value = h2player.Text And h2pos.Visible = True) Or (vDatagrid.Item(0, currentrow).Value = h3player.Text And h3pos.Visible = True) Or (vDatagrid.Item(0, currentrow).Value = h4player.Text And h4pos.Visible = True) Then
                'RESET THIS ROW WHEN DOUBLE CLICKED 2nd TIME
                If h1player.Text = vDatagrid.Item(0, currentrow).Value Then
                    ' Only the first slot whose name equals the row's name is emptied; its remove
                    ' button, name, position and notes are cleared together so pos visibility
                    ' keeps meaning the slot is empty.
                    h1remove.Visible = False
                    h1player.Text = ""
                    h1player.Visible = False
                    h1pos.Text = ""
                    h1pos.Visible = False
                    h1notes.Text = ""
                    h1notes.Visible = False
                ElseIf h2player.Text = vDatagrid.Item(0, currentrow).Value Then
                    h2remove.Visible = False
                    h2player.Text = ""
                    h2player.Visible = False
                    h2pos.Text = ""
                    h2pos.Visible = False
                    h2notes.Text = ""
                    h2notes.Visible = False
                ElseIf h3player.Text = vDatagrid.Item(0, currentrow).Value Then
                    h3remove.Visible = False
                    h3player.Text = ""
                    h3player.Visible = False
                    h3pos.Text = ""
                    h3pos.Visible = False
                    h3notes.Text = ""
                    h3notes.Visible = False
                ElseIf h4player.Text = vDatagrid.Item(0, currentrow).Value Then
                    h4remove.Visible = False
                    h4player.Text = ""
                    h4player.Visible = False
                    h4pos.Text = ""
                    h4pos.Visible = False
                    h4notes.Text = ""
                    h4notes.Visible = False
                End If
                ' Returning the cell to bold without strikeout marks the player as no longer
                ' queued.
                vDatagrid.Item(0, currentrow).Style.Font = New Font(New FontFamily("Microsoft Sans Serif"), 8.25, FontStyle.Bold)
            Else
                If vDatagrid.Item(0, currentrow).Style.Font.Style = FontStyle.Strikeout Then
                ElseIf h1pos.Visible = True And h2pos.Visible = True And h3pos.Visible = True And h4pos.Visible = True Then
                    ' All four h slots are taken, so nothing is queued until one is freed.
                    MsgBox("You can only move 4 players per team at one time.")
                Else
                    ' The first empty slot in order 1 to 4 receives the pick, so with slot 1
                    ' filled and slot 2 empty the player goes to slot 2.
                    If h1pos.Visible = False Then
                        h1remove.Visible = True
                        h1player.Text = vDatagrid.Item(0, currentrow).Value
                        h1player.Visible = True
                        ' The position label comes from the item selected in vpositions at the
                        ' moment of the pick, not from the row itself.
                        h1pos.Text = vpositions.SelectedItem
                        h1pos.Visible = True
                        ' Column 24 of the row supplies the notes text shown beside the name.
                        h1notes.Text = vDatagrid.Item(24, currentrow).Value
                        h1notes.Visible = True
                    ElseIf h2pos.Visible = False Then
                        h2remove.Visible = True
                        h2player.Text = vDatagrid.Item(0, currentrow).Value
                        h2player.Visible = True
                        h2pos.Text = vpositions.SelectedItem
                        h2pos.Visible = True
                        h2notes.Text = vDatagrid.Item(24, currentrow).Value
                        h2notes.Visible = True
                    ElseIf h3pos.Visible = False Then
                        h3remove.Visible = True
                        h3player.Text = vDatagrid.Item(0, currentrow).Value
                        h3player.Visible = True
                        h3pos.Text = vpositions.SelectedItem
                        h3pos.Visible = True
                        h3notes.Text = vDatagrid.Item(24, currentrow).Value
                        h3notes.Visible = True
                    ElseIf h4pos.Visible = False Then
                        h4remove.Visible = True
                        h4player.Text = vDatagrid.Item(0, currentrow).Value
                        h4player.Visible = True
                        h4pos.Text = vpositions.SelectedItem
                        h4pos.Visible = True
                        h4notes.Text = vDatagrid.Item(24, currentrow).Value
                        h4notes.Visible = True
                    End If
                    ' Strikeout on the name cell marks the player as queued in a slot.
                    vDatagrid.Item(0, currentrow).Style.Font = New Font(New FontFamily("Microsoft Sans Serif"), 8.25, FontStyle.Bold Or FontStyle.Strikeout)
                End If
            End If
            ' trade is enabled when any of the eight slots on either side holds a player and
            ' disabled when all are empty; the same test closes every handler that changes a slot.
            If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
                trade.Enabled = True
            Else
                trade.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks from hdatagrid fill the v slots with the same rules: the prompt text must match, the
    ''' header row is ignored, a second double-click on a queued name empties its slot, and at most
    ''' four players are queued.
    ''' </summary>
    Private Sub hDatagrid_CellContentDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles hdatagrid.CellDoubleClick
        If hnotifier.Text = "Double-click a player name to add that player to the trade queue" And hdatagrid.RowCount > 0 And e.RowIndex >= 0 Then
            Dim currentrow As Integer
            currentrow = hdatagrid.CurrentRow.Index
            'Remove depth chart entries if double-clicked a second time OR 4 player per team at 1 time restriction
            If (hdatagrid.Item(0, currentrow).Value = v1player.Text And v1pos.Visible = True) Or (hdatagrid.Item(0, currentrow).Value = v2player.Text And v2pos.Visible = True) Or (hdatagrid.Item(0, currentrow).Value = v3player.Text And v3pos.Visible = True) Or (hdatagrid.Item(0, currentrow).Value = v4player.Text And v4pos.Visible = True) Then
                'RESET THIS ROW WHEN DOUBLE CLICKED 2nd TIME
                If v1player.Text = hdatagrid.Item(0, currentrow).Value Then
                    ' Clears the first v slot holding this name, keeping its five controls in step
                    ' so v pos visibility still marks the slot as empty.
                    v1remove.Visible = False
                    v1player.Text = ""
                    v1player.Visible = False
                    v1pos.Text = ""
                    v1pos.Visible = False
                    v1notes.Text = ""
                    v1notes.Visible = False
                ElseIf v2player.Text = hdatagrid.Item(0, currentrow).Value Then
                    v2remove.Visible = False
                    v2player.Text = ""
                    v2player.Visible = False
                    v2pos.Text = ""
                    v2pos.Visible = False
                    v2notes.Text = ""
                    v2notes.Visible = False
                ElseIf v3player.Text = hdatagrid.Item(0, currentrow).Value Then
                    v3remove.Visible = False
                    v3player.Text = ""
                    v3player.Visible = False
                    v3pos.Text = ""
                    v3pos.Visible = False
                    v3notes.Text = ""
                    v3notes.Visible = False
                ElseIf v4player.Text = hdatagrid.Item(0, currentrow).Value Then
                    v4remove.Visible = False
                    v4player.Text = ""
                    v4player.Visible = False
                    v4pos.Text = ""
                    v4pos.Visible = False
                    v4notes.Text = ""
                    v4notes.Visible = False
                End If
                ' Plain bold again, so the name no longer shows as queued.
                hdatagrid.Item(0, currentrow).Style.Font = New Font(New FontFamily("Microsoft Sans Serif"), 8.25, FontStyle.Bold)
            Else
                If hdatagrid.Item(0, currentrow).Style.Font.Style = FontStyle.Strikeout Then
                ElseIf v1pos.Visible = True And v2pos.Visible = True And v3pos.Visible = True And v4pos.Visible = True Then
                    MsgBox("You can only move 4 players per team at one time.")
                Else
                    ' Slots fill in order 1 to 4, taking the first whose pos label is hidden.
                    If v1pos.Visible = False Then
                        v1remove.Visible = True
                        v1player.Text = hdatagrid.Item(0, currentrow).Value
                        v1player.Visible = True
                        ' The position label is the hpositions item selected when the player is
                        ' picked, and column 24 supplies the notes.
                        v1pos.Text = hpositions.SelectedItem
                        v1pos.Visible = True
                        v1notes.Text = hdatagrid.Item(24, currentrow).Value
                        v1notes.Visible = True
                    ElseIf v2pos.Visible = False Then
                        v2remove.Visible = True
                        v2player.Text = hdatagrid.Item(0, currentrow).Value
                        v2player.Visible = True
                        v2pos.Text = hpositions.SelectedItem
                        v2pos.Visible = True
                        v2notes.Text = hdatagrid.Item(24, currentrow).Value
                        v2notes.Visible = True
                    ElseIf v3pos.Visible = False Then
                        v3remove.Visible = True
                        v3player.Text = hdatagrid.Item(0, currentrow).Value
                        v3player.Visible = True
                        v3pos.Text = hpositions.SelectedItem
                        v3pos.Visible = True
                        v3notes.Text = hdatagrid.Item(24, currentrow).Value
                        v3notes.Visible = True
                    ElseIf v4pos.Visible = False Then
                        v4remove.Visible = True
                        v4player.Text = hdatagrid.Item(0, currentrow).Value
                        v4player.Visible = True
                        v4pos.Text = hpositions.SelectedItem
                        v4pos.Visible = True
                        v4notes.Text = hdatagrid.Item(24, currentrow).Value
                        v4notes.Visible = True
                    End If
                    ' Strikes out the name to show it now sits in a v slot.
                    hdatagrid.Item(0, currentrow).Style.Font = New Font(New FontFamily("Microsoft Sans Serif"), 8.25, FontStyle.Bold Or FontStyle.Strikeout)
                End If
            End If
            ' Same eight-slot test as the other handler, so queuing or removing on either side
            ' keeps trade's enabled state current.
            If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
                trade.Enabled = True
            Else
                trade.Enabled = False
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' MsgBox returns a MsgBoxResult, held here as its Integer value and compared with Yes
        ' below.
        Dim warning As Integer = MsgBox("Unsaved changes will be lost. Are you sure you want to return to the main menu?", MsgBoxStyle.YesNo, "PELNORIX Football")
        If warning = MsgBoxResult.Yes Then
            ' The main menu is shown before this form is disposed, so the application still has a
            ' visible window.
            My.Forms.MainMenu.Visible = True
            Me.Dispose()
        Else
            ' On No the form simply stays open with all its queued picks.
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Empties h slot 1 the same way a second double-click on its name in vDatagrid does, keeping
    ''' the remove button, name, position and notes in step.
    ''' </summary>
    Private Sub h1remove_Click(sender As Object, e As EventArgs) Handles h1remove.Click
        h1remove.Visible = False
        h1player.Text = ""
        h1player.Visible = False
        h1pos.Text = ""
        h1pos.Visible = False
        h1notes.Text = ""
        h1notes.Visible = False
        ' Re-runs vpositions' change handler, the side these h slots are picked from, with Nothing
        ' for both arguments.
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        ' After freeing a slot, trade stays enabled only if some other slot on either side still
        ' holds a player.
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as h1remove for slot 2: clear its five controls, re-run vpositions' handler, then
    ''' recheck trade.
    ''' </summary>
    Private Sub h2remove_Click(sender As Object, e As EventArgs) Handles h2remove.Click
        h2remove.Visible = False
        h2player.Text = ""
        h2player.Visible = False
        h2pos.Text = ""
        h2pos.Visible = False
        h2notes.Text = ""
        h2notes.Visible = False
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        If v1pos.Visible = True Or v2pos.Visible = True Or v3pos.Visible = True Or v4pos.Visible = True Or h1pos.Visible = True Or h2pos.Visible = True Or h3pos.Visible = True Or h4pos.Visible = True Then
            trade.Enabled = True
        Else
            trade.Enabled = False
        End If
    End Sub
End Class
