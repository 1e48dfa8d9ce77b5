' Loads an enquiry and its customer into the form, sends the customer to the Motorvise service,
' and fills the vehicle list, enquiry history grid and call history report. PopulateAsync reads
' the enquiry, keeps a copy of it in "enqBkp", then reads the customer and refreshes the salesman,
' status ticks and read-only state. Each dms call follows the same pattern: build a small named
' request record, pass it to a server program through CallProgAsync, then read the returned fields
' by position. After a successful Motorvise post, a history entry is written, then the enquiry and
' history grid are read again, in that order.
Imports DorleVo
Imports PrideRel
Imports TalvoTia.frmDmsBase
Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Plugins.Master.Motorvise.Extensions
Imports Plugins.Master.Motorvise.Models
Imports Stimulsoft.Base
Imports DevExpress.Drawing
Imports DevExpress.XtraPrinting


Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry


    Private Async Function PopulateAsync() As Task

        ' The enquiry must be read first because the open-by-other flag and the customer id below
        ' are taken from its fields.
        Await ReadEnquiryRecordAsync
        ' Store original record fields (only really neededd for stock)
        dms.record("enqBkp") = dms.record("Enquiry")
        _openByOther = dms.data("Enquiry", 116)
        dms.data("EnquiryRef", 1) = _enquiryNo
        ' ReadCustomerRecordAsync depends on this customer id, which comes from field 1 of the
        ' enquiry, so it must be set before that call.
        _customerId = dms.data("Enquiry", 1)
        Await ReadCustomerRecordAsync
        PopulateSalesman()
        setStatusTicks()
        SetCustomerReadOnly()

    End Function

    Private Async Function ReadEnquiryRecordAsync() As Task

        ' Start with empty record and enquiry number
        Try
            ' A fresh scratch record holding only the enquiry number in field 1 is the whole
            ' request sent to the server program.
            dms.CreateRecordOnly("tmp5")
            dms.data("tmp5", 1) = _enquiryNo
            With dms
                .record("Enquiry") = Await dms.CallProgAsync("WIN.READ.ENQUIRY.RECORD", dms.record("tmp5"))
            End With
            ' dnote may not contain a stage code (default to 1)
            If dms.data("Enquiry", 4, 4) = "" Then
                dms.data("Enquiry", 4, 4) = 1
            End If
            ' The stage lookup list name ends with the stage code, so an enquiry with no stage
            ' uses the list name ending in ".1" after the default above.
            lookupStage.LookupItemName = "DMS.SALES360.PIPELINE." & dms.data("Enquiry", 4, 4)
            ' dnote may not contain an Enquiry Type (default to 1)
            If dms.data("Enquiry", 4, 5) = "" Then
                dms.data("Enquiry", 4, 5) = 1
            End If

            ' A non-empty field 33, value 8 means the enquiry holds a reservation, so the button
            ' offers Release instead of Reserve.
            If dms.data("Enquiry", 33, 8) <> "" Then
                btnReserve.Caption = "Release"
            Else
                btnReserve.Caption = "Reserve"
            End If
            updateIntent()
        Catch ex As Exception
            ' Errors are logged and passed on, so callers do not go on with a partly set record.
            WriteDiagnostics("JalriTo.frmEnquiry.ReadEnquiryRecord - Error: " & ex.Message)
            Throw
        End Try

    End Function

    Private Async Function UpdateContactHistoryWithMotorvise() As Task

        ' Fortam initial di call history
        dms.CreateRecordOnly("updateHistory")
        dms.data("updateHistory", 1) = EnquiryNo
        dms.data("updateHistory", 2) = "0"
        dms.data("updateHistory", 3) = "16" '15 Motorvise New Customer add, 16 Motorvise Customer update
        dms.data("updateHistory", 4) = "Customer saved on Motorvise"
        dms.data("updateHistory", 5) = dmsuser.StaffNo
        ' The history record is sent to the server program, and its returned value is not read.
        Await dms.CallProgAsync("WIN.CUSTOMER.ENQUIRY.HISTORY.UPDATE", dms.record("updateHistory"))

    End Function

    Private Async Function PostCustomerToMotorvise() As Task
        Try
            Dim request As New AddCustomerRequest With {
                      .FunctionName = "addCustomer",
                      .Parameters = BuildMotorviseCustomerParameters()}

            Dim response As GenericResult = Await _motorviseApi.PostCustomer(request)

            'async action on UI thread, which will change data and UI components after the awaited task is completed
            If response.Status = 200 Then

                ' The history entry is written before the enquiry and history are read again, so
                ' the refreshed grid includes it.
                Await UpdateContactHistoryWithMotorvise

                Await ReadEnquiryRecordAsync
                Await PopulateHistoryAsync
                SetQuoteButtonByMotorvise()

                DevExpress.XtraEditors.XtraMessageBox.Show("Customer successfully saved on Motorvise", "Yeah!", MessageBoxButtons.OK)
            Else
                ' Any status other than 200 shows the service's own message, while an exception is
                ' logged and shows the exception message instead.
                DevExpress.XtraEditors.XtraMessageBox.Show(
                    $"Got some problem saving customer on Motorvise.{vbNewLine}Details: {response.Message}.",
                    "Ooops!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_PostCustomerToMotorvise - Error: {ex.Message}")
            DevExpress.XtraEditors.XtraMessageBox.Show(
                $"Got some problem saving customer on Motorvise.{vbNewLine}Details: {ex.Message}.",
                "Ooops!", MessageBoxButtons.OK)
        End Try
    End Function

    Private Async Function GetCustomerVehicles() As Task
        ' The flag is set before the fetch, so the list is loaded at most once per form, even when
        ' the customer id is empty or the call fails.
        If _custVehiclesGot Then
            Exit Function
        End If
        _custVehiclesGot = True

        Try
            If Not _customerId.IsNullOrEmpty() Then
                dms.CreateRecordOnly("custemp")
                dms.CreateRecordOnly("cusveh")
                dms.data("custemp", 1) = _customerId
                With dms
                    .record("cusveh") = Await dms.CallProgAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", dms.record("custemp"))
                End With
                ' Vehicle rows start at attribute 3 of the returned record. For example, a Dcount
                ' of 5 gives three vehicles from rows 3, 4 and 5, and a Dcount below 3 gives none.
                For j As Integer = 3 To dms.Dcount("cusveh", 0)
                    Dim customerVehicle As New CustomerVehicle()
                    customerVehicle.VRM = dms.data("cusveh", j, 1)
                    customerVehicle.Description = dms.data("cusveh", j, 3)
                    customerVehicle.ID = dms.data("cusveh", j, 4)
                    customerVehicle.MMCode = dms.data("cusveh", j, 6)
                    _customerVehicles.Add(customerVehicle)
                    customerVehicle = Nothing
                Next
            End If
            ' The button is enabled only when at least one vehicle was collected.
            DmsButton3.Enabled = (_customerVehicles.Count > 0)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.frmEnquiry.GetCustomerVehicles() - Error: " & ex.Message)
        End Try

    End Function

    Private Async Function PopulateHistoryAsync() As Task
        Dim enquiryHistoryList As BindingList(Of EnquiryHistory) = EnquiryHistoryDataSource.GetEnquiryHistoryList(
            _enquiryNo, "enquiry")
        gridEnquiryHistory.DataSource = enquiryHistoryList
        Dim enquiryHistoryView As DevExpress.XtraGrid.Views.Layout.LayoutView
        ' The layout view is created and registered on the first call, and later calls reuse the
        ' existing main view.
        If gridEnquiryHistory.MainView Is Nothing Then
            enquiryHistoryView = New DevExpress.XtraGrid.Views.Layout.LayoutView(gridEnquiryHistory)
            gridEnquiryHistory.MainView = enquiryHistoryView
            gridEnquiryHistory.ViewCollection.Add(enquiryHistoryView)
        Else
            enquiryHistoryView = TryCast(gridEnquiryHistory.MainView, DevExpress.XtraGrid.Views.Layout.LayoutView)
        End If

        enquiryHistoryView.ClearSorting()
        ' Sorting by id descending and focusing row 0 puts the highest id at the top and focuses
        ' it.
        enquiryHistoryView.Columns("id").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        enquiryHistoryView.ClearSelection()
        enquiryHistoryView.FocusedRowHandle = 0

    End Function

    Private Async Function DisplayCallHistoryAsync() As Task
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _enquiryNo
            ' The report is filled by the server program, with the enquiry number as its only
            ' request field, and failures are only logged.
            Await RptCallHistory.PopulateCallAsync("WIN.CALL.HISTORY.REPORT", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("Error displaying call history: " & ex.Message)
        End Try
    End Function

End Class
