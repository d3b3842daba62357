' Handles two jobs for the team editor form: keeping the KR and PR starter boxes valid when the
' fourth KR name is edited, and loading a saved team from a comma-separated file. The rename
' handler passes the old name and the four starter boxes to FollowRename, clears any starter that
' no longer matches a listed player name, and then recalculates ratings. Loading reads the chosen
' file into one string, splits it into the shared hraw array, and re-runs the form's load handler
' after hraw is assigned, then switches to the first tab. Option Strict Off permits implicit
' narrowing and late binding throughout.
Option Strict Off
Imports System.IO

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TabPage1 is the tab that the load handler below brings to the front once a team file has
    ''' been read.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

    Private Sub KR4name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KR4name.TextChanged
        ' Runs before the checks below, so whatever it changes in the four starter boxes is what
        ' those checks see.
        FollowRename(namePrev, KR4name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' A starter is reset only when its text equals none of the RB, WR, DB and KR name boxes.
        ' The comparisons are exact, and And evaluates every one of them without short-circuiting.
        ' A starter already showing "(none)" is set to "(none)" again, and an empty starter is
        ' kept whenever any name box is empty.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text _
            And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text _
            And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text _
            And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text _
            And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text _
            And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text _
            And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text _
            And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text _
            And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text _
            And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then

            KRstarter1.Text = "(none)"
        End If

        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text _
            And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text _
            And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text _
            And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text _
            And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text _
            And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text _
            And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text _
            And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text _
            And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text _
            And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then

            KRstarter2.Text = "(none)"
        End If

        ' The PR starters are checked against the same RB, WR, DB and KR names, with no separate
        ' PR name list.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text _
            And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text _
            And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text _
            And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text _
            And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text _
            And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text _
            And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text _
            And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text _
            And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text _
            And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then

            PRstarter1.Text = "(none)"
        End If

        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text _
            And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text _
            And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text _
            And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text _
            And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text _
            And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text _
            And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text _
            And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text _
            And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text _
            And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then

            PRstarter2.Text = "(none)"
        End If

        ' Ratings are recalculated after the starters are settled, so they reflect any starter
        ' that was cleared to "(none)".
        CalcRatings()

    End Sub
    ' LINKS
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passes a fixed web address to Process.Start and reads nothing back from the started
        ' process.
        System.Diagnostics.Process.Start("https://www.weatherbase.com")
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''



    ' LOAD TEAM
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim fileReader As String = ""

        OpenFileDialog2.Title = "Please Select a Team"
        ' Clearing the name first means a cancelled dialog leaves FileName empty, so File.Exists
        ' below is false and nothing loads. The ShowDialog result itself is not checked.
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = "C:\IAFL\"
        OpenFileDialog2.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"
        OpenFileDialog2.ShowDialog()
        Dim selectedfile As String = OpenFileDialog2.FileName 'Filename
        If File.Exists(selectedfile) Then
            Dim extension As String
            extension = Path.GetExtension(selectedfile)

            ' The match ignores case, so a file ending in ".PELNORIX" loads too.
            If String.Equals(extension, ".pelnorix", StringComparison.OrdinalIgnoreCase) Then

                Dim objReader As New System.IO.StreamReader(selectedfile)
                If System.IO.File.Exists(selectedfile) Then
                    Do While objReader.Peek() <> -1
                        ' ReadLine drops the line break and nothing is put in its place, so a line
                        ' that does not end with a comma merges with the next one. For example,
                        ' lines "A,B" and "C" give "A,BC", which splits into A and BC.
                        fileReader = fileReader & objReader.ReadLine()

                    Loop
                    objReader.Close()
                Else
                    MsgBox("File Does Not Exist", MsgBoxStyle.OkOnly)
                End If


                Dim fReader As String = fileReader
                ' hraw gets one entry per comma-separated field, with spaces kept. An empty file
                ' gives a single empty entry, and a trailing comma gives a trailing empty entry.
                hraw = fileReader.Split(CChar(","))

                Dim I As Integer
                For I = 0 To UBound(hraw)
                Next I ' get data set

                ' Copies the chosen path into MainMenu's own dialog, so that form's dialog holds
                ' the path of the team just loaded.
                MainMenu.OpenFileDialog2.FileName = OpenFileDialog2.FileName

                ' The load handler is called with no sender or event args, after hraw has been
                ' assigned, so any fields it takes from hraw come from this file.
                Teameditor_Load(Nothing, Nothing)

                ' Brings the first tab to the front once the reload is done.
                TabControl1.SelectedTab = TabPage1
            Else
            End If
        End If

    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

End Class
