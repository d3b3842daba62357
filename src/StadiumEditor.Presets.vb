' Keeps the list of neutral-site stadium presets stored in stadiums.txt as comma-separated records
' of 28 fields each. The load handler reads the whole file into the shared wraw array and lists
' one city per record. Choosing a preset copies that record into the boxes. LoadFromTeam fills the
' same boxes from the stadium fields of a team file, held in hraw. Button2 appends the boxes back
' as a new record and then reruns the load handler, so wraw and the list stay aligned index for
' index.
Partial Public Class StadiumEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the wind list, then the preset list with the first field (the city) of each
    ''' 28-field stadium in stadiums.txt beside the program, as the Team Editor does.
    ''' </summary>
    Private Sub StadiumEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        windSpeedBox.Items.Clear()
        windSpeedBox.Items.AddRange(New Object() {"Calm", "Windy"})
        presetplacelist.Items.Clear()
        ' The file is read from the program's folder; if it is absent, the StreamReader
        ' constructor throws before the list is filled.
        Dim readBACKTEXT As New System.IO.StreamReader(Application.StartupPath + "\stadiums.txt")
        Dim backtextTEMP As String = ""
        ' Lines are joined with no separator, so records stay apart only because every line ends
        ' in a comma, as Button2 writes them.
        Do While readBACKTEXT.Peek <> -1
            backtextTEMP = backtextTEMP + readBACKTEXT.ReadLine()
        Loop
        readBACKTEXT.Close()
        ' wraw stays on the form so the selection handler can index into it later, which requires
        ' this load to have run first.
        wraw = backtextTEMP.Split(",")
        Dim dd As Integer
        ' With two stored stadiums, the split gives 56 fields plus one empty piece, so UBound is
        ' 56 and dd takes 0, 28 and 56, listing three entries before the removal below.
        For dd = 0 To UBound(wraw) Step 28
            presetplacelist.Items.Add(wraw(dd))
        Next
        ' The last piece is the empty text after the final comma, not a stadium.
        presetplacelist.Items.RemoveAt(presetplacelist.Items.Count - 1)
    End Sub

    ''' <summary>
    ''' Fills the boxes from the chosen stadium's 28 fields: 0 city, 1 stadium, 2 to 13 January to
    ''' December temperature (January also carries the roof: 1000 a dome, 2000 plus the
    ''' temperature a retractable roof), 14 to 25 rainfall, 26 wind, 27 capacity.
    ''' </summary>
    Private Sub presetplacelist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles presetplacelist.SelectedIndexChanged
        If presetplacelist.SelectedIndex > -1 Then
            ' Record n starts at field n*28, so the third preset (index 2) reads its city from
            ' wraw(56) and its capacity from wraw(83).
            Dim i As Integer = presetplacelist.SelectedIndex * 28
            citynameload.Text = wraw(i)
            Stadiumnameload.Text = wraw(i + 1)
            capacityload.Text = wraw(i + 27)
            Dim weather() As TextBox = {JANTedit, FEBTedit, MARTedit, APRTedit, MAYTedit, JUNTedit, JULTedit, AUGTedit, SEPTedit, OCTTedit, NOVTedit, DECTedit, _
                                        JANRedit, FEBRedit, MARRedit, APRRedit, MAYRedit, JUNRedit, JULRedit, AUGRedit, SEPRedit, OCTRedit, NOVRedit, DECRedit}
            Dim m As Integer
            ' The 24 boxes take fields i+2 to i+25 in order, January temperature first and
            ' December rainfall last.
            For m = 0 To 23
                weather(m).Text = wraw(i + 2 + m)
            Next
            ' The raw January field is decoded after the loop because the loop copies the encoded
            ' value: 2075 gives a retractable roof and 75, 1000 gives a dome and 0, and 68 stays
            ' 68 with neither box checked.
            Dim sunk As Integer = CInt(wraw(i + 2))
            isretractable.Checked = sunk > 1000
            isadome.Checked = sunk = 1000
            If sunk > 1000 Then
                JANTedit.Text = sunk - 2000
            ElseIf sunk = 1000 Then
                JANTedit.Text = "0"
            End If
            ' A stored 0 selects Calm, and any other number selects Windy.
            If CInt(wraw(i + 26)) = 0 Then
                windSpeedBox.SelectedIndex = 0
            Else
                windSpeedBox.SelectedIndex = 1
            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.weatherbase.com")
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub LoadFromTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadFromTeam.Click

        Dim AddFile As String = ""
        AddFile = MsgBox("You should only do this if you want to add a team's stadium to the " & _
                         "list of neutral sites available in the game, and you KNOW that it isn't " & _
                         "currently in the list.  Proceed?", MsgBoxStyle.YesNo, "PELNORIX Football")
        If AddFile = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim teamText As String = ""
        OpenFileDialog2.Title = "Please Select a Team"
        ' Clearing the name matters, since a cancelled dialog leaves it blank, File.Exists fails,
        ' and the handler ends without changing anything.
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = "C:\IAFL\"
        OpenFileDialog2.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"

        OpenFileDialog2.ShowDialog()

        Dim selectedfile As String = OpenFileDialog2.FileName

        If System.IO.File.Exists(selectedfile) Then
            Dim testextension As String = System.IO.Path.GetExtension(selectedfile)
            ' This comparison ignores case, so ".PELNORIX" is loaded as well.
            If String.Equals(testextension, ".pelnorix", System.StringComparison.OrdinalIgnoreCase) Then

                Dim objReader As New System.IO.StreamReader(selectedfile)
                If System.IO.File.Exists(selectedfile) = True Then
                    Do While objReader.Peek() <> -1
                        teamText = teamText & objReader.ReadLine()
                    Loop
                    objReader.Close()
                Else
                    MsgBox("File Does Not Exist")
                End If
                ' The team file is one comma-separated record; its stadium data sits at fields 434
                ' to 462, with field 436 not read.
                hraw = teamText.Split(","c)
                'set the appropriate text fields to match what the hraw array has read from
                'the file we just opened.

                Dim x As Integer
                For x = 0 To UBound(hraw)
                Next
                ' This must come before the assignments below, because selecting a preset fires
                ' the selection handler, which would otherwise overwrite them; the list needs at
                ' least one preset for index 0 to exist.
                presetplacelist.SelectedIndex = 0
                citynameload.Text = hraw(434)
                Stadiumnameload.Text = hraw(435)
                capacityload.Text = hraw(437)
                ' A team January value of 2068 shows as 68 with the retractable roof checked, and
                ' 1000 marks a dome.
                If CInt(hraw(438)) > 1500 Then
                    JANTedit.Text = CStr(CInt(hraw(438)) - 2000)
                    isretractable.Checked = True
                    isadome.Checked = False
                ElseIf CInt(hraw(438)) = 1000 Then
                    JANTedit.Text = "0"
                    isretractable.Checked = False
                    isadome.Checked = True
                Else
                    JANTedit.Text = hraw(438)
                    isretractable.Checked = False
                    isadome.Checked = False
                End If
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
                If CInt(hraw(462)) = 0 Then
                    windSpeedBox.SelectedIndex = 0
                Else
                    windSpeedBox.SelectedIndex = 1
                End If

            End If
        End If


    End Sub
    ''' <summary>
    ''' Adds the boxes to stadiums.txt as a new preset, the neutral sites that LoadFromTeam's
    ''' prompt speaks of, in the field order presetplacelist reads, then reloads the list.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A comma in either name would shift every later field of the record and break the
        ' 28-field stride that load and selection rely on.
        If citynameload.Text.Contains(",") Or Stadiumnameload.Text.Contains(",") Then
            MsgBox("The city and stadium names cannot contain a comma.", , "PELNORIX Football")
            Exit Sub
        End If
        Dim jan As String = JANTedit.Text
        ' The dome check is tested first, so it wins if both boxes are checked; a retractable roof
        ' with 72 degrees is stored as 2072.
        If isadome.Checked Then
            jan = "1000"
        ElseIf isretractable.Checked Then
            jan = CStr(2000 + CInt(JANTedit.Text))
        End If
        ' January temperature is left out here because it has already been written as the encoded
        ' jan value, which leaves 23 boxes for the remaining fields.
        Dim weather() As TextBox = {FEBTedit, MARTedit, APRTedit, MAYTedit, JUNTedit, JULTedit, AUGTedit, SEPTedit, OCTTedit, NOVTedit, DECTedit, _
                                    JANRedit, FEBRedit, MARRedit, APRRedit, MAYRedit, JUNRedit, JULRedit, AUGRedit, SEPRedit, OCTRedit, NOVRedit, DECRedit}
        Dim line As String = citynameload.Text & "," & Stadiumnameload.Text & "," & jan
        For Each box In weather
            line = line & "," & box.Text
        Next
        ' The wind field is the selected list index, 0 for Calm and 1 for Windy, and the trailing
        ' comma before the line break keeps this record apart from the next one when the file is
        ' joined again on load.
        System.IO.File.AppendAllText(Application.StartupPath + "\stadiums.txt", line & "," & windSpeedBox.SelectedIndex & "," & capacityload.Text & "," & vbCrLf)
        ' The load handler clears and refills wraw and the list, so the new stadium appears last.
        StadiumEditor_Load(Nothing, Nothing)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The main menu is shown again before this form is disposed, so control returns to it.
        My.Forms.MainMenu.Visible = True
        Me.Dispose()
    End Sub
End Class
