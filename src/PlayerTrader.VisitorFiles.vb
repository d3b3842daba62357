' Fills the v half of the trade form, either from a chosen team or free agent file or from a new,
' empty free agent file written to disk. Both paths split comma-separated text into the form-level
' vraw array, colour the labels, panel and grid from its fields, and then empty the h queue slots.
' They then reset the grid through vpositions_SelectedIndexChanged and show a prompt. A free agent
' file is recognised by the marker F~A~F in field 1, while a team file carries its colours and
' level at fixed field positions. The trade control appears only once hreceivestop is visible,
' meaning the h side also holds a file.
Imports System.IO

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

#Region "Home Side Function"
    ''' <summary>
    ''' Runs on the vLoad button. A cancelled dialog leaves FileName empty, so File.Exists fails and
    ''' nothing on the form changes, though the two vTrader name fields still receive the dialog's
    ''' values first.
    ''' </summary>
    Private Sub vLoad_Click(sender As Object, e As EventArgs) Handles vLoad.Click
        Dim vtextfile = ""
        OpenFileDialog1.Title = "Please Select a Team"
        ' Clearing FileName before showing the dialog means a cancel cannot hand back the
        ' previously chosen path.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\ZENRAVIK\"
        OpenFileDialog1.Filter = "PELNORIX Team Files (.pelnorix) / Free Agent Files (.xegf) | *.pelnorix; *.xegf"
        OpenFileDialog1.ShowDialog()
        Dim fileName = OpenFileDialog1.FileName()
        vTraderNotSafeName = OpenFileDialog1.FileName()
        vTraderSafeName = OpenFileDialog1.SafeFileName

        '1. filename must exist. 
        If System.IO.File.Exists(fileName) = True Then
            ' Only the two known extensions go on, compared case-insensitively, so "Team.PELNORIX"
            ' passes but "team.txt" returns here silently with no message.
            Dim vlen As String = System.IO.Path.GetExtension(fileName)
            Select Case vlen.ToLowerInvariant()
                Case ".pelnorix", ".xegf"
                Case Else
                    Exit Sub
            End Select

            '2. check for compatibility by checking the file extension is .pelnorix // .xegf. 
            Dim vfile As System.IO.StreamReader = New System.IO.StreamReader(fileName)

            If System.IO.File.Exists(fileName) = True Then
                'read data
                While vfile.Peek <> -1
                    ' Lines are joined with no separator, so fields depend on each line ending in
                    ' a comma: "Ace,F~A~F,2," followed by "--QB--," becomes "Ace,F~A~F,2,--QB--,".
                    ' The final comma also leaves an empty last element after the split.
                    vtextfile += vfile.ReadLine()
                End While
                'close file
                vfile.Close()
            Else
                MsgBox("File Does Not Exist")
            End If
            ' The earlier array is kept, so a file that cannot be read leaves this side's players
            ' as they were.
            Dim keepraw() As String = vraw
            ' vraw is a form-level array, so the new fields replace the old ones for every handler
            ' on the form.
            vraw = vtextfile.Split(",")

            For i = 0 To UBound(vraw)
            Next
            ' Any bad field inside this block, such as a missing index, a non-numeric value or a
            ' colour part outside 0 to 255, lands in the Catch. The Catch puts back the earlier
            ' vraw and returns before any later step runs.
            Try
            ' Field 1 holding F~A~F marks a free agent file. Such a file gets fixed black, dark
            ' gray and white colours and takes its level from field 2 instead of team colours.
            If vraw(1) = "F~A~F" Then
                vteam.Text = vraw(0)
                vteam.BackColor = Color.Black
                vpanel.BackColor = Color.DarkGray
                vteam.ForeColor = Color.White

                vreceivestop.Text = vraw(0)
                ' Level codes are 0 High Pro, 1 Low Pro and 2 Semi-Pro; any other number, for
                ' example 3 or 7, shows College. The string field is converted to a number for the
                ' comparison.
                Select Case vraw(2)
                    Case 0
                        vreceivemid.Text = "(High Pro level)"
                    Case 1
                        vreceivemid.Text = "(Low Pro level)"
                    Case 2
                        vreceivemid.Text = "(Semi-Pro level)"
                    Case Else
                        vreceivemid.Text = "(College level)"

                End Select

                vDatagrid.BackgroundColor = Color.Black
                vDatagrid.ForeColor = Color.White
            Else
                vteam.Text = vraw(0)
                ' Team files hold RGB triples at fixed positions: 1–3 name background, 4–6 name
                ' text, 13–15 and 16–18 grid background and text, and 466–468 the panel. Field 465
                ' is the label text and 514 the level, so a file with fewer than 515 fields fails
                ' inside this block and is rejected.
                vteam.BackColor = System.Drawing.Color.FromArgb(vraw(1), vraw(2), vraw(3))
                vpanel.BackColor = System.Drawing.Color.FromArgb(vraw(466), vraw(467), vraw(468))
                vteam.ForeColor = System.Drawing.Color.FromArgb(vraw(4), vraw(5), vraw(6))

                vreceivestop.Text = vraw(465)

                Select Case vraw(514)
                    Case 0
                        vreceivemid.Text = "(High Pro level)"
                    Case 1
                        vreceivemid.Text = "(Low Pro level)"
                    Case 2
                        vreceivemid.Text = "(Semi-Pro level)"
                    Case Else
                        vreceivemid.Text = "(College level)"

                End Select

                vDatagrid.BackgroundColor = System.Drawing.Color.FromArgb(vraw(13), vraw(14), vraw(15))
                vDatagrid.ForeColor = System.Drawing.Color.FromArgb(vraw(16), vraw(17), vraw(18))


            End If
            Catch ex As Exception
                vraw = keepraw
                MsgBox("This file could not be read.")
                Exit Sub
            End Try


            ' The receive labels copy the name colours and the accent copies the panel, so these
            ' lines must come after the Try has coloured vteam and vpanel.
            vreceivestop.BackColor = vteam.BackColor
            vreceivesbot.BackColor = vteam.BackColor
            vreceivestop.ForeColor = vteam.ForeColor
            vreceivesbot.ForeColor = vteam.ForeColor
            vreceivemid.BackColor = vteam.BackColor
            vreceivemid.ForeColor = vteam.ForeColor

            vreceivestop.Visible = True
            vreceivemid.Visible = True
            vreceivesbot.Visible = True
            vreceivesaccent.Visible = True

            vreceivesaccent.BackColor = vpanel.BackColor

            ' The four v queue slots take the grid's colours so that queued players match the grid
            ' rows.
            v1player.ForeColor = vDatagrid.ForeColor
            v2player.ForeColor = vDatagrid.ForeColor
            v3player.ForeColor = vDatagrid.ForeColor
            v4player.ForeColor = vDatagrid.ForeColor

            v1player.BackColor = vDatagrid.BackgroundColor
            v2player.BackColor = vDatagrid.BackgroundColor
            v3player.BackColor = vDatagrid.BackgroundColor
            v4player.BackColor = vDatagrid.BackgroundColor


            v1pos.ForeColor = vDatagrid.ForeColor
            v2pos.ForeColor = vDatagrid.ForeColor
            v3pos.ForeColor = vDatagrid.ForeColor
            v4pos.ForeColor = vDatagrid.ForeColor

            v1pos.BackColor = vDatagrid.BackgroundColor
            v2pos.BackColor = vDatagrid.BackgroundColor
            v3pos.BackColor = vDatagrid.BackgroundColor
            v4pos.BackColor = vDatagrid.BackgroundColor


            ' Loading a file empties and hides the h queue slots and their remove labels, so no
            ' queued player from an earlier file stays in the trade.
            h1player.Text = ""
            h1pos.Text = ""
            h1notes.Text = ""
            h2player.Text = ""
            h2pos.Text = ""
            h2notes.Text = ""
            h3player.Text = ""
            h3pos.Text = ""
            h3notes.Text = ""
            h4player.Text = ""
            h4pos.Text = ""
            h4notes.Text = ""

            h1player.Visible = False
            h1pos.Visible = False
            h1notes.Visible = False
            h2player.Visible = False
            h2pos.Visible = False
            h2notes.Visible = False
            h3player.Visible = False
            h3pos.Visible = False
            h3notes.Visible = False
            h4player.Visible = False
            h4pos.Visible = False
            h4notes.Visible = False

            hnamelabel.Visible = False
            hposlabel.Visible = False
            hnoteslabel.Visible = False

            ' Each v remove label's visibility follows its slot's position label, while every h
            ' remove label is hidden along with the emptied h slots.
            v1remove.Visible = v1pos.Visible
            v2remove.Visible = v2pos.Visible
            v3remove.Visible = v3pos.Visible
            v4remove.Visible = v4pos.Visible
            h1remove.Visible = False
            h2remove.Visible = False
            h3remove.Visible = False
            h4remove.Visible = False



            vDatagrid.Rows.Clear()
            vpositions.Visible = True
            vpositions.SelectedIndex = 0
            ' Assigning SelectedIndex raises SelectedIndexChanged only when the index actually
            ' changes, so the handler is called directly to make it run even when the list already
            ' sat at 0.
            vpositions_SelectedIndexChanged(Nothing, Nothing)
            vDatagrid.Visible = True


            ' A visible hreceivestop is taken as the sign that the h side holds a file; only then
            ' are both prompts switched and the trade control shown.
            If hreceivestop.Visible = False Then
                vnotifier.ForeColor = Color.Gold
                vnotifier.Text = "Load a second team / free agent file below, or create a new free agent file there to continue"

            Else
                vnotifier.ForeColor = Color.Gold
                vnotifier.Text = "Double-click a player name to add that player to the trade queue"
                hnotifier.ForeColor = Color.Gold
                hnotifier.Text = "Double-click a player name to add that player to the trade queue"
                trade.Visible = True


            End If

            ' Save becomes available only after a file has loaded without error.
            vSave.Enabled = True


        End If

    End Sub
    ''' <summary>
    ''' Shows the creation panel at the form's top-left and presets its level list to match the h
    ''' side's level, mapped back from the label text. With no h file it starts at index 0, and any
    ''' text other than the first three, e.g. "(College level)", selects index 3.
    ''' </summary>
    Private Sub vCreate_Click(sender As Object, e As EventArgs) Handles vCreate.Click
        createFAFv.Top = 0
        createFAFv.Left = 0
        createFAFv.Visible = True
        If hreceivemid.Visible = True Then
            Select Case hreceivemid.Text
                Case "(High Pro level)"
                    vFAFLevel.SelectedIndex = 0
                Case "(Low Pro level)"
                    vFAFLevel.SelectedIndex = 1
                Case "(Semi-Pro level)"
                    vFAFLevel.SelectedIndex = 2
                Case Else
                    vFAFLevel.SelectedIndex = 3
            End Select
        Else
            vFAFLevel.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' 44 is the comma, the file's field separator; swallowing it keeps a typed name inside field 0
    ''' so that the marker and level stay at fields 1 and 2.
    ''' </summary>
    Private Sub vFAFname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vFAFname.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0) ' eats the keypress
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same comma guard to the h side's name box.
    ''' </summary>
    Private Sub hFAFname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles hFAFname.KeyPress
        If Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0) ' eats the keypress
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the creation panel without writing a file or touching vraw.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        createFAFv.Visible = False
    End Sub
    ''' <summary>
    ''' Writes a new free agent file, then fills the v side from an in-memory copy of the same text
    ''' instead of reading the file back.
    ''' </summary>
    Private Sub vFAFcreate_Click(sender As Object, e As EventArgs) Handles vFAFcreate.Click
        Dim dlg As New SaveFileDialog
        dlg.FileName = vFAFname.Text
        dlg.Filter = "Free Agency Files (*.xegf)|*.xegf"
        dlg.Title = "Save"
        ' A cancelled save dialog returns before anything is written or changed.
        If dlg.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Try
            Dim sw As New StreamWriter(dlg.FileName)
            ' The header line holds the name, the F~A~F marker and the level index, e.g.
            ' "Ace,F~A~F,1,". Each later line is one position marker, and every line ends with a
            ' comma so that a load's line joining still splits cleanly.
            sw.WriteLine(vFAFname.Text & "," & "F~A~F," & vFAFLevel.SelectedIndex & ",")
            sw.WriteLine("--QB--,")
            sw.WriteLine("--RB--,")
            sw.WriteLine("--WR--,")
            sw.WriteLine("--OL--,")
            sw.WriteLine("--K/P--,")
            sw.WriteLine("--KR/PR--,")
            sw.WriteLine("--DB--,")
            sw.WriteLine("--LB--,")
            sw.WriteLine("--DL--,")
            sw.WriteLine("--END--,")
            sw.Close()
        Catch ex As Exception
            ' A failed write, for example to a folder the user cannot write to, shows the message
            ' and returns, leaving the earlier vraw and panel untouched.
            MsgBox("The file could not be saved: " & ex.Message)
            Exit Sub
        End Try
        ' Matches what vLoad_Click builds from this file after joining its lines. Splitting it
        ' gives 14 fields: 0 the name, 1 the marker, 2 the level, 3–12 the ten markers, and 13 an
        ' empty string after the last comma.
        Dim check = vFAFname.Text & "," & "F~A~F," & vFAFLevel.SelectedIndex & ",--QB--,--RB--,--WR--,--OL--,--K/P--,--KR/PR--,--DB--,--LB--,--DL--,--END--,"

        ' The panel is built from this in-memory copy, and is only filled once the write above
        ' has succeeded.
        vraw = check.Split(",")


        ' Uses the same fixed colours as a loaded F~A~F file.
        vteam.Text = vraw(0)
        vteam.BackColor = Color.Black
        vpanel.BackColor = Color.DarkGray
        vteam.ForeColor = Color.White

        vreceivestop.Text = vraw(0)

        vDatagrid.BackgroundColor = Color.Black
        vDatagrid.ForeColor = Color.White

        vreceivestop.BackColor = vteam.BackColor
        vreceivesbot.BackColor = vteam.BackColor
        vreceivestop.ForeColor = vteam.ForeColor
        vreceivesbot.ForeColor = vteam.ForeColor

        ' The level comes from vFAFLevel's index, so a 2 chosen there reads "(Semi-Pro level)"
        ' just as it would after loading this file.
        Select Case vraw(2)
            Case 0
                vreceivemid.Text = "(High Pro level)"
            Case 1
                vreceivemid.Text = "(Low Pro level)"
            Case 2
                vreceivemid.Text = "(Semi-Pro level)"
            Case Else
                vreceivemid.Text = "(College level)"
        End Select
        vreceivemid.BackColor = vteam.BackColor
        vreceivemid.ForeColor = vteam.ForeColor

        vreceivemid.Visible = True
        vreceivestop.Visible = True
        vreceivesbot.Visible = True
        vreceivesaccent.Visible = True

        vreceivesaccent.BackColor = vpanel.BackColor

        v1player.ForeColor = vDatagrid.ForeColor
        v2player.ForeColor = vDatagrid.ForeColor
        v3player.ForeColor = vDatagrid.ForeColor
        v4player.ForeColor = vDatagrid.ForeColor

        v1player.BackColor = vDatagrid.BackgroundColor
        v2player.BackColor = vDatagrid.BackgroundColor
        v3player.BackColor = vDatagrid.BackgroundColor
        v4player.BackColor = vDatagrid.BackgroundColor


        v1pos.ForeColor = vDatagrid.ForeColor
        v2pos.ForeColor = vDatagrid.ForeColor
        v3pos.ForeColor = vDatagrid.ForeColor
        v4pos.ForeColor = vDatagrid.ForeColor

        v1pos.BackColor = vDatagrid.BackgroundColor
        v2pos.BackColor = vDatagrid.BackgroundColor
        v3pos.BackColor = vDatagrid.BackgroundColor
        v4pos.BackColor = vDatagrid.BackgroundColor

        ' As after a load, the h queue slots are emptied and hidden so the new v file starts a
        ' fresh trade.
        h1player.Text = ""
        h1pos.Text = ""
        h1notes.Text = ""
        h2player.Text = ""
        h2pos.Text = ""
        h2notes.Text = ""
        h3player.Text = ""
        h3pos.Text = ""
        h3notes.Text = ""
        h4player.Text = ""
        h4pos.Text = ""
        h4notes.Text = ""

        h1remove.Visible = False
        h2remove.Visible = False
        h3remove.Visible = False
        h4remove.Visible = False

        h1player.Visible = False
        h1pos.Visible = False
        h1notes.Visible = False
        h2player.Visible = False
        h2pos.Visible = False
        h2notes.Visible = False
        h3player.Visible = False
        h3pos.Visible = False
        h3notes.Visible = False
        h4player.Visible = False
        h4pos.Visible = False
        h4notes.Visible = False

        hnamelabel.Visible = False
        hposlabel.Visible = False
        hnoteslabel.Visible = False

        vDatagrid.Rows.Clear()
        vpositions.Visible = True
        vpositions.SelectedIndex = 0
        ' The handler is called directly for the same reason as in vLoad_Click, since assigning
        ' index 0 alone may not raise the event.
        vpositions_SelectedIndexChanged(Nothing, Nothing)
        vDatagrid.Visible = True


        If hreceivestop.Visible = False Then
            vnotifier.ForeColor = Color.Gold
            vnotifier.Text = "Load a second team / free agent file below, or create a new free agent file there to continue"

        Else
            vnotifier.ForeColor = Color.Gold
            vnotifier.Text = "Double-click a player name to add that player to the trade queue"
            hnotifier.ForeColor = Color.Gold
            hnotifier.Text = "Double-click a player name to add that player to the trade queue"
            trade.Visible = True

        End If

        ' The panel is hidden last, once the v side has been fully set up.
        createFAFv.Visible = False


    End Sub
#End Region
End Class
