''' <summary>
''' Checks the typed VehicleDetails table. The eleven positional values, including imgt and amount,
''' come back through typed properties, and id is required and unique. Name accepts at most 60
''' characters. Every optional column can stay null or be set null, after which its Is...Null method
''' is true and its typed getter throws.
''' </summary>
Public Class VehicleDetailsTests
    <Fact>
    Public Sub RegistersVehicleAndFindsItById()
        Dim ds As parkingDataSet1 = Sample.Filled()

        Dim v As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.FindByid("V1")
        Assert.Equal({"Asha Rao", "KA-01-1234", "CH778", "M100", "9800012345", "AC-42"}, {v.Name, v.vehicleno, v.chasisno, v.modelno, v.phoneno, v.accountno})
        Assert.Equal(#1/15/2019#, v.yearOfReg)
        Assert.Equal(#12/31/2026#, v.memberExpDate)
        Assert.Equal("car.png", v.imgt)
        Assert.Equal(250, v.amount)
    End Sub

    <Fact>
    Public Sub IdIsRequiredAndUnique()
        Dim ds As parkingDataSet1 = Sample.Filled()

        Dim noId As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.NewVehicleDetailsRow()
        noId.Name = "No id"
        ' Only Name is set, so the null id breaks the not-null rule when the row is added.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.VehicleDetails.AddVehicleDetailsRow(noId))
        ' Reusing id V1 clashes with the sample row, so the key throws ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.VehicleDetails.AddVehicleDetailsRow("V1", "Other", "KA-09", "CH9", #1/1/2020#, #1/1/2021#, "M9", "1", "2", "van.png", 90))
        ' The count staying at 1 shows neither failed add left a row in the table.
        Assert.Equal(1, ds.VehicleDetails.Count)
    End Sub

    <Fact>
    Public Sub NameIsLimitedToSixtyCharacters()
        Dim row As parkingDataSet1.VehicleDetailsRow = Sample.Filled().VehicleDetails.FindByid("V1")

        row.Name = New String("x"c, 60)
        ' Sixty characters pass, sixty-one throw ArgumentException, and the earlier 60-character
        ' value survives the failed set.
        Assert.Throws(Of ArgumentException)(Sub() row.Name = New String("x"c, 61))
        Assert.Equal(60, row.Name.Length)
    End Sub

    <Fact>
    Public Sub OptionalColumnsLeftNullAnswerIsNullAndCannotBeRead()
        Dim ds As New parkingDataSet1()
        Dim bare As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.NewVehicleDetailsRow()
        bare.id = "V2"
        ds.VehicleDetails.AddVehicleDetailsRow(bare)

        Assert.True(bare.IsNameNull() AndAlso bare.IsvehiclenoNull() AndAlso bare.IschasisnoNull() AndAlso bare.IsyearOfRegNull() AndAlso
                    bare.IsmemberExpDateNull() AndAlso bare.IsmodelnoNull() AndAlso bare.IsphonenoNull() AndAlso bare.IsaccountnoNull() AndAlso
                    bare.IsimgtNull() AndAlso bare.IsamountNull())
        ' A null column's typed getter throws StrongTypingException rather than returning a value,
        ' numeric amount included.
        Assert.Throws(Of StrongTypingException)(Function() bare.vehicleno)
        Assert.Throws(Of StrongTypingException)(Function() bare.memberExpDate)
        Assert.Throws(Of StrongTypingException)(Function() bare.amount)
    End Sub

    <Fact>
    Public Sub SetNullEmptiesEachOptionalColumn()
        Dim v As parkingDataSet1.VehicleDetailsRow = Sample.Filled().VehicleDetails.FindByid("V1")

        ' Each step nulls one column and checks that the next column in this sequence is still
        ' set, so each Set...Null clears only its own column.
        v.SetNameNull()
        Assert.True(v.IsNameNull() AndAlso Not v.IsvehiclenoNull())
        v.SetvehiclenoNull()
        Assert.True(v.IsvehiclenoNull() AndAlso Not v.IschasisnoNull())
        v.SetchasisnoNull()
        Assert.True(v.IschasisnoNull() AndAlso Not v.IsyearOfRegNull())
        v.SetyearOfRegNull()
        Assert.True(v.IsyearOfRegNull() AndAlso Not v.IsmemberExpDateNull())
        v.SetmemberExpDateNull()
        Assert.True(v.IsmemberExpDateNull() AndAlso Not v.IsmodelnoNull())
        v.SetmodelnoNull()
        Assert.True(v.IsmodelnoNull() AndAlso Not v.IsphonenoNull())
        v.SetphonenoNull()
        Assert.True(v.IsphonenoNull() AndAlso Not v.IsaccountnoNull())
        v.SetaccountnoNull()
        Assert.True(v.IsaccountnoNull() AndAlso Not v.IsimgtNull())
        v.SetimgtNull()
        Assert.True(v.IsimgtNull() AndAlso Not v.IsamountNull())
        v.SetamountNull()
        Assert.True(v.IsamountNull())
        ' The key id is untouched after all ten Set...Null calls.
        Assert.Equal("V1", v.id)
    End Sub
End Class
