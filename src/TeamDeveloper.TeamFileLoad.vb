' Lets the user pick a team file, joins all of its lines into one string and splits that string on
' commas into hraw. The chosen path is then copied to MainMenu's dialog. A new TeamDeveloper form
' is shown and this one closes, so hraw and that path are both set before the new form exists.
Imports System.IO

Partial Public Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim filevar As String
        Dim line As String = ""

        filevar = ""

        OpenFileDialog2.Title = ("Please Select a Team")
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = "C:\IAFL\"
        OpenFileDialog2.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"
        ' Cancelling leaves FileName empty, so the File.Exists test below fails and nothing
        ' happens.
        OpenFileDialog2.ShowDialog()

        Dim contentfile As String = OpenFileDialog2.FileName

        If File.Exists(contentfile) Then

            Dim extension As String = Path.GetExtension(contentfile)

            ' This comparison ignores case, so ".PELNORIX" is accepted too.
            If String.Equals(extension, ".pelnorix", StringComparison.OrdinalIgnoreCase) Then

                Dim myFile As System.IO.StreamReader

                myFile = New System.IO.StreamReader(contentfile)

                If File.Exists(contentfile) Then
                    'Read the file 
                    Do While myFile.Peek <> -1 'Something In File Continue
                        line = myFile.ReadLine
                        ' Lines are joined with no separator, so "a,b" followed by "c,d" becomes
                        ' "a,bc,d".
                        filevar += line
                    Loop
                    myFile.Close()
                Else
                    MsgBox("File Does Not Exist")
                End If

                ' Splitting "a,bc,d" gives three fields: a, bc and d.
                hraw = filevar.Split(","c)

                Dim j As Integer
                For j = 0 To UBound(hraw) Step 1

                Next j
                MainMenu.OpenFileDialog2.FileName = OpenFileDialog2.FileName

                Dim changeteam As New TeamDeveloper

                changeteam.Show()
                Me.Close()
            Else
            End If
        End If


    End Sub

End Class
