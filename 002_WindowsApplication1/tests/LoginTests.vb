Public Class LoginTests
    <Fact>
    Public Sub Smoke()
        Dim ds As New parkingDataSet1()
        ds.login.AddloginRow("admin", "secret")
        Assert.Equal("secret", ds.login.FindBynm("admin").pass)
    End Sub
End Class
