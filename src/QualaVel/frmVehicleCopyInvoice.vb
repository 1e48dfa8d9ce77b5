Option Explicit On

Imports DorleVo

Public Class frmVehicleCopyInvoice : Inherits TalvoTia.frmDmsBase

    Dim _StockNo As String
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    Public Sub New(ByVal StockNo As String)

        ' Add any initialization after the InitializeComponent() call.
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _StockNo = StockNo
    End Sub


    Private Sub frmVehicleCopyInvoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", DorleVo.EventType.Stock_No, 0, 0, _StockNo)
            ' The list query takes a scratch "tmp" record that holds only the stock number given
            ' to the constructor. The call is asynchronous, so rows may arrive after Load returns.
            rptInvoices.PopulateCallAsync("WIN.VEHICLE.INVOICE.LIST", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleCopyInvoice.frmVehicleCopyInvoice_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptInvoices_RowSelected(ByVal RowNo As Integer) Handles rptInvoices.RowSelected
        Try

            Dim objDmsFunctions As New DmsObjects.Functions()
            ' This shows a viewed copy of the selected row's invoice by its docket number, under
            ' the current user's branch.
            objDmsFunctions.GetDocument("INVOICE", rptInvoices(RowNo, DorleVo.EventType.Invoice_Docket_No), True, CStr(dmsuser.BranchNo), True, 5, 1, True)


        Catch ex As Exception

            ' Failures only go to WriteDiagnostics, and no document is shown.
            Me.WriteDiagnostics("QualaVel.frmVehicleCopyInvoice.rptInvoices_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Try

            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmVehicleCopyInvoice.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
