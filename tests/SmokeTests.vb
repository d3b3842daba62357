Public Class SmokeTests
    <Fact>
    Public Sub Module1FieldsAreShared()
        Module1.LN = 3
        Assert.Equal(3, Module1.LN)
    End Sub
End Class
