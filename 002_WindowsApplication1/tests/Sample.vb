' Builds the DataSet that several tests start from: one login, one vehicle, two log entries.
Module Sample
    Public Function Filled() As parkingDataSet1
        Dim ds As New parkingDataSet1()
        ds.login.AddloginRow("admin", "secret")
        ds.VehicleDetails.AddVehicleDetailsRow("V1", "Asha Rao", "KA-01-1234", "CH778", #1/15/2019#, #12/31/2026#, "M100", "9800012345", "AC-42", "car.png", 250)
        ds.vehiclelog.AddvehiclelogRow("C1", "Asha Rao", "08:30", "18:10", "2026-12-15")
        ds.vehiclelog.AddvehiclelogRow("C2", "Visitor", "09:05", Nothing, "2026-12-15")
        Return ds
    End Function
End Module
