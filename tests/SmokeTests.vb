<Collection("forms")>
Public Class SmokeTests
    <Fact>
    Public Sub DialogProbe()
        Dim p = Path.Combine(Path.GetTempPath(), "probe.pelnorix")
        File.WriteAllText(p, "x")
        Dialogs.Answer(p)
        Dim d As New SaveFileDialog()
        Assert.Equal(DialogResult.OK, d.ShowDialog())
        Assert.Equal(p, d.FileName)
        Dialogs.Answer()
        MsgBox("hello there")
        Assert.Contains("hello there", Dialogs.Messages(0))
    End Sub
End Class
