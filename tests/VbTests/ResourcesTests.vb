Public Class ResourcesTests
    <Fact>
    Public Sub Placeholder()
        Assert.True(True)
    End Sub
End Class
