''' <summary>
''' Game setup. Panel1 picks the visitor and home team files (into vraw and hraw) and the coaches;
''' NEXT shows the options (Panel2) and the rosters (Panel3), where a double-clicked name is struck
''' out as unavailable; PLAY saves the options to My.Settings and opens InGame, whose load reads
''' this form's labels, grids and boxes.
''' </summary>
Public Class TeamSelect

    Private Sub TeamSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        voffbutton.Text = My.Settings.visitorOcoach
        vdefbutton.Text = My.Settings.visitorDcoach
        hoffbutton.Text = My.Settings.homeOcoach
        hdefbutton.Text = My.Settings.homeDcoach
        QLengthBOX.SelectedIndex = My.Settings.qLength
        OTlengthBOX.SelectedIndex = My.Settings.otLength
        PXPspeedBOX.SelectedIndex = My.Settings.pxpSpeed
        PATBOX.SelectedIndex = My.Settings.patLength
        KOfromBOX.SelectedIndex = CInt(My.Settings.kickoff)
        InjuryBOX.Text = My.Settings.injuries
        PenaltyBOX.Text = My.Settings.penalties
        SoundBOX.Text = My.Settings.sound
        allowAuds.Text = My.Settings.QBaud
        hcoordinator.Visible = hoffbutton.Text <> hdefbutton.Text
        vcoordinator.Visible = voffbutton.Text <> vdefbutton.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click, Button4.Click
        OpenFileDialog1.Title = "Please Select a Team"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\IAFL\"
        OpenFileDialog1.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then ReadTeam(OpenFileDialog1.FileName, sender Is Button4)
    End Sub

    ''' <summary>
    ''' Reads a team file the way MainMenu does (lines joined, split on commas) into hraw or vraw
    ''' and shows it. Any file that is missing or not ".pelnorix" leaves everything as it was.
    ''' </summary>
    Friend Sub ReadTeam(selectedfile As String, home As Boolean)
        If Not IO.File.Exists(selectedfile) OrElse Not String.Equals(IO.Path.GetExtension(selectedfile), ".pelnorix", StringComparison.OrdinalIgnoreCase) Then
            MsgBox("File Does Not Exist")
            Exit Sub
        End If
        Dim raw() As String = IO.File.ReadAllText(selectedfile).Replace(vbCr, "").Replace(vbLf, "").Split(","c)
        Dim dir As String = IO.Path.GetDirectoryName(selectedfile)
        Dim s As String = If(home, "h", "v")
        ' Home shows its home colours (13-18) and home helmet (26), visitors the road ones (7-12, 25).
        Dim nameLabel As Label = If(home, Label4, Label3)
        nameLabel.Text = raw(0)
        nameLabel.BackColor = RGBat(raw, 1)
        nameLabel.ForeColor = RGBat(raw, 4)
        For Each st In {"poSTAR", "roSTAR", "pdSTAR", "rdSTAR"}
            Panel1.Controls(s + st).BackColor = RGBat(raw, If(home, 13, 7))
            Panel1.Controls(s + st).ForeColor = RGBat(raw, If(home, 16, 10))
        Next
        Panel1.Controls(If(home, "haccent", "vAccent")).BackColor = RGBat(raw, 466)
        CType(Panel1.Controls(If(home, "PictureBox2", "PictureBox1")), PictureBox).Image = Helmet(raw, If(home, 26, 25), dir)
        Dim k As Integer = Array.IndexOf({"-2", "-1", "0", "1"}, raw(407))
        Panel1.Controls(s + "offensebox").Text = If(k < 0, "Run Heavy", New String() {"Pass Heavy", "Slight Pass", "Balanced", "Slight Run"}(k))
        Panel1.Controls(s + "defensebox").Text = raw(408) + " / " + raw(409) + " blitz"
        ' Grid columns: -1 is the depth number, any other value is the offset in the player's
        ' fields (0 the name, 1 the rating that InGame reads beside it).
        FillGrid(Panel3.Controls(s + "QBData"), raw, 28, 8, 4, {-1, 0, 1}, "#,QB,Pass")
        FillGrid(Panel3.Controls(s + "RBData"), raw, 60, 11, 5, {-1, 5, 7, 8, 0, 1}, "#,Rec,KR,PR,RB,Run")
        FillGrid(Panel3.Controls(s + "WRdata"), raw, 115, 11, 8, {-1, 5, 7, 8, 0, 1}, "#,Rec,KR,PR,WR,Run")
        FillGrid(Panel3.Controls(s + "OLdata"), raw, 469, 5, 8, {-1, 0, 1}, "#,OL,Run")
        FillGrid(Panel3.Controls(s + "Kdata"), raw, 223, 9, 5, {-1, 2, 3, 0, 1}, "#,Short,Mid,K,Punt")
        FillGrid(Panel3.Controls(s + "KRdata"), raw, 203, 5, 4, {-1, 2, 0, 1}, "#,PR,KR,KR")
        FillGrid(Panel3.Controls(s + "DLdata"), raw, 364, 7, 6, {-1, 0, 1}, "#,DL,Pass")
        FillGrid(Panel3.Controls(s + "LBdata"), raw, 322, 7, 6, {-1, 0, 1}, "#,LB,Pass")
        FillGrid(Panel3.Controls(s + "DBdata"), raw, 268, 9, 6, {-1, 5, 6, 0, 1}, "#,KR,PR,DB,Pass")
        If home Then
            hraw = raw
            cityname1.Text = raw(434)
            Stadiumname1.Text = raw(435)
            ' Field 438 is "1000" for a dome and 2000 + January for a retractable roof. Outside,
            ' this month's rainfall average times ten is the percent chance of rain (snow below 31).
            Dim m As Integer = Now.Month - 1
            dome = raw(438) = "1000"
            rdome = Not dome AndAlso CInt(raw(438)) > 2000
            If dome Then
                weathernumber = 0
                temperature = 72
                weatherbox1.Image = My.Resources.DOME
            Else
                temperature = CInt(raw(438 + m)) - If(rdome And m = 0, 2000, 0)
                weathernumber = 1
                weatherbox1.Image = My.Resources.DCLEAR
                If Dice.Next(1, 101) <= Val(raw(450 + m)) * 10 Then
                    weathernumber = If(temperature < 31, 5, 4)
                    weatherbox1.Image = If(temperature < 31, My.Resources.DLSNOW, My.Resources.DLRAIN)
                End If
            End If
        Else
            vraw = raw
        End If
        Button7.Enabled = Label3.Text <> "" And Label4.Text <> ""
    End Sub

    Private Function RGBat(raw() As String, i As Integer) As Color
        Return Color.FromArgb(CInt(raw(i)), CInt(raw(i + 1)), CInt(raw(i + 2)))
    End Function

    ''' <summary>
    ''' A stored "My.Resources.X" names a resource, "flip" mirrors the team's other helmet, and any
    ''' other text is a file beside the team file (the template when it is missing).
    ''' </summary>
    Private Function Helmet(raw() As String, i As Integer, dir As String) As Image
        If raw(i) = "flip" Then
            Helmet = Helmet(raw, 51 - i, dir)
            If Helmet IsNot Nothing Then Helmet.RotateFlip(RotateFlipType.RotateNoneFlipX)
        ElseIf raw(i).StartsWith("My.R") Then
            Helmet = CType(My.Resources.ResourceManager.GetObject(raw(i).Remove(0, 13)), Image)
        ElseIf IO.File.Exists(dir + "\" + raw(i)) Then
            Helmet = Image.FromFile(dir + "\" + raw(i))
        Else
            Helmet = If(i = 25, My.Resources.VISITORtemplate, My.Resources.HOMEtemplate)
        End If
    End Function

    Private Sub FillGrid(g As DataGridView, raw() As String, first As Integer, size As Integer, count As Integer, fields() As Integer, heads As String)
        g.Rows.Clear()
        g.ColumnCount = fields.Length
        For c = 0 To fields.Length - 1
            g.Columns(c).HeaderText = heads.Split(","c)(c)
        Next
        For n = 0 To count - 1
            g.Rows.Add()
            For c = 0 To fields.Length - 1
                g(c, n).Value = If(fields(c) < 0, CStr(n + 1), raw(first + n * size + fields(c)))
            Next
            ' InGame reads the name cell's own font, so every one is set here.
            g(Array.IndexOf(fields, 0), n).Style.Font = New Font(g.Font, FontStyle.Regular)
        Next
    End Sub

    ''' <summary>
    ''' Double-clicking a player's name strikes it out (unavailable, treated as injured by InGame)
    ''' or restores it.
    ''' </summary>
    Private Sub Roster_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles vQBData.CellDoubleClick, vRBData.CellDoubleClick, vWRdata.CellDoubleClick, vOLdata.CellDoubleClick, vKdata.CellDoubleClick, vKRdata.CellDoubleClick, vDLdata.CellDoubleClick, vLBdata.CellDoubleClick, vDBdata.CellDoubleClick, hQBdata.CellDoubleClick, hRBdata.CellDoubleClick, hWRdata.CellDoubleClick, hOLdata.CellDoubleClick, hKdata.CellDoubleClick, hKRdata.CellDoubleClick, hDLdata.CellDoubleClick, hLBdata.CellDoubleClick, hDBdata.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim cell As DataGridViewCell = CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex)
        If cell.Style.Font Is Nothing Then Exit Sub
        cell.Style.Font = New Font(cell.Style.Font, If(cell.Style.Font.Style = FontStyle.Strikeout, FontStyle.Regular, FontStyle.Strikeout))
    End Sub

    Private Sub Coach_Click(sender As Object, e As EventArgs) Handles voffbutton.Click, vdefbutton.Click, hoffbutton.Click, hdefbutton.Click
        sender.Text = If(sender.Text = "HUMAN", "CPU", "HUMAN")
        hcoordinator.Visible = hoffbutton.Text <> hdefbutton.Text
        vcoordinator.Visible = voffbutton.Text <> vdefbutton.Text
    End Sub

    Private Sub OnOff_Click(sender As Object, e As EventArgs) Handles PenaltyBOX.Click, InjuryBOX.Click, SoundBOX.Click, allowAuds.Click
        sender.Text = If(sender.Text = "ON", "OFF", "ON")
    End Sub

    ''' <summary>
    ''' NEXT is enabled only once both teams are read.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Button7.Visible = False
        Button2.Visible = True
    End Sub

    ''' <summary>
    ''' Saves the options, sets who controls each unit and the quarter length, then hands over to
    ''' InGame, whose load builds the match from this form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Settings.visitorOcoach = voffbutton.Text
        My.Settings.visitorDcoach = vdefbutton.Text
        My.Settings.homeOcoach = hoffbutton.Text
        My.Settings.homeDcoach = hdefbutton.Text
        My.Settings.qLength = QLengthBOX.SelectedIndex
        My.Settings.otLength = OTlengthBOX.SelectedIndex
        My.Settings.pxpSpeed = PXPspeedBOX.SelectedIndex
        My.Settings.patLength = PATBOX.SelectedIndex
        My.Settings.kickoff = CStr(KOfromBOX.SelectedIndex)
        My.Settings.injuries = InjuryBOX.Text
        My.Settings.penalties = PenaltyBOX.Text
        My.Settings.sound = SoundBOX.Text
        My.Settings.QBaud = allowAuds.Text
        My.Settings.Save()
        ' The same flags as InGame's coach buttons: a human defense also takes special teams, and
        ' either human unit takes the kickoffs.
        vocontrol = voffbutton.Text = "HUMAN"
        vdcontrol = vdefbutton.Text = "HUMAN"
        vstcontrol = vdcontrol
        vkickoffcontrol = vocontrol Or vdcontrol
        hocontrol = hoffbutton.Text = "HUMAN"
        hdcontrol = hdefbutton.Text = "HUMAN"
        hstcontrol = hdcontrol
        hkickoffcontrol = hocontrol Or hdcontrol
        QLength = CInt(QLengthBOX.Text.Split(":"c)(0))
        Me.Hide()
        InGame.Show()
        ' InGame's load copies the STAR labels; the team ratings are worked out by InGame itself.
        InGame.RecalculateDefenses()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MainMenu.Show()
        Me.Hide()
    End Sub
End Class
