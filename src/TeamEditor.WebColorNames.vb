' Turns the red, green and blue text boxes for the road and home foreground colours into HTML
' colour strings, storing each result in its shared field and returning it.
Imports System.Media
Imports System.Web

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents roadforeb As TextBox
    Friend WithEvents roadforeg As TextBox
    Friend WithEvents roadforer As TextBox
    Friend WithEvents Homeforeb As TextBox
    Friend WithEvents Homeforeg As TextBox
    Friend WithEvents Homeforer As TextBox

    Private Function GetWebRColorname() As String
        ' CInt fails on non-numeric text, and FromArgb rejects channels outside 0 to 255; for
        ' example, 255, 128, 0 becomes "#FF8000".
        Dim mycolor As Color = Color.FromArgb(CInt(roadforer.Text), CInt(roadforeg.Text), CInt(roadforeb.Text))
        road1editforecolor = System.Drawing.ColorTranslator.ToHtml(mycolor).ToString
        Return road1editforecolor
    End Function
    Private Function GetWebHColorname() As String
        ' Same channel rules as the road version.
        Dim mycolor As Color = Color.FromArgb(CInt(Homeforer.Text), CInt(Homeforeg.Text), CInt(Homeforeb.Text))
        home1editforecolor = System.Drawing.ColorTranslator.ToHtml(mycolor).ToString
        Return home1editforecolor
    End Function

End Class
