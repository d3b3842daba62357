' Main menu form that sends the user to the other screens: each button shows another form and
' hides this one, so the menu stays alive in the background. Two buttons first ask for a .pelnorix
' team file, read it into one string, split it on commas into hraw, then open the team editor or
' team developer form. The intro button shows the default TeamSelect instance and resets its
' panels if Panel2 was left visible. The exit button asks for confirmation, then closes the
' default instances of the other forms before closing this one.
Imports System.IO
Public Class MainMenu
    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Introbutton_Click(sender As Object, e As EventArgs) Handles Introbutton.Click
        Dim Form2 = New InGame()
        ' Uses the Visual Basic default form instance, so the panel changes below apply to the
        ' same TeamSelect window that is shown.
        Call TeamSelect.Show
        ' If Panel2 was left showing, switch TeamSelect back to its Panel1 view with Button7
        ' offered instead of Button2.
        If TeamSelect.Panel2.Visible = True Then
            TeamSelect.Button7.Visible = True
            TeamSelect.Button2.Visible = False
            TeamSelect.Panel3.Visible = False
            TeamSelect.Panel2.Visible = False
            TeamSelect.Panel1.Visible = True
            ' Each coordinator control is shown only when the offense and defense button texts
            ' differ, for the home side here and the visitor side below.
            If TeamSelect.hoffbutton.Text = TeamSelect.hdefbutton.Text Then
                TeamSelect.hcoordinator.Visible = False
            Else
                TeamSelect.hcoordinator.Visible = True
            End If
            If TeamSelect.voffbutton.Text = TeamSelect.vdefbutton.Text Then
                TeamSelect.vcoordinator.Visible = False
            Else
                TeamSelect.vcoordinator.Visible = True
            End If
        End If
        ' Hiding rather than closing keeps the menu form alive so another screen can show it
        ' again.
        Call Me.Hide
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim form3 = New TeamCreator()
        Call form3.Show
        Call Me.Hide
    End Sub


    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim TeamSelect = New TeamSelect()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim form4 = New StadiumEditor()
        Call form4.Show
        Call Me.Hide
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim fileReader As String = ""

        OpenFileDialog2.Title = "Please Select a Team"
        ' Clearing FileName first means a cancelled dialog leaves an empty name, which File.Exists
        ' rejects, so nothing is loaded or opened.
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = "C:\IAFL\"
        OpenFileDialog2.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"
        OpenFileDialog2.ShowDialog()
        Dim selectedfile As String = OpenFileDialog2.FileName

        If IO.File.Exists(selectedfile) Then
            Dim selectedextension As String = Path.GetExtension(selectedfile)

            ' This comparison ignores case, so ".PELNORIX" is accepted too.
            If String.Equals(selectedextension, ".pelnorix", StringComparison.OrdinalIgnoreCase) Then

                Dim objReader As New System.IO.StreamReader(selectedfile)

                If System.IO.File.Exists(selectedfile) = True Then

                    ' ReadLine drops line breaks, so lines are joined with no separator: lines
                    ' "a,b" and "c,d" become "a,bc,d", which splits into "a", "bc" and "d".
                    Do While objReader.Peek() <> -1
                        fileReader = fileReader + objReader.ReadLine()
                    Loop
                    objReader.Close()
                Else
                    MsgBox("File Does Not Exist")
                End If

                ' The comma-split fields are stored in hraw before the editor form is created and
                ' shown.
                hraw = fileReader.Split(","c)

                Dim i As Integer
                For i = 0 To UBound(hraw)
                Next i

                Dim TeamEditor = New TeamEditor()
                Call TeamEditor.Show
                Call Me.Hide
            End If
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Dim fileReader As String = ""

        OpenFileDialog2.Title = "Please Select a Team"
        ' Same empty-name guard as the editor path: Cancel leaves FileName empty and the
        ' File.Exists test below skips everything.
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = "C:\IAFL\"
        OpenFileDialog2.Filter = "PELNORIX Team Files (.pelnorix) | *.pelnorix"
        OpenFileDialog2.ShowDialog()
        Dim selectedfile As String = OpenFileDialog2.FileName

        If IO.File.Exists(selectedfile) Then
            Dim selectedextension As String = Path.GetExtension(selectedfile)

            ' Only files whose extension matches .pelnorix in any letter case are read; other
            ' picked files are ignored silently.
            If String.Equals(selectedextension, ".pelnorix", StringComparison.OrdinalIgnoreCase) Then

                Dim objReader As New System.IO.StreamReader(selectedfile)

                If System.IO.File.Exists(selectedfile) = True Then

                    Do While objReader.Peek() <> -1
                        fileReader = fileReader + objReader.ReadLine()
                    Loop
                    objReader.Close()
                Else
                    MsgBox("File Does Not Exist")
                End If

                ' hraw is filled the same way as for the editor, before the developer form is
                ' created and shown.
                hraw = fileReader.Split(","c)

                Dim i As Integer
                For i = 0 To UBound(hraw)
                Next i

                Dim TeamDeveloper = New TeamDeveloper()
                Call TeamDeveloper.Show
                Call Me.Hide
            End If
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim title As String = "PELNORIX Football"
        Dim Result = MsgBox("Are You Sure You Want To Exit?", vbYesNo, title)
        ' On Yes, the default instances of each listed form are closed before this menu closes.
        If Result = vbYes Then
            Call TeamSelect.Close
            Call InGame.Close
            Call TeamEditor.Close
            Call TeamDeveloper.Close
            Call TeamCreator.Close
            Call PlayerTrader.Close
            Call Draftclassmaker.Close
            Call Readme.Close
            Me.Close()
        Else
            ' On No, the menu is shown again and nothing is closed.
            Me.Show()
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim PlayerTrader = New PlayerTrader()
        Call PlayerTrader.Show
        Call Me.Hide
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Readme = New Readme()
        Call Readme.Show
        Call Me.Hide
    End Sub

    Private Sub DraftClassButton_Click(sender As Object, e As EventArgs) Handles DraftClassButton.Click
        Dim Draftclassmaker = New Draftclassmaker()
        Call Draftclassmaker.Show
        Call Me.Hide
    End Sub
End Class
