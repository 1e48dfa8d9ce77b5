' Sends a sales order to the customer as an e-signature envelope, as a payment-link email, or
' both, and records each send on the order. SendEmail is the entry point and branches on
' EmailType. Before a contract is resent, ContractAlreadySent asks the user to confirm.
' PostSignableDocument renders the order to PDF through GetSalesOrderBytes. It can carry a deposit
' link from BuildPaymentSenseRedirectUrl as the signer's redirect. All methods share named _dms
' records such as "SalesOrder", "SEmail" and "Answ", so each step recreates its scratch record
' before filling it.
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo
Imports JalriTo
Imports DmsObjects
Imports Navigator.Core.Common
Imports Signable.Api
Imports Signable.Api.Models

Partial Public Class SalesOrder
    Implements IDisposable

    ' The event RefreshFigures (SalesOrder.vb) declares this delegate itself:
    'Public Delegate Sub RefreshFiguresEventHandler()

    Public Sub PostSignableDocument(Optional redirectUrl As String = "")
        ' A fresh API client is built from the _dms connection on every post.
        Dim api = SignableFactory.CreateSignableApi(_dms)
        Dim env = New EnvelopeBuilder With
            {
                .EnvelopeTitle = "Vehicle Order",
                .DocumentType = "salesorder",
                .DocumentTitle = "Vehicle Order",
                .FileName = "VehicleOrder.pdf",
                .Id = Id,
                .CustomerId = _customer.CustomerMainId,
                .CustomerName = _customer.CustomerName,
                .CustomerEmail = _customer.emailAddress,
                .DealerName = _dms.ServerName,
                .EnvelopeMessage = "Please find attached your vehicle order. Once signed you will be redirected to the payment page.",
                .RedirectUrl = redirectUrl,
                .SenderName = _dmsUser.StaffName,
                .SenderEmail = _dmsUser.Email
            }

        ' The order is rendered and attached before BuildEnvelope, so the envelope holds the
        ' current state of the order.
        env.AddDocument(GetSalesOrderBytes(Id))

        ' RunSync blocks the calling UI thread until the post returns, so the outcome is known
        ' before any stamp is written.
        Dim result = AsyncUtility.RunSync(Of SignableGenericResponse)(Function() api.PostEnvelopeAsync(env.BuildEnvelope()))
        If result.IsSuccessfull Then
            XtraMessageBox.Show(result.Message, "Spot on!", MessageBoxButtons.OK)
            ' Writes date, time, staff number and name at positions 141,2,1 to 141,2,4.
            ' ContractAlreadySent checks position 141,2 to spot an earlier send.
            _dms.data("SalesOrder", 141, 2, 1) = clsDmsData.Date()
            _dms.data("SalesOrder", 141, 2, 2) = clsDmsData.Time()
            _dms.data("SalesOrder", 141, 2, 3) = _dmsUser.StaffNo
            _dms.data("SalesOrder", 141, 2, 4) = _dmsUser.StaffName
            WriteSalesOrderRecord()
            ' The log entry carries the "SIGNABLE" marker, the staff number and the order id, and
            ' is passed to WIN.SERVICES.LOG.
            _dms.CreateRecordOnly("Log")
            _dms.data("Log", 1, 0, 0) = "SIGNABLE"
            _dms.data("Log", 2, 0, 0) = _dmsUser.StaffNo
            _dms.data("Log", 3, 0, 0) = "Sales Order " & _dms.id("SalesOrder")
            _dms.CallProg("WIN.SERVICES.LOG", _dms.record("Log"))
        Else
            ' A failed post writes no stamp, so a later attempt will not trigger the resend
            ' prompt.
            XtraMessageBox.Show("Looks like something went wrong..." & vbNewLine & result.Message, "Oh no!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Function GetSalesOrderBytes(id As String) As Byte()
        ' Printer is set to Pdf, and the document is produced for the current user's branch.
        Dim fn = New DmsObjects.Functions With {.Printer = DmsObjects.Functions.PrintType.Pdf}
        Return fn.DocumentToByteArray("SALESORDER", id, _dmsUser.BranchNo)
    End Function

    Public Function BuildPaymentSenseRedirectUrl(depositAmount As Integer, branchNo As Integer) As String
        ' A deposit of 250 yields a link for 250. Zero or less yields an empty string, which
        ' matches the default redirectUrl of PostSignableDocument.
        If depositAmount > 0 Then
            Dim pay As New DmsPaymentSenseEmail(StockNo, branchNo, 2)

            pay.AmountToPay = depositAmount
            Return pay.GenerateEmailLink()
        End If
        Return String.Empty
    End Function

    Public Sub SendEmail()
        ' emailAction stays "Order" when the user declines a resend, or when EmailType matches no
        ' case. That blocks the manager notification below.
        Dim emailAction As String = "Order"
        Select Case EmailType
            Case SendEmailType.PaymentOnly
                SendingPaymentEmail(_dmsUser.BranchNo, StockNo)
                emailAction = "Payment"
            Case SendEmailType.ContractOnly
                If Not ContractAlreadySent() Then
                    PostSignableDocument()
                    emailAction = "Contract"
                End If
            Case SendEmailType.ContractAndPayment
                If Not ContractAlreadySent() Then
                    ' The deposit link becomes the signer's redirect. If _depositAmount is zero,
                    ' the envelope goes out with no redirect.
                    PostSignableDocument(BuildPaymentSenseRedirectUrl(_depositAmount, _dmsUser.BranchNo))
                    emailAction = "Contract & Payment"
                End If
        End Select

        ' Loads the branch parameter record. A "1" in attribute 1 turns the notification on, and
        ' attribute 2 fills the recipient field of the email.
        _dms.createrecord("SalesNotification", "PARAMETERS", "SALES.NOTIFICATION." & _dmsUser.BranchNo, clsDmsData.ReadAction.NoAction)
        ' Appending "" turns a missing value into an empty string before the comparison.
        If emailAction <> "Order" AndAlso _dms.data("SalesNotification", 1, 0, 0) & "" = "1" Then
            _dms.CreateRecordOnly("TempEmail")
            _dms.data("TempEmail", 1, 0, 0) = "Sales Manager"
            _dms.data("TempEmail", 2, 0, 0) = _dms.data("SalesNotification", 2, 0, 0)
            _dms.data("TempEmail", 3, 0, 0) = _dmsUser.StaffName
            _dms.data("TempEmail", 4, 0, 0) = _dmsUser.Email
            _dms.data("TempEmail", 5, 0, 0) = emailAction & " Recieved for Order ID: " & _dms.data("SalesOrder", 1, 0, 0) & " (Stock ID: " & StockNo & ")"
            _dms.data("TempEmail", 6, 0, 0) = ""
            _dms.data("TempEmail", 10, 0, 0) = "There has been an update on Order: " & _dms.data("SalesOrder", 1, 0, 0)
            _dms.CreateRecordOnly("Answ")
            ' The reply lands in "Answ" but is not checked, unlike the customer email.
            _dms.record("Answ") = _dms.CallProg("WIN.SEND.HTML.EMAIL", _dms.record("TempEmail"))
        End If
    End Sub

    Private Function ContractAlreadySent() As Boolean
        ' The prompt appears only once a stamp exists, and the method returns True only when the
        ' user answers No. If the order was never sent, it returns False without asking. If the
        ' user answers Yes, it returns False and the contract is resent.
        If Not _dms.data("SalesOrder", 141, 2, 0) = String.Empty _
                AndAlso XtraMessageBox.Show($"The sales order has already been sent on the {_dms.dataDate("SalesOrder", 141, 2, 0)}." & vbNewLine & "Resend?", "Hold on!", MessageBoxButtons.YesNo) = DialogResult.No Then
            Return True
        End If
        Return False
    End Function

    Sub SendingPaymentEmail(branchNo As Integer, stockNo As String, Optional deposit As Integer = 0)
        ' Position 142,1 is set to 1 after a successful send. After that, a repeat is possible
        ' only when the caller passes a deposit.
        If _dms.data("SalesOrder", 142, 1, 0) <> String.Empty And deposit = 0 Then
            Exit Sub
        End If
        If deposit > 0 Then
            ' The stored deposit is also used by later contract redirects built in SendEmail.
            _depositAmount = deposit
        End If

        _dms.createrecord("EmailText", "PARAMETERS", "VEHICLE.PAYMENT.LINK.EMAIL.TEMPLATE." & branchNo, clsDmsData.ReadAction.NoAction)
        Dim redirectUrl = BuildPaymentSenseRedirectUrl(_depositAmount, _dmsUser.BranchNo)

        _dms.CreateRecordOnly("emailTmp")
        _dms.CreateRecordOnly("emailBody")
        _dms.data("emailTmp", 1, 0, 0) = 2
        _dms.data("emailTmp", 2, 1, 0) = ""
        _dms.data("emailTmp", 2, 2, 0) = ""
        _dms.data("emailTmp", 2, 3, 0) = stockNo
        _dms.data("emailTmp", 2, 4, 0) = _dms.data("SalesOrder", 1, 0, 0)
        _dms.data("emailTmp", 3, 0, 0) = redirectUrl
        ' Attribute 7 of the template holds the body; its VM marks become line breaks.
        ' WIN.EMAIL.ADD.FIELDS merges it with the stock number, order id and link, and returns the
        ' text in emailBody attribute 1.
        _dms.data("emailTmp", 4, 0, 0) = _dms.data("EmailText", 7, 0, 0).Replace(clsDmsData.VM, vbNewLine)
        _dms.record("emailBody") = _dms.CallProg("WIN.EMAIL.ADD.FIELDS", _dms.record("emailTmp"))

        _dms.CreateRecordOnly("SEmail")
        _dms.data("SEmail", 1, 0, 0) = _customer.CustomerName
        _dms.data("SEmail", 2, 0, 0) = _customer.emailAddress
        _dms.data("SEmail", 3, 0, 0) = _dmsUser.StaffName
        _dms.data("SEmail", 4, 0, 0) = _dmsUser.Email
        _dms.data("SEmail", 5, 0, 0) = _dms.data("EmailText", 6, 0, 0)
        _dms.data("SEmail", 6, 0, 0) = ""
        _dms.data("SEmail", 10, 0, 0) = _dms.data("emailBody", 1, 0, 0)
        _dms.CreateRecordOnly("Answ")
        _dms.record("Answ") = _dms.CallProg("WIN.SEND.HTML.EMAIL", _dms.record("SEmail"))

        ' Only a "1" reply counts as success. Anything else ends the method silently, with no flag
        ' set and no message.
        If _dms.data("Answ", 1, 0, 0) = "1" Then
            _dms.data("SalesOrder", 142, 1, 0) = 1
            ' "SEmail" is recreated so that it holds only the stock number for
            ' WIN.SAVE.PAYLINK.ENQUIRY.
            _dms.CreateRecordOnly("SEmail")
            _dms.data("SEmail", 1, 0, 0) = stockNo
            _dms.record("Answ") = _dms.CallProg("WIN.SAVE.PAYLINK.ENQUIRY", _dms.record("SEmail"))
            clsDmsData.DmsMsgbox("Email was sent.", MsgBoxStyle.Exclamation, "Email")
        End If
    End Sub

#Region "IDisposable Support"

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub
#End Region

#Region "Print"
    ''' <summary>
    ''' Print prints SALESQUOTE when Quoteonly is set and SALESORDER otherwise, using QuoteNo as the
    ''' document id. Errors go to diagnostics and are not rethrown.
    ''' </summary>
    Private Class bakPrintQuote
        Inherits TalvoTia.frmDmsBase
        Public QuoteNo As String
        Public BranchNo As String
        Public Preview As Boolean
        Public Quoteonly As Boolean = False
        Public Sub Print()
            Try
                Dim fn As New Functions

                If Quoteonly Then
                    fn.GetDocument("SALESQUOTE", QuoteNo, Preview, BranchNo, False, 5, 1, True)
                Else
                    fn.GetDocument("SALESORDER", QuoteNo, Preview, BranchNo, False, 5, 1, True)
                End If
            Catch ex As Exception
                WriteDiagnostics("SalesOrder_Print - Error: " & ex.Message, Nothing)
            End Try
        End Sub
    End Class
#End Region

End Class
