Imports System.Xml.Schema

''' <summary>
''' Checks the schema side of the typed DataSet: cloning, and the XML schemas it adds to an
''' XmlSchemaSet.
''' </summary>
Public Class SchemaTests
    <Fact>
    Public Sub CloneKeepsTheTypedSchemaWithoutRows()
        Dim ds As parkingDataSet1 = Sample.Filled()
        ' A mode other than the default IncludeSchema, so the test can see that Clone copies it.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' Clone copies the structure without rows, and the copy is still the typed class.
        Dim copy As parkingDataSet1 = Assert.IsType(Of parkingDataSet1)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Assert.Equal({0, 0, 0}, {copy.login.Count, copy.VehicleDetails.Count, copy.vehiclelog.Count})
        ' Each typed column property must be the very column the Columns collection returns by
        ' name, so the clone's typed fields refer to its own columns.
        Assert.Same(copy.Tables("login").Columns("pass"), copy.login.passColumn)
        Assert.Same(copy.Tables("VehicleDetails").Columns("accountno"), copy.VehicleDetails.accountnoColumn)
        Assert.Same(copy.Tables("vehiclelog").Columns("sid"), copy.vehiclelog.sidColumn)
    End Sub

    <Fact>
    Public Sub TableCloneGivesTheTypedTable()
        Dim ds As parkingDataSet1 = Sample.Filled()

        Dim login As parkingDataSet1.loginDataTable = Assert.IsType(Of parkingDataSet1.loginDataTable)(ds.login.Clone())
        Dim vehicles As parkingDataSet1.VehicleDetailsDataTable = Assert.IsType(Of parkingDataSet1.VehicleDetailsDataTable)(ds.VehicleDetails.Clone())
        Dim log As parkingDataSet1.vehiclelogDataTable = Assert.IsType(Of parkingDataSet1.vehiclelogDataTable)(ds.vehiclelog.Clone())
        Assert.Equal("gate", login.AddloginRow("guard", "gate").pass)
        Assert.Same(vehicles.Columns("Name"), vehicles.NameColumn)
        Assert.Same(log.Columns("outtime"), log.outtimeColumn)
    End Sub

    <Fact>
    Public Sub TypedDataSetSchemaIsAddedOnce()
        Dim schemas As New XmlSchemaSet()
        Dim ns As String = New parkingDataSet1().Namespace

        ' The second call on the same set must see the namespace already present and add no second
        ' schema.
        parkingDataSet1.GetTypedDataSetSchema(schemas)
        Dim type As XmlSchemaComplexType = parkingDataSet1.GetTypedDataSetSchema(schemas)

        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains(ns))
        ' The complex type returned holds a sequence whose first item is an xs:any bound to the
        ' DataSet's namespace.
        Dim any As XmlSchemaAny = CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny)
        Assert.Equal(ns, any.Namespace)
    End Sub

    ''' <summary>
    ''' Returns the fixed value of the tableTypeName attribute, or Nothing if the type lacks it.
    ''' </summary>
    Private Shared Function TableTypeName(type As XmlSchemaComplexType) As String
        For Each attribute As XmlSchemaAttribute In type.Attributes
            If attribute.Name = "tableTypeName" Then Return attribute.FixedValue
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub TypedTableSchemaNamesTheTableClass()
        Dim schemas As New XmlSchemaSet()

        Assert.Equal("loginDataTable", TableTypeName(parkingDataSet1.loginDataTable.GetTypedTableSchema(schemas)))
        Assert.Equal("VehicleDetailsDataTable", TableTypeName(parkingDataSet1.VehicleDetailsDataTable.GetTypedTableSchema(schemas)))
        Assert.Equal("vehiclelogDataTable", TableTypeName(parkingDataSet1.vehiclelogDataTable.GetTypedTableSchema(schemas)))
        ' The three table schemas share one namespace, so the set ends with a single schema.
        Assert.Equal(1, schemas.Count)
    End Sub
End Class
