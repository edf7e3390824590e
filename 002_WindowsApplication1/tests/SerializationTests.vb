Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization

''' <summary>
''' Round-trips the sample DataSet through WriteXml and ReadXml, through XmlSerializer and through
''' BinaryFormatter, then checks the typed rows that come back.
''' </summary>
Public Class SerializationTests
    ''' <summary>
    ''' Checks one value per table, the amount, the card numbers in order, the auto-numbered sid
    ''' values 0 and 1, and that the missing out time is still null.
    ''' </summary>
    Private Shared Sub AssertSameRows(copy As parkingDataSet1)
        Assert.Equal("secret", copy.login.FindBynm("admin").pass)
        Assert.Equal(#12/31/2026#, copy.VehicleDetails.FindByid("V1").memberExpDate)
        Assert.Equal(250, copy.VehicleDetails.FindByid("V1").amount)
        Assert.Equal({"C1", "C2"}, {copy.vehiclelog(0).cardno, copy.vehiclelog(1).cardno})
        Assert.Equal({0, 1}, {copy.vehiclelog(0).sid, copy.vehiclelog(1).sid})
        Assert.Equal("08:30", copy.vehiclelog(0).intime)
        Assert.True(copy.vehiclelog(1).IsouttimeNull())
    End Sub

    <Fact>
    Public Sub WriteXmlWithSchemaThenReadXmlGivesTheTypedRowsBack()
        Dim text As New StringWriter()
        ' WriteSchema writes the schema ahead of the rows in the same text.
        Sample.Filled().WriteXml(text, XmlWriteMode.WriteSchema)

        Dim copy As New parkingDataSet1()
        copy.ReadXml(New StringReader(text.ToString()))
        AssertSameRows(copy)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrips(mode As SchemaSerializationMode)
        Dim ds As parkingDataSet1 = Sample.Filled()
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(parkingDataSet1))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)

        AssertSameRows(CType(serializer.Deserialize(New StringReader(text.ToString())), parkingDataSet1))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTrips(mode As SchemaSerializationMode)
        Dim ds As parkingDataSet1 = Sample.Filled()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream; otherwise Deserialize would begin at its end.
        stream.Position = 0

        Dim copy As Object = formatter.Deserialize(stream)
        ' The deserialized object must be the typed class rather than a plain DataSet.
        Assert.IsType(Of parkingDataSet1)(copy)
        AssertSameRows(CType(copy, parkingDataSet1))
    End Sub
End Class
