' Builds the DataSet that several tests start from: one login, one vehicle, two log entries.
Module Sample
    Public Function Filled() As parkingDataSet
        Dim ds As New parkingDataSet()
        ds.login.AddloginRow("admin", "secret")
        ds.VehicleDetails.AddVehicleDetailsRow("V1", "Asha Rao", "KA-01-1234", "CH778", #1/15/2019#, #12/31/2026#, "M100", "9800012345", "AC-42")
        ds.vehiclelog.AddvehiclelogRow("V1", "Asha Rao", #12/15/2026 8:30:00 AM#, #12/15/2026 6:10:00 PM#, #12/15/2026#)
        ds.vehiclelog.AddvehiclelogRow("V2", "Visitor", #12/15/2026 9:05:00 AM#, Nothing, #12/15/2026#).SetouttimeNull()
        Return ds
    End Function
End Module
