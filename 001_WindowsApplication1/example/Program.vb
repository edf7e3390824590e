' Example: fills a parkingDataSet, finds a login and a vehicle, and writes the DataSet as XML.
Module Program
    Sub Main()
        Dim ds As New parkingDataSet()
        ds.login.AddloginRow("admin", "secret")

        ds.VehicleDetails.AddVehicleDetailsRow("V1", "Asha Rao", "KA-01-1234", "CH778", #1/15/2019#, #12/31/2026#, "M100", "9800012345", "AC-42")
        ' NewVehicleDetailsRow only creates a detached row; it joins the table when passed to
        ' AddVehicleDetailsRow below, and only id and vehicleno are set.
        Dim bare As parkingDataSet.VehicleDetailsRow = ds.VehicleDetails.NewVehicleDetailsRow()
        bare.id = "V2"
        bare.vehicleno = "KA-02-9999"
        ds.VehicleDetails.AddVehicleDetailsRow(bare)

        ds.vehiclelog.AddvehiclelogRow("V1", "Asha Rao", #12/15/2026 8:30:00 AM#, #12/15/2026 6:10:00 PM#, #12/15/2026#)
        ' Nothing for a Date argument becomes Date.MinValue, so SetouttimeNull replaces it with
        ' DBNull.
        Dim inside As parkingDataSet.vehiclelogRow = ds.vehiclelog.AddvehiclelogRow("V2", "Visitor", #12/15/2026 9:05:00 AM#, Nothing, #12/15/2026#)
        inside.SetouttimeNull()

        ' Looks up the row added above by its key value.
        Dim user As parkingDataSet.loginRow = ds.login.FindBynm("admin")
        Console.WriteLine("Login found: {0}", user.nm)
        Dim vehicle As parkingDataSet.VehicleDetailsRow = ds.VehicleDetails.FindByid("V1")
        Console.WriteLine("Vehicle found: {0} {1}, owner {2}, member until {3:yyyy-MM-dd}", vehicle.id, vehicle.vehicleno, vehicle.Name, vehicle.memberExpDate)

        ' WriteSchema puts the inline XSD before the rows, so the XML keeps column types when read
        ' back.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
