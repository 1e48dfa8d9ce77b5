''' <summary>
''' Shows receipts for one stock number: the constructor stores it in a "Data" record, and the Load
''' handler passes that record to a report call that fills the report control.
''' </summary>
Public Class frmDisplayReceipts

    Sub New(ByVal StockNo As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        ' This must be set before Load runs, because the Load handler sends this record to the
        ' report call.
        dms.data("Data", 1, 0, 0) = CStr(StockNo)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDisplayReceipts.btnClose_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub frmDisplayReceipts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Load returns at this await, so the form can appear before the report is filled;
            ' failures raised after it still reach this Catch.
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.DISPLAY.RECEIPTS", dms.record("Data"), False)
            DmsReport1.AutoSize = True
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDisplayReceipts.Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
