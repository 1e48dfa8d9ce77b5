''' <summary>
''' Posts a self-billing invoice for one stock number: the constructor seeds a Data record, Shown
''' loads the address, and Print saves it, posts the record, and on success may fetch the invoice
''' document.
''' </summary>
Public Class frmVehicleSelfBillingInvoice

    Private _StockNo As String

    Public Sub New(ByVal StockNo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _StockNo = StockNo

        dms.CreateRecordOnly("Data")
        ' Field 1 holds the stock number, which is later reused as the document key.
        dms.data("Data", 1, 0, 0) = _StockNo
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            DmsAddress1.SaveAddress()

            Dim Clstr As DmsObjects.Functions

            Clstr = New DmsObjects.Functions

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.VEHICLES.POST.SELF.BILLING", dms.record("Data"))

            ' A Result field 1 of "1" means success; otherwise field 2 carries the message and the
            ' form stays open.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Vehicles Self Billing Invoice")
                Return
            End If

            If dms.data("Data", 6, 0, 0) = "1" Then
                Clstr.GetDocument("VEHICLEPURCHASEINVOICE", dms.data("Data", 1, 0, 0), False, CStr(dmsuser.BranchNo), False, 5, 1, True)
            End If

            ' Reached only on success; exceptions are logged and leave the form open.
            Me.Close()

        Catch e1 As Exception
            WriteDiagnostics("QualaVel.frmVehicleSelfBillingInvoice.btnPrint_Click - Error: " & e1.Message, Nothing)
        End Try
    End Sub

    Private Sub frmVehicleSelfBillingInvoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DmsAddress1.GetAddress()
    End Sub
End Class
