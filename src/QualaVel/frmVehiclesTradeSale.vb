''' <summary>
''' Records a trade sale of one stock vehicle by building a shared "tmp" record across handlers: the
''' constructor stores the stock number in field 1, and customer search fills field 2. The confirm
''' button adds branch and staff values and sends the whole record to the server program
''' "WIN.VEHICLE.TRADE.SALE". A "0" in the reply's first field shows its second field as an error. A
''' non-empty third field opens an invoice document.
''' </summary>
Public Class frmVehiclesTradeSale
    Public Sub New(ByVal StockNo As String)
        InitializeComponent()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0) = StockNo


    End Sub

    Private Sub btnSelectCustomer_Click(sender As Object, e As EventArgs) Handles btnSelectCustomer.Click
        Try

            Dim oCust As New JalriTo.Customer
            dms.data("tmp", 2) = oCust.SearchCustomerNoVehicle()
            dms.data("Customer", 1) = oCust.CustomerName

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehiclesTradeSale.btnSelectCustomer_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmVehiclesTradeSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetManagedStaff()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehiclesTradeSale.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Try

            ' Any empty field among 1 to 3 makes the click do nothing, with no message shown.
            If dms.data("tmp", 1) = "" Or dms.data("tmp", 2) = "" Or dms.data("tmp", 3) = "" Then Exit Sub
            dms.CreateRecordOnly("Result")
            'dmsuser is public and is from dmsbase, available automatically.

            dms.data("tmp", 6) = dmsuser.BranchNo
            dms.createrecord("StaffList", "PROFILE.TABLES", "6", DorleVo.clsDmsData.ReadAction.Read)
            ' The staff value found for the selected lookup item is copied into both field 7 and
            ' field 10 of "tmp".
            dms.data("tmp", 7) = dms.locate("StaffList", DmsLookup2.selecteditem, 1, 0)
            dms.data("tmp", 10) = dms.data("tmp", 7)

            Dim RecordData() As String = dms.record("tmp").StringVal.Split(dms.AM)

            ' The reply replaces the "Result" record created above.
            dms.record("Result") = dms.callprog("WIN.VEHICLE.TRADE.SALE", dms.record("tmp"))

            If dms.data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Trade Sale")
            End If
            If dms.data("Result", 3) <> "" Then
                Dim oDoc As New DmsObjects.Functions
                oDoc.GetDocument("INVOICE", dms.Data("Result", 3), True, dmsuser.BranchNo, False, 5, 1, True)
            End If
            ' Reached after an error reply too, so the form closes whenever the call returns.
            Me.close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehiclesTradeSale.DmsButton1_Click - Error: " & ex.Message)
            ' The exception may come after the server call, so the sale and invoice may already
            ' exist.
            DorleVo.clsDmsData.DmsMsgbox("Error: " & ex.Message & vbCrLf & "Please check whether the sale and invoice were completed.", MsgBoxStyle.Exclamation, "Trade Sale")
        End Try


    End Sub

    Private Sub GetManagedStaff(Optional ByVal BranchNo As String = "")

    End Sub
End Class
