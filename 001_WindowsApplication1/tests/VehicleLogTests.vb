''' <summary>
''' Checks the date-typed vehicle log. Entries come back in the order they were added. The entry
''' left without an out time reports IsouttimeNull, while reading its outtime throws.
''' </summary>
Public Class VehicleLogTests
    <Fact>
    Public Sub RecordsEntriesAndExitsInOrder()
        Dim ds As parkingDataSet = Sample.Filled()

        Dim seen As New List(Of String)
        For Each entry As parkingDataSet.vehiclelogRow In ds.vehiclelog
            ' Only the hour and minute of intime and the date part of logdate are compared.
            seen.Add(entry.id & " " & entry.name & " " & entry.intime.ToString("HH:mm") & " " & entry.logdate.ToString("yyyy-MM-dd"))
        Next
        Assert.Equal({"V1 Asha Rao 08:30 2026-12-15", "V2 Visitor 09:05 2026-12-15"}, seen)
        Assert.Equal(#12/15/2026 6:10:00 PM#, ds.vehiclelog(0).outtime)
    End Sub

    <Fact>
    Public Sub VehicleStillInsideHasNoOutTime()
        Dim ds As parkingDataSet = Sample.Filled()

        Assert.False(ds.vehiclelog(0).IsouttimeNull())
        Assert.True(ds.vehiclelog(1).IsouttimeNull())
        Assert.Throws(Of StrongTypingException)(Function() ds.vehiclelog(1).outtime)
    End Sub
End Class
