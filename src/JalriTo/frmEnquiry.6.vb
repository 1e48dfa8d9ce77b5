' Creates, loads and refreshes enquiry records held in named dms records, and sends the enquiry's
' customer to Motorvise. A new enquiry takes the next ENQUIRY number and is stamped with the
' customer, clsDmsData.Date, a salesman and the branch. An existing enquiry is read through a
' server program, with ENQUIRY.LOG,CLOSED as the fallback source. After a successful Motorvise
' post, the code writes a history entry, rereads the enquiry, and then refreshes the history and
' the quote button, in that order.
Imports System.Threading.Tasks
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DmsCodes
Imports DevExpress.XtraScheduler
Imports Plugins.Master.Motorvise.Models
Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

#Region "NUMBER SEQUENCE, POPULATE AND DATA READ"
    Private Async Function ReadCustomerAddressRecordAsync(addressId As String) As Task
        ' An empty id creates a blank Address record instead of reading from ADDRESSES.
        If addressId.IsNullOrEmpty Then
            dms.CreateRecordOnly("Address")
        Else
            Await dms.ReadRecordAsync("Address", "ADDRESSES", addressId)

        End If
    End Function

#End Region
    Public Async Function CreateEnquiryAsync(customerId As String, pxRegNo As String) As Task Implements iEnquiry.CreateEnquiryAsync
        ' The number is stored in both _enquiryNo and EnquiryRef before the customer is read.
        _enquiryNo = Await dms.GetNextNumberAsync("ENQUIRY")
        dms.Data("EnquiryRef") = _enquiryNo
        _customerId = customerId
        Await ReadCustomerRecordAsync()
        dms.Data("Enquiry") = customerId
        dms.Data("Enquiry", 3) = clsDmsData.Date
        dms.Data("Enquiry", 34) = clsDmsData.Date
        ' A non-manager becomes the salesman. A manager chooses one. PopulateSalesmanAsync runs in
        ' both cases.
        If Not _manager Then
            dms.Data("Enquiry", 5) = dmsuser.StaffNo
        Else
            Await ChooseSalesmanAsync()
        End If
        Await PopulateSalesmanAsync()
        dms.Data("Enquiry", 9) = dmsuser.BranchNo
        If Not pxRegNo.IsNullOrEmpty Then
            PopulatePxDetails(pxRegNo)
        End If
        _isNewEnquiry = True
    End Function

    Private Async Function PopulateAsync() As Task
        Await ReadEnquiryRecordAsync()
        ' Holds the record as first read under enqBkp.
        dms.Record("enqBkp") = dms.Record("Enquiry")
        _openByOther = dms.Data("Enquiry", 116)
        ' An empty customer field means the server program returned nothing, so the record is read
        ' from the closed log instead. enqBkp and _openByOther keep the values from the first
        ' read.
        If dms.Data("Enquiry").IsNullOrEmpty Then
            Await dms.ReadRecordAsync("Enquiry", "ENQUIRY.LOG,CLOSED", _enquiryNo)
        End If
        dms.Data("EnquiryRef") = _enquiryNo
        _customerId = dms.Data("Enquiry")
        Await ReadCustomerRecordAsync()
        Await PopulateSalesmanAsync()
    End Function

    Private Async Function ReadEnquiryRecordAsync() As Task
        'Read the record.
        Try
            ' tmp5 carries only the enquiry number, in field 1, as the program's argument.
            dms.CreateRecordOnly("tmp5")
            dms.Data("tmp5", 1) = _enquiryNo
            dms.Record("Enquiry") = Await dms.CallProgAsync("WIN.READ.ENQUIRY.RECORD", dms.Record("tmp5"))
        Catch ex As Exception
            ' Logs the error and rethrows it, so callers still see the failure.
            WriteDiagnostics($"JalriTo.frmEnquiry.ReadEnquiryRecord - Error: {ex.Message}", Nothing)
            Throw
        End Try
    End Function

    Private Async Function UpdateContactHistoryWithMotorvise() As Task
        dms.CreateRecordOnly("updateHistory")
        dms.Data("updateHistory", 1) = EnquiryNo
        dms.Data("updateHistory", 2) = "0"
        dms.Data("updateHistory", 3) = "16"
        dms.Data("updateHistory", 4) = "Customer saved on Motorvise"
        dms.Data("updateHistory", 5) = dmsuser.StaffNo
        Await dms.CallProgAsync("WIN.CUSTOMER.ENQUIRY.HISTORY.UPDATE", dms.Record("updateHistory"))
    End Function

    Private Async Function PostCustomerToMotorvise() As Task
        Try
            Dim request As New AddCustomerRequest With {.FunctionName = "addCustomer", .Parameters = BuildMotorviseCustomerParameters()}
            Dim result As GenericResult = Await _motorviseApi.PostCustomer(request)
            ' Only status 200 counts as success. Any other status shows result.Message. Exceptions
            ' are logged and shown but not rethrown.
            If result.Status = 200 Then
                Await UpdateContactHistoryWithMotorvise()
                ' Rereads the enquiry so that the history and the quote button reflect the new
                ' entry.
                Await ReadEnquiryRecordAsync()
                Await PopulateHistoryAsync()
                SetQuoteButtonByMotorvise()
                XtraMessageBox.Show("Customer successfully saved on Motorvise", "Yeah!", MessageBoxButtons.OK)
            Else
                XtraMessageBox.Show(String.Format("Got some problem saving customer on Motorvise.{0}Details: {1}.", vbCrLf, result.Message), "Ooops!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics(String.Format("frmEnquiry.vb_PostCustomerToMotorvise - Error: {0}", ex.Message), Nothing)
            XtraMessageBox.Show(String.Format("Got some problem saving customer on Motorvise.{0}Details: {1}.", vbCrLf, ex.Message), "Ooops!", MessageBoxButtons.OK)
        End Try
    End Function

End Class
