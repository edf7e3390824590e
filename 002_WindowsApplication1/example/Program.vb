' Example: fills a parkingDataSet1, finds a login and a vehicle, and writes the DataSet as XML.
Module Program
    Sub Main()
        Dim ds As New parkingDataSet1()
        ds.login.AddloginRow("admin", "secret")

        ' Positional arguments follow the column order, with imgt and amount after accountno.
        ds.VehicleDetails.AddVehicleDetailsRow("V1", "Asha Rao", "KA-01-1234", "CH778", #1/15/2019#, #12/31/2026#, "M100", "9800012345", "AC-42", "car.png", 250)
        Dim bare As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.NewVehicleDetailsRow()
        bare.id = "V2"
        bare.vehicleno = "KA-02-9999"
        ds.VehicleDetails.AddVehicleDetailsRow(bare)

        ' The first argument is the card number, and times and dates are plain strings. sid is not
        ' passed because the table numbers rows itself, here 0 and then 1.
        Dim first As parkingDataSet1.vehiclelogRow = ds.vehiclelog.AddvehiclelogRow("C1", "Asha Rao", "08:30", "18:10", "2026-12-15")
        ' Nothing for the string out time leaves it null, so no SetouttimeNull call is needed.
        Dim inside As parkingDataSet1.vehiclelogRow = ds.vehiclelog.AddvehiclelogRow("C2", "Visitor", "09:05", Nothing, "2026-12-15")
        Console.WriteLine("Log entries numbered {0} and {1}", first.sid, inside.sid)

        Dim user As parkingDataSet1.loginRow = ds.login.FindBynm("admin")
        Console.WriteLine("Login found: {0}", user.nm)
        Dim vehicle As parkingDataSet1.VehicleDetailsRow = ds.VehicleDetails.FindByid("V1")
        ' A typed getter on a null column would throw, so V1 is used because it has every column
        ' filled.
        Console.WriteLine("Vehicle found: {0} {1}, owner {2}, image {3}, amount {4}", vehicle.id, vehicle.vehicleno, vehicle.Name, vehicle.imgt, vehicle.amount)

        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
