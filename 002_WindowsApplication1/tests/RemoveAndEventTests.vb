''' <summary>
''' Checks that the typed Remove methods empty each table of the chosen rows, and that every table's
''' typed row events fire in sequence with the affected row and its DataRowAction. The event test
''' funnels each event through Record into seen and compares the full sequence once all steps are
''' done.
''' </summary>
Public Class RemoveAndEventTests
    <Fact>
    Public Sub RemoveTakesTheRowOut()
        Dim ds As parkingDataSet1 = Sample.Filled()

        ds.login.RemoveloginRow(ds.login.FindBynm("admin"))
        ds.VehicleDetails.RemoveVehicleDetailsRow(ds.VehicleDetails.FindByid("V1"))
        ' Kept before removing row 0, so the final assert can show the second log entry moved up
        ' to index 0.
        Dim left As parkingDataSet1.vehiclelogRow = ds.vehiclelog(1)
        ds.vehiclelog.RemovevehiclelogRow(ds.vehiclelog(0))

        Assert.Null(ds.login.FindBynm("admin"))
        Assert.Null(ds.VehicleDetails.FindByid("V1"))
        Assert.Equal({0, 0, 1}, {ds.login.Count, ds.VehicleDetails.Count, ds.vehiclelog.Count})
        Assert.Same(left, ds.vehiclelog(0))
    End Sub

    ''' <summary>
    ''' xUnit makes a fresh instance of the class per test, so this list is empty at the start of
    ''' each test.
    ''' </summary>
    Private ReadOnly seen As New List(Of String)

    ''' <summary>
    ''' Appends a line like "vehiclelog Deleted Delete". The suffix appears only when the event
    ''' carried some other row, and it would break the equality check at the end.
    ''' </summary>
    Private Sub Record(table As String, kind As String, row As DataRow, action As DataRowAction, expected As DataRow)
        seen.Add(table & " " & kind & " " & action.ToString() & If(row Is expected, "", " (other row)"))
    End Sub

    <Fact>
    Public Sub TypedEventsCarryTheRowAndItsAction()
        Dim ds As New parkingDataSet1()
        Dim login As parkingDataSet1.loginRow = ds.login.NewloginRow()
        login.nm = "admin"
        Dim vehicle As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.NewVehicleDetailsRow()
        vehicle.id = "V1"
        Dim entry As parkingDataSet1.vehiclelogRow = ds.vehiclelog.NewvehiclelogRow()
        ' Values set before these handlers are attached are not recorded; only the add, change and
        ' delete steps that follow are.
        AddHandler ds.login.loginRowChanging, Sub(s, e) Record("login", "Changing", e.Row, e.Action, login)
        AddHandler ds.login.loginRowChanged, Sub(s, e) Record("login", "Changed", e.Row, e.Action, login)
        AddHandler ds.login.loginRowDeleting, Sub(s, e) Record("login", "Deleting", e.Row, e.Action, login)
        AddHandler ds.login.loginRowDeleted, Sub(s, e) Record("login", "Deleted", e.Row, e.Action, login)
        AddHandler ds.VehicleDetails.VehicleDetailsRowChanging, Sub(s, e) Record("VehicleDetails", "Changing", e.Row, e.Action, vehicle)
        AddHandler ds.VehicleDetails.VehicleDetailsRowChanged, Sub(s, e) Record("VehicleDetails", "Changed", e.Row, e.Action, vehicle)
        AddHandler ds.VehicleDetails.VehicleDetailsRowDeleting, Sub(s, e) Record("VehicleDetails", "Deleting", e.Row, e.Action, vehicle)
        AddHandler ds.VehicleDetails.VehicleDetailsRowDeleted, Sub(s, e) Record("VehicleDetails", "Deleted", e.Row, e.Action, vehicle)
        AddHandler ds.vehiclelog.vehiclelogRowChanging, Sub(s, e) Record("vehiclelog", "Changing", e.Row, e.Action, entry)
        AddHandler ds.vehiclelog.vehiclelogRowChanged, Sub(s, e) Record("vehiclelog", "Changed", e.Row, e.Action, entry)
        AddHandler ds.vehiclelog.vehiclelogRowDeleting, Sub(s, e) Record("vehiclelog", "Deleting", e.Row, e.Action, entry)
        AddHandler ds.vehiclelog.vehiclelogRowDeleted, Sub(s, e) Record("vehiclelog", "Deleted", e.Row, e.Action, entry)

        ds.login.AddloginRow(login)
        ' Changing a column on a row that is already in its table raises Changing and Changed with
        ' Action Change.
        login.pass = "secret"
        ' Delete raises the Deleting and Deleted pair with Action Delete.
        login.Delete()
        ds.VehicleDetails.AddVehicleDetailsRow(vehicle)
        vehicle.Name = "Asha Rao"
        vehicle.Delete()
        ds.vehiclelog.AddvehiclelogRow(entry)
        entry.name = "Visitor"
        entry.Delete()

        Dim expected As New List(Of String)
        For Each table In {"login", "VehicleDetails", "vehiclelog"}
            ' For each table the expected order is the add pair, the change pair, then the delete
            ' pair, one pair per step performed on that table.
            For Each kindAndAction In {"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}
                expected.Add(table & " " & kindAndAction)
            Next
        Next
        Assert.Equal(expected, seen)
    End Sub
End Class
