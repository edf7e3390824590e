Imports System.Xml.Schema

''' <summary>
''' Checks the schema side of the typed DataSet: cloning, and the XML schemas it hands to an
''' XmlSchemaSet.
''' </summary>
Public Class SchemaTests
    <Fact>
    Public Sub CloneKeepsTheTypedSchemaWithoutRows()
        Dim ds As parkingDataSet = Sample.Filled()
        ' Set to a mode other than the default IncludeSchema, so the clone can be seen to carry it
        ' over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' Clone copies structure only, so the copy is typed but holds no rows.
        Dim copy As parkingDataSet = Assert.IsType(Of parkingDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Assert.Equal({0, 0, 0}, {copy.login.Count, copy.VehicleDetails.Count, copy.vehiclelog.Count})
        ' Each typed column property must be the same object the Columns collection returns. This
        ' shows the clone's typed fields point at its own columns.
        Assert.Same(copy.Tables("login").Columns("pass"), copy.login.passColumn)
        Assert.Same(copy.Tables("VehicleDetails").Columns("accountno"), copy.VehicleDetails.accountnoColumn)
        Assert.Same(copy.Tables("vehiclelog").Columns("logdate"), copy.vehiclelog.logdateColumn)
    End Sub

    <Fact>
    Public Sub TableCloneGivesTheTypedTable()
        Dim ds As parkingDataSet = Sample.Filled()

        Dim login As parkingDataSet.loginDataTable = Assert.IsType(Of parkingDataSet.loginDataTable)(ds.login.Clone())
        Dim vehicles As parkingDataSet.VehicleDetailsDataTable = Assert.IsType(Of parkingDataSet.VehicleDetailsDataTable)(ds.VehicleDetails.Clone())
        Dim log As parkingDataSet.vehiclelogDataTable = Assert.IsType(Of parkingDataSet.vehiclelogDataTable)(ds.vehiclelog.Clone())
        Assert.Equal("gate", login.AddloginRow("guard", "gate").pass)
        Assert.Same(vehicles.Columns("Name"), vehicles.NameColumn)
        Assert.Same(log.Columns("outtime"), log.outtimeColumn)
    End Sub

    <Fact>
    Public Sub TypedDataSetSchemaIsAddedOnce()
        Dim schemas As New XmlSchemaSet()
        Dim ns As String = New parkingDataSet().Namespace

        ' Called twice on one set: the second call must find the namespace already present and add
        ' no second schema.
        parkingDataSet.GetTypedDataSetSchema(schemas)
        Dim type As XmlSchemaComplexType = parkingDataSet.GetTypedDataSetSchema(schemas)

        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains(ns))
        ' The returned complex type holds a sequence whose first item is an xs:any for the
        ' DataSet's namespace.
        Dim any As XmlSchemaAny = CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny)
        Assert.Equal(ns, any.Namespace)
    End Sub

    ''' <summary>
    ''' Returns the fixed value of the tableTypeName attribute, or Nothing when the type has no such
    ''' attribute.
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

        Assert.Equal("loginDataTable", TableTypeName(parkingDataSet.loginDataTable.GetTypedTableSchema(schemas)))
        Assert.Equal("VehicleDetailsDataTable", TableTypeName(parkingDataSet.VehicleDetailsDataTable.GetTypedTableSchema(schemas)))
        Assert.Equal("vehiclelogDataTable", TableTypeName(parkingDataSet.vehiclelogDataTable.GetTypedTableSchema(schemas)))
        ' All three table schemas share the DataSet's namespace, so the set still holds one
        ' schema.
        Assert.Equal(1, schemas.Count)
    End Sub
End Class
