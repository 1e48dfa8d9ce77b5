''' <summary>
''' The sales enquiries made on one stock vehicle, opened from the vehicle record's Enquiries button.
''' Read from the server program WIN.VEHICLE.ENQUIRIES.MADE with the stock number; the list is
''' for reading only.
''' </summary>
Partial Public Class frmVehicleEnquiriesMade

    Private ReadOnly _stockNo As String

    Public Sub New(ByVal stockNo As String)
        InitializeComponent()
        _stockNo = stockNo
    End Sub

    Private Async Sub frmVehicleEnquiriesMade_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _stockNo
        dms.PleaseWait()
        Try
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLE.ENQUIRIES.MADE", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleEnquiriesMade.frmVehicleEnquiriesMade_Shown Error :" & ex.Message, Nothing)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

End Class
