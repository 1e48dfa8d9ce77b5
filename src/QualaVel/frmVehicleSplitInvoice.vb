''' <summary>
''' Loads a vehicle's split-invoice record from a host program by stock number and shows it as a
''' grid: one description column, a total and total-VAT column, then an invoice and VAT column for
''' each split. Every handler works on the shared "Split" record held by dms, and populate rebuilds
''' the grid from it after each change. Users can add splits up to four, edit one through a line
''' dialog, or reset, and the record is sent back by the SET program when Close is clicked.
''' </summary>
Public Class frmVehicleSplitInvoice
    Private _StockNo As String

    Sub New(ByVal StockNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _StockNo = StockNo
        'Populating the Split record
        dms.CreateRecordOnly("Split")
        ' The stock number goes into field 1 of a scratch record, which is the argument to the GET
        ' program; its reply becomes Split before Load calls populate.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, StockNo)
        dms.set_record("Split", dms.CallProg("WIN.VEHICLE.SPLIT.INVOICE.GET", dms.record("tmp")))

    End Sub
    Private Sub frmVehicleSplitInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.frmVehicleSplitInvoice_Load - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub populate()
        Try
            ' Total is the number of values in field 1, which is one per split. The arrays' upper
            ' bound Total*2+2 fits exactly: index 0 is the description, 1 and 2 are the totals,
            ' and split n takes indexes 2n+1 and 2n+2.
            Dim Total As Integer = dms.Dcount("Split", 1, 0)
            Dim colarray(Total * 2 + 2) As Integer
            Dim Headings(Total * 2 + 2) As String
            Dim Types(Total * 2 + 2) As String
            colarray(0) = 7 'Description
            colarray(1) = 8 'Invoice 1
            colarray(2) = 9 'Vat 1
            colarray(3) = 10 'Invoice 2
            colarray(4) = 11 'Vat 2

            Headings(0) = "Description"
            Headings(1) = "Total"
            Headings(2) = "Total Vat"
            ' Field 20 holds each split's customer name, set when the split is added.
            Headings(3) = dms.data("Split", 20, 1, 0) & " (1)"
            Headings(4) = "Vat (1)"

            Types(0) = 100
            Types(1) = "R" & 100
            Types(2) = "R" & 100
            Types(3) = "R" & 100
            Types(4) = "R" & 100
            Dim i As Integer
            ' Split i reads source fields 8+2i and 9+2i. For Total = 3, split 2 maps indexes 5 and
            ' 6 to fields 12 and 13, and split 3 maps indexes 7 and 8 to fields 14 and 15. This
            ' matches split 1's fixed fields 10 and 11.
            For i = 2 To Total
                Headings(i * 2 + 1) = dms.data("Split", 20, i, 0) & " (" & i & ")"
                Headings(i * 2 + 2) = "Vat (" & i & ")"
                colarray(i * 2 + 1) = 8 + (i * 2)
                colarray(i * 2 + 2) = 9 + (i * 2)
                Types(i * 2 + 1) = "R" & 100
                Types(i * 2 + 2) = "R" & 100
            Next
            rptSplit.PopulateToDynArray(dms.record("Split"), colarray, Headings, Types)
            rptSplit.ForceRefresh()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.populate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNewSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewSplit.Click
        Try
            ' The record is limited to four splits.
            If dms.Dcount("Split", 1, 0) >= 4 Then
                clsDmsData.DmsMsgbox("Maximum number of splits reached!", MsgBoxStyle.Exclamation, "Configure Split Invoice")
            Else
                Dim Cust As New JalriTo.Customer
                Cust.SearchCustomer("")
                ' The new split goes after the last existing value. With two splits, rowNo is 3.
                Dim rowNo As Integer = dms.Dcount("Split", 1, 0) + 1 '1 added to append to the end of the existing record array
                dms.set_data("Split", 1, rowNo, 0, Cust.CustomerMainId)
                dms.set_data("Split", 2, rowNo, 0, 1)
                dms.set_data("Split", 20, rowNo, 0, Cust.CustomerName)
                Call populate()

            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.btnNewSplit_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub rptSplit_RowSelected(ByVal RowNo As Integer) Handles rptSplit.RowSelected
        Try
            ' RowSelected gives a zero-based row, so one is added before the dialog is opened for
            ' that line.
            Dim frm As New frmVehicleSplitInvoiceLine(dms.record("Split"), RowNo + 1)
            frm.ShowDialog()
            ' Split is replaced with the dialog's copy however the dialog was closed.
            dms.set_record("Split", frm.SplitRecord)
            Try
                ' A failed Dispose is ignored so that the grid is still refreshed.
                frm.Dispose()
            Catch
            End Try
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.rptSplit_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.CreateRecordOnly("Result")
            ' The whole Split record is saved. A result whose field 1 is "0" carries its message
            ' in field 2, and the form stays open so the user can retry.
            dms.set_record("Result", dms.CallProg("WIN.VEHICLE.SPLIT.INVOICE.SET", dms.record("Split")))
            If dms.data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Split Invoice")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Field 18 is a split number. A number above the current split count is put back to 1.
            If dms.datanumeric("Split", 18, 0, 0) > dms.Dcount("Split", 1, 0) Then
                clsDmsData.DmsMsgbox("Must Create this split line first", MsgBoxStyle.Exclamation, "Create Split")
                dms.set_data("Split", 18, 0, 0, "1")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            ' Field 19 gets the same check as field 18.
            If dms.datanumeric("Split", 19, 0, 0) > dms.Dcount("Split", 1, 0) Then
                clsDmsData.DmsMsgbox("Must Create this split line first", MsgBoxStyle.Exclamation, "Create Split")
                dms.set_data("Split", 19, 0, 0, "1")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.DmsLookup2_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            If clsDmsData.DmsMsgbox("Are you sure you wish to Reset the Split?", MsgBoxStyle.YesNo, "Reset Split") = MsgBoxResult.Yes Then
                ' Field 25 is set to "1", then saving goes through Close, so the same SET call and
                ' error handling apply.
                dms.set_data("Split", 25, 0, 0, "1")
                btnClose.PerformClick()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSplitInvoice.DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
