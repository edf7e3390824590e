''' <summary>
''' Checks the string-typed vehicle log. The table numbers entries through sid in the order they
''' were added. An out time may be absent from the start, or cleared later with SetouttimeNull.
''' </summary>
Public Class VehicleLogTests
    <Fact>
    Public Sub RecordsEntriesAndExitsInOrderNumberedByTheTable()
        Dim ds As parkingDataSet1 = Sample.Filled()
        ' A third entry reusing card C1 is accepted and gets sid 2.
        ds.vehiclelog.AddvehiclelogRow("C1", "Asha Rao", "19:00", "19:45", "2026-12-15")

        Dim seen As New List(Of String)
        For Each entry As parkingDataSet1.vehiclelogRow In ds.vehiclelog
            ' Times and dates are strings here, so they are compared exactly as they were stored.
            seen.Add(entry.sid & " " & entry.cardno & " " & entry.name & " " & entry.intime & " " & entry.logdate)
        Next
        Assert.Equal({"0 C1 Asha Rao 08:30 2026-12-15", "1 C2 Visitor 09:05 2026-12-15", "2 C1 Asha Rao 19:00 2026-12-15"}, seen)
        Assert.Equal("18:10", ds.vehiclelog(0).outtime)
    End Sub

    <Fact>
    Public Sub VehicleStillInsideHasNoOutTime()
        Dim ds As parkingDataSet1 = Sample.Filled()

        Assert.True(ds.vehiclelog(1).IsouttimeNull())
        Assert.Throws(Of StrongTypingException)(Function() ds.vehiclelog(1).outtime)
        Assert.False(ds.vehiclelog(0).IsouttimeNull())
        ' Clearing an out time that was set makes IsouttimeNull true.
        ds.vehiclelog(0).SetouttimeNull()
        Assert.True(ds.vehiclelog(0).IsouttimeNull())
    End Sub
End Class
