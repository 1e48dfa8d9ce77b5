' Fetches vehicle valuations from two sources and writes them into the open appraisal record. The
' CAP path sends the registration and mileage to a server program through temporary records. The
' Glasses path calls a service client instead. Each path stores its figures twice: once as current
' values and once alongside a date. Each path then refreshes its own display routine.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports JalriTo
Imports EvlaTo
Imports PrilaTec
Imports MinoZa
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DmsObjects
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports Plugins.Master.Experian.Glasses

Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    Public Async Function GetCapValuationAsync() As Task
        Dim VehicleRegNumber As String
        Dim MOTNumber As String
        Dim CapValuation As New CapVehicleValuationResult
        ' The registration is uppercased and trimmed before use, so both lookups get the same key
        ' whatever was typed.
        VehicleRegNumber = dms.data("Appraisal", 12, , ).ToUpper.Trim
        MOTNumber = dms.data("Appraisal", 24, , )
        ' Both records are created empty: CapTemp carries the request (position 1 registration,
        ' position 2 Mileage), and CapResult is then replaced by whatever the server program
        ' returns.
        dms.CreateRecordOnly("CapResult")
        dms.CreateRecordOnly("CapTemp")
        dms.data("CapTemp", 1) = VehicleRegNumber
        dms.data("CapTemp", 2) = Mileage
        dms.record("CapResult") = Await dms.CallProgAsync("WIN.VEHICLE.VALUATION", dms.record("CapTemp"))

        ' CDec throws on a value it cannot convert, and because the appraisal writes come after
        ' this point, such a failure leaves the appraisal fields untouched.
        CapValuation = New CapVehicleValuationResult With {
            .Retail = CDec(dms.data("CapResult", 1)),
            .Clean = CDec(dms.data("CapResult", 2)),
            .Average = CDec(dms.data("CapResult", 3)),
            .Below = CDec(dms.data("CapResult", 4))
        }

        ' Attribute 89 holds the current figures, while attribute 221 repeats them after today's
        ' date in position 1.
        dms.data("Appraisal", 89, 1) = CapValuation.Clean
        dms.data("Appraisal", 89, 2) = CapValuation.Average
        dms.data("Appraisal", 89, 3) = CapValuation.Below
        dms.dataDate("Appraisal", 221, 1) = Date.Today.ToString("dd/MM/yyyy")
        dms.data("Appraisal", 221, 2) = CapValuation.Clean
        dms.data("Appraisal", 221, 3) = CapValuation.Average
        dms.data("Appraisal", 221, 4) = CapValuation.Below

        populateCapVal()
    End Function

    Public Async Function GetGlassesValuationAsync() As Task
        Dim VehicleRegNumber As String
        Dim MechanicalMOT As String
        Dim GlassesValuation As GlassesModel
        VehicleRegNumber = dms.data("Appraisal", 12, , ).ToUpper.Trim
        MechanicalMOT = dms.data("Appraisal", 24, , )
        Try
            ' The service constructor receives HpiParam attribute 2, values 1 and 2.
            GlassesValuation = Await New GlassesService(dms.data("HpiParam", 2, 1), dms.data("HpiParam", 2, 2)).GetGlassesValuationAsync(VehicleRegNumber, MechanicalMOT)
            dms.data("Appraisal", 91, 1) = GlassesValuation.GlassesAdjusted
            dms.data("Appraisal", 91, 2) = GlassesValuation.GlassesTrade
            ' This date uses the current culture's short format, unlike the fixed dd/MM/yyyy used
            ' for the CAP date.
            dms.dataDate("Appraisal", 222, 1) = Now.ToShortDateString()
            dms.data("Appraisal", 222, 2) = GlassesValuation.GlassesAdjusted
            dms.data("Appraisal", 222, 3) = GlassesValuation.GlassesTrade
            populateGlassesVal()

        Catch ex As Exception
            ' Any failure is rethrown with the original kept as the inner exception, and fields
            ' written before the failure keep their new values.
            Throw New InvalidOperationException("Failed to get glass values", ex)
        End Try
    End Function

    ''' <summary>
    ''' Each handler only awaits its valuation method, and both pairs of handlers do the same thing.
    ''' </summary>
    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs)
        Await GetCapValuationAsync()
    End Sub

    Private Async Sub DmsButton2_Click(sender As Object, e As EventArgs)
        Await GetGlassesValuationAsync()
    End Sub

    Private Async Sub DmsButton1_Click_1(sender As Object, e As EventArgs)
        Await GetCapValuationAsync()
    End Sub

    Private Async Sub DmsButton2_Click_1(sender As Object, e As EventArgs)
        Await GetGlassesValuationAsync()
    End Sub
End Class
