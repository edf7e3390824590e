''' <summary>
''' Checks the typed login table. Values or a built row can be added and found by nm, and an unknown
''' name yields Nothing. Adding a name already present throws ConstraintException and keeps the
''' stored row. A password left null makes IspassNull true and makes the pass getter throw.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub RecordsLoginsAndFindsThemByName()
        Dim ds As New parkingDataSet1()
        ds.login.AddloginRow("admin", "secret")
        Dim guard As parkingDataSet1.loginRow = ds.login.NewloginRow()
        guard.nm = "guard"
        guard.pass = "gate"
        ds.login.AddloginRow(guard)

        Assert.Equal("secret", ds.login.FindBynm("admin").pass)
        ' Assert.Same confirms FindBynm returns the added row object itself.
        Assert.Same(guard, ds.login.FindBynm("guard"))
        Assert.Equal(2, ds.login.Count)
    End Sub

    <Fact>
    Public Sub UnknownNameGivesNothingAndSecondLoginWithSameNameIsRefused()
        Dim ds As New parkingDataSet1()
        ds.login.AddloginRow("admin", "secret")

        Assert.Null(ds.login.FindBynm("nobody"))
        Assert.Throws(Of ConstraintException)(Sub() ds.login.AddloginRow("admin", "other"))
        Assert.Equal("secret", ds.login.FindBynm("admin").pass)
    End Sub

    <Fact>
    Public Sub PasswordLeftNullCannotBeRead()
        Dim ds As New parkingDataSet1()
        Dim row As parkingDataSet1.loginRow = ds.login.AddloginRow("admin", Nothing)

        Assert.True(row.IspassNull())
        Assert.Throws(Of StrongTypingException)(Function() row.pass)
    End Sub
End Class
