' Form that stores an order number and stock number in an args record when built, then on load
' passes that record to WIN.FORD.VISTA.DETAILS and keeps the result as VistaRec. A button opens
' the stock number in a vehicle component loaded by name. Errors are written to diagnostics
' instead of being raised.
Imports DmsObjects

Public Class frmFordVistaEnquiry : Inherits TalvoTia.frmDmsBase

    Public Sub New(orderNo As String, stockNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Field 1 holds the order number and field 2 the stock number; the record must exist
        ' before Load fires, because the load handler sends it.
        dms.CreateRecordOnly("args")
        dms.data("args", 1, 0, 0) = orderNo
        dms.data("args", 2, 0, 0) = stockNo

    End Sub

    Private Sub frmFordVistaEnquiry_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("VistaRec")
            ' The whole args record is sent; the returned record replaces the empty VistaRec
            ' created just above.
            dms.record("VistaRec") = dms.CallProg("WIN.FORD.VISTA.DETAILS", dms.record("args"))
        Catch ex As Exception
            WriteDiagnostics("frmFordVistaEnquiry.frmFordVistaEnquiry_Load() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub GotoStockNo_Click(sender As Object, e As EventArgs) Handles GotoStockNo.Click
        Try

            Dim dmsFunctions As New Functions
            ' The component is held as Object, so ShowVehicle is resolved at run time and any
            ' failure lands in the catch below.
            Dim objVC As Object = Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle", Nothing)

            objVC.ShowVehicle(dms.data("args", 2, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmFordVistaEnquiry_GotoStockNo_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DmsLabel5_Click(sender As Object, e As EventArgs) Handles DmsLabel5.Click

    End Sub

    Private Sub DmsLabel14_Click(sender As Object, e As EventArgs) Handles DmsLabel14.Click

    End Sub

    Private Sub LabelStatus_Click(sender As Object, e As EventArgs) Handles LabelStatus.Click

    End Sub
End Class
