Public Class ClientTests
    <Fact>
    Public Sub CreatesTheClientWithTheConfiguredUrl()
        Dim client As New TelvinoInterface()
        Assert.Equal("x", client.Url)
    End Sub
End Class
