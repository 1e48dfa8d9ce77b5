' Tests card payments and refunds on a PaymentSense terminal, a pay-link refund and loyalty-point
' redemption, each against local HttpListener services that stand in for the outside web services.
' Settings records written through clsDmsData point the code at those listeners, and a registry
' value names the terminal. Modal dialogs raised by the code under test are closed from WinForms
' timers or ModalDialogs handlers, which run while the dialog's own message loop pumps. Each
' listener and any registry change is undone in Finally blocks so later tests see clean state.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports Microsoft.Win32
Imports Xunit

' DorleVo: a card payment on a PaymentSense terminal and its refund. The terminal
' service is an outside web service at the address in the branch's PAYMENTSENSE.SETTINGS; the
' test answers it on 127.0.0.1.
<Collection("DmsServer")>
Public Class DorleVoPaymentTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>
    ''' A PaymentSense service on a free local port, named in PAYMENTSENSE.SETTINGS with terminal T1 set
    ''' for the workstation: answer(request, body, address) gives the JSON reply, and a POST is answered
    ''' 201 Created. Close the listener and call EndTerminalService when done.
    ''' </summary>
    Private Shared Function TerminalService(answer As Func(Of HttpListenerRequest, String, String, String)) As HttpListener
        ' FreePort gives an unused local port so parallel listeners do not clash.
        Dim url = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/"
        Dim listener As New HttpListener
        listener.Prefixes.Add(url)
        listener.Start()
        ' The serve loop runs on a pool thread. GetContext blocks until a request arrives, and it
        ' throws once the listener is closed, which ends the loop through the Catch.
        Task.Run(Sub()
                     While listener.IsListening
                         Dim ctx As HttpListenerContext
                         Try
                             ctx = listener.GetContext()
                         Catch
                             Return
                         End Try
                         ' The whole body is read before answering, so the answer function sees
                         ' the JSON that was sent.
                         Dim body = New StreamReader(ctx.Request.InputStream).ReadToEnd()
                         Dim reply = answer(ctx.Request, body, url)
                         ' POST starts a transaction and is answered 201 Created; GET requests
                         ' keep the default 200.
                         If ctx.Request.HttpMethod = "POST" Then ctx.Response.StatusCode = 201
                         Dim bytes = Encoding.UTF8.GetBytes(reply)
                         ctx.Response.ContentType = "application/json"
                         ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                         ctx.Response.Close()
                     End While
                 End Sub)
        ' Field 1 is the service address, field 2 the key and field 3 the user, each in value 1;
        ' the Basic credentials asserted later are built from user:key.
        Dim dms As New clsDmsData
        dms.createrecord("ps", "PARAMETERS", "PAYMENTSENSE.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        dms.data("ps", 1, 1) = url
        dms.data("ps", 2, 1) = "key"
        dms.data("ps", 3, 1) = "user"
        dms.WriteRecord("ps")
        ' The terminal id read for the workstation; it becomes the T1 in
        ' /pac/terminals/T1/transactions.
        Registry.CurrentUser.CreateSubKey("Software\Dms\Setup").SetValue("PaymentSenseTpi", "T1")
        Return listener
    End Function

    Private Shared Sub EndTerminalService(listener As HttpListener)
        ' The False argument lets the delete pass when the value is already gone, and the listener
        ' is closed after it so the serve loop stops.
        Registry.CurrentUser.CreateSubKey("Software\Dms\Setup").DeleteValue("PaymentSenseTpi", False)
        listener.Close()
    End Sub

    <Fact>
    Public Sub TakesACardPaymentOnATerminalAndRefundsIt()
        ' Collects each POST as authorization, path and body, in arrival order.
        Dim requests As New List(Of String)
        Dim listener = TerminalService(Function(request, body, url)
                                           Dim path = request.Url.AbsolutePath
                                           ' Any poll of a transaction's location reports it
                                           ' finished and successful at once.
                                           If request.HttpMethod <> "POST" Then Return "{""notifications"":[""TRANSACTION_FINISHED""],""transactionResult"":""SUCCESSFUL""}"
                                           ' Requests are served on the pool thread, so the list
                                           ' is locked while it grows and is counted.
                                           SyncLock requests
                                               requests.Add($"{request.Headers("Authorization")} {path} {body}")
                                               ' Request ids follow the POST count, so the sale
                                               ' becomes R1 and the refund R2. The location points
                                               ' back at this listener, so polling comes here too.
                                               Return $"{{""requestId"":""R{requests.Count}"",""location"":""{url}{path.TrimStart("/"c)}/R{requests.Count}""}}"
                                           End SyncLock
                                       End Function)
        ' The transaction dialog is modal: close it once it shows its outcome.
        Dim closer As New Timer With {.Interval = 100}
        ' The tick runs on the UI thread while the modal transaction form's loop pumps. Close is
        ' pressed only once the button is visible, which is when the outcome is shown.
        AddHandler closer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmPaymentSenseTransaction)().ToList()
                                        Dim close = f.Controls.Find("btnClose", True)(0)
                                        If close.Visible Then CType(close, Button).PerformClick()
                                    Next
                                End Sub
        closer.Start()
        Try
            ' Result blocks until the payment task completes; the element pairs compared below are
            ' a success flag and the request id.
            Dim sale As Object() = New DmsPaymentSense(1).ProcessCreditCardTransaction(1250).Result
            ' A negative amount is sent as a REFUND with the amount made positive: -1250 goes out
            ' as 1250.
            Dim refund As Object() = New DmsPaymentSense(1).ProcessCreditCardTransaction(-1250).Result
            Assert.Equal({True, "R1"}, sale)
            Assert.Equal({True, "R2"}, refund)
            ' Built from user and key as written into the settings record.
            Dim auth = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes("user:key"))
            Assert.Equal($"{auth} /pac/terminals/T1/transactions {{""transactionType"":""SALE"",""amount"":1250,""currency"":""GBP""}}", requests(0))
            Assert.Equal($"{auth} /pac/terminals/T1/transactions {{""transactionType"":""REFUND"",""amount"":1250,""currency"":""GBP""}}", requests(1))
        Finally
            closer.Dispose()
            EndTerminalService(listener)
        End Try
    End Sub
    ' A terminal report that the PaymentSense service answers with a failure ends the request
    ' with nothing written, as a timed-out one does, for the report screen's class and for
    ' CardPayment's copy of the same polling.
    <Theory>
    <InlineData(GetType(DmsPaymentSense))>
    <InlineData(GetType(CardPayment))>
    Public Sub EndsATerminalReportThatTheServiceFails(paymentType As Type)
        ' A POST returns request R1, and every poll of the report returns FAILED, which must end
        ' the polling.
        Dim listener = TerminalService(Function(request, body, url) If(request.HttpMethod = "POST", "{""requestId"":""R1""}", "{""reportResult"":""FAILED""}"))
        ' The report screen asks from its button click: the request goes on on the window's thread.
        Dim context = Threading.SynchronizationContext.Current
        ' Installing a WinForms synchronization context lets awaits inside retrievePACReport
        ' continue on this thread, as they would after a button click; the DoEvents loop below
        ' runs them.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            Using dialogs = ModalDialogs.Handle(Sub(f) f.Close())
                ' Late-bound so the same calls work for both classes named in the InlineData.
                Dim payment As Object = Activator.CreateInstance(paymentType, 1)
                Dim report As Task(Of Object) = payment.retrievePACReport("END_OF_DAY")
                ' A 30 second limit turns endless polling into a test failure instead of a hang.
                Dim giveUp = Date.Now.AddSeconds(30)
                While Not report.IsCompleted AndAlso Date.Now < giveUp
                    ' Pumping messages runs the continuations queued on this thread and lets the
                    ' dialogs be closed.
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
                Assert.True(report.IsCompleted, "the report request was still polling after 30 s")
                ' Element 0 is the success flag, False for the failed report.
                Assert.Equal(False, report.Result(0))
            End Using
        Finally
            ' The previous context is restored so later tests on this thread are unaffected.
            Threading.SynchronizationContext.SetSynchronizationContext(context)
            EndTerminalService(listener)
        End Try
    End Sub
    ' Pay-link refund: the report lists the audit rows (PAYLINK.REFUND.REPORT); a double-click
    ' looks the card up at the pay-link service (address in DMS.TEXT EMAIL.LINK.SETTINGS, answered
    ' here) and the Refund button posts the refund with the service's cross reference.
    <Fact>
    Public Sub RefundsAPayLinkPayment()
        ' A separate listener stands in for the pay-link service; unlike the terminal service, it
        ' records every method, path and body.
        Dim url = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/"
        Dim listener As New HttpListener
        listener.Prefixes.Add(url)
        listener.Start()
        Dim requests As New List(Of String)
        Task.Run(Sub()
                     While listener.IsListening
                         Dim ctx As HttpListenerContext
                         Try
                             ctx = listener.GetContext()
                         Catch
                             Return
                         End Try
                         Dim body = New StreamReader(ctx.Request.InputStream).ReadToEnd()
                         SyncLock requests
                             requests.Add($"{ctx.Request.HttpMethod} {ctx.Request.Url.PathAndQuery} {body}")
                         End SyncLock
                         ' A POST is the refund and gets Status 0. A GET is the card lookup and
                         ' returns the cross reference X9, which the refund must send back as
                         ' TransactionId.
                         Dim reply = If(ctx.Request.HttpMethod = "POST", "{""Status"":0}", "{""crossReference"":""X9"",""CardName"":""J SMITH"",""CardNumber"":""****1234"",""BillingAddress"":{""Postcode"":""AB1 2CD""}}")
                         Dim bytes = Encoding.UTF8.GetBytes(reply)
                         ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                         ctx.Response.Close()
                     End While
                 End Sub)
        Dim dms As New clsDmsData
        dms.createrecord("s", "DMS.TEXT", "EMAIL.LINK.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        ' Stored without the trailing slash; the client adds the paths itself, as the recorded
        ' requests show.
        dms.data("s", 1, 1) = url.TrimEnd("/"c)
        dms.WriteRecord("s")
        ' Audit row L1 holds the amount 1250 in field 1, the order INV1 in field 2 and the token
        ' TOK in field 4; all three reappear in the requests asserted below.
        dms.createrecord("a", "PAYMENTSENSE.AUDIT", "L1", clsDmsData.ReadAction.ReadRecord)
        dms.data("a", 1, 1) = "1250"
        dms.data("a", 2, 1) = "INV1"
        dms.data("a", 4, 1) = "TOK"
        dms.data("a", 5, 1) = "T5"
        dms.WriteRecord("a")
        Dim shown As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        ' Each tick hands the open modal dialog to CloseDialog, which records what it showed.
        AddHandler closer.Tick, Sub() CloseDialog(closer, shown)
        Try
            ' The populate reply gives a report with one row for L1 and INV1, as the row-count
            ' wait below expects.
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", "Refundsþ1þLogýRefþ10ý10þL1ýINV1"}}),
                  form As New frmPayLinkRefundReport(frmPayLinkRefundReport.ReportType.PayLinkRefunds)
                form.Show()
                ' The button click starts populating the report; rows arrive asynchronously, hence
                ' the wait.
                CType(form.Controls.Find("btnMimetoReport", True)(0), Button).PerformClick()
                Dim report = CType(form.Controls.Find("refundReport", True)(0), DmsReport)
                ' Spins the message loop until the condition holds or 30 seconds pass, and asserts
                ' nothing itself; the later assertions fail if it gave up.
                Dim waitFor = Sub(done As Func(Of Boolean))
                                  Dim giveUp = Date.Now.AddSeconds(30)
                                  While Not done() AndAlso Date.Now < giveUp
                                      Application.DoEvents()
                                  End While
                              End Sub
                waitFor(Function() report.DataRowCount = 1)
                ' The closer starts only after the report has loaded, so the only dialogs it meets
                ' are the card details and the outcome.
                closer.Start()
                ' The report's inner DataGridView is a private field, reached by reflection to
                ' find where the first cell is drawn.
                Dim grid = CType(report.GridControl1.GetType().GetField("Grid", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(report.GridControl1), DataGridView)
                Dim cell = grid.GetCellDisplayRectangle(0, 0, False)
                ' The double-click lands 2 pixels inside cell 0,0, so the grid's hit test picks
                ' the first row.
                report.GridControl1.GetType().GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(report.GridControl1, {New MouseEventArgs(MouseButtons.Left, 2, cell.X + 2, cell.Y + 2, 0)})
                ' A second populate call shows that the report reloaded after the refund went
                ' through.
                waitFor(Function() answers.Calls.Where(Function(c) c.Key = "WIN.REPORT.POPULATE").Count() = 2)
            End Using
            Assert.Equal(2, shown.Count)
            ' The GET looks up the card by site, order and token. The POST then sends the order,
            ' the cross reference from the GET, the invoice value and the token.
            Assert.Equal({"GET /payments/refunds?site=127&order=INV1&token=TOK ", "POST /payments/refunds {""Reference"":""INV1"",""TransactionId"":""X9"",""InvoiceValue"":""1250"",""Site"":""127"",""Token"":""TOK""}"}, requests)
            ' InvoiceValue 1250 is shown as pounds: 1250 divided by 100 gives £12.5.
            Assert.Contains("Invoice value: £12.5", shown(0))
            Assert.Contains("Card number: ****1234", shown(0))
            Assert.Equal("The refund is done.", shown(1))
        Finally
            closer.Dispose()
            listener.Close()
        End Try
    End Sub

    ' Notes what the modal dialog on show says, then presses Refund on the card details or closes it.
    Private Shared Sub CloseDialog(closer As Timer, shown As List(Of String))
        ' Only a modal form counts; the report form itself is shown modelessly.
        Dim f = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.Modal)
        If f Is Nothing Then Return
        ' The timer stops so that no tick acts on the same dialog before the queued action runs.
        closer.Stop()
        Dim refund = TryCast(f, frmPayLinkRefund)
        ' BeginInvoke queues the click or close to run after this tick returns, so the tick does
        ' not block inside the dialog's own handling.
        f.BeginInvoke(New MethodInvoker(Sub()
                                            If refund IsNot Nothing Then
                                                CType(f.Controls.Find("BtnOK", True)(0), Button).PerformClick()
                                            Else
                                                f.Close()
                                            End If
                                            ' Restarting here lets the next dialog, such as the
                                            ' refund outcome, be handled in turn.
                                            closer.Start()
                                        End Sub))
        ' Runs before the queued action, so the dialog's text is read while it is still open.
        shown.Add(If(refund IsNot Nothing, refund.CardDetails, f.Controls.Find("lblText", True)(0).Text))
    End Sub

    ' Loyalty points redeemed on a payment panel come off the amount due and stay off while the
    ' panel reloads; redeeming again replaces the first discount instead of adding to it. The
    ' loyalty dialog is answered as its Redeem leaves it: Redemption holds the discount in pence.
    <Theory>
    <InlineData(GetType(DmsPaymentMethod))>
    <InlineData(GetType(DmsMultiPaymentMethod))>
    Public Sub TakesRedeemedLoyaltyPointsOffTheAmountDue(panelType As Type)
        ' Read by the tick handler, so each redeem hands the dialog whatever value is set just
        ' before it.
        Dim discount = 0
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    Dim f = Application.OpenForms.OfType(Of frmLoyaltyPoints)().FirstOrDefault()
                                    ' Waits until the loyalty dialog is visible, since it may be
                                    ' found in OpenForms before it shows.
                                    If f Is Nothing OrElse Not f.Visible Then Return
                                    ' The dialog's clsDmsData lives in frmDmsBase's private dms
                                    ' field. A Redemption record is created on it to stand in for
                                    ' what Redeem leaves behind.
                                    Dim fdms = CType(GetType(frmDmsBase).GetField("dms", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), clsDmsData)
                                    fdms.CreateRecordOnly("Redemption")
                                    fdms.data("Redemption", 1) = CStr(discount)
                                    CType(f.Controls.Find("btnClose", True)(0), DmsButton).PerformClick()
                                End Sub
        Dim dms As New clsDmsData
        dms.CreateRecordOnly("Pay")
        Using form As New Form, panel As Control = CType(Activator.CreateInstance(panelType), Control)
            Dim pay As Object = panel
            panel.Name = "Pay"
            form.Controls.Add(panel)
            pay.RecordName = "Pay"
            pay.Amc = 1
            pay.InvoiceTotal = "5000"
            pay.DmsDataControl = dms
            form.Show()
            ' The redeem handler is private, so it is invoked by reflection with the panel as
            ' sender.
            Dim redeem = panelType.GetMethod("btnAllocatePoints_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            closer.Start()
            Try
                discount = 500
                ' The redeem handler shows the loyalty dialog modally; the timer fills in the
                ' discount and closes it.
                redeem.Invoke(panel, {panel, EventArgs.Empty})
                ' 5000 minus the 500 discount gives 4500.
                Assert.Equal("4500", CStr(pay.InvoiceTotal))
                discount = 300
                redeem.Invoke(panel, {panel, EventArgs.Empty})
                ' The 300 discount replaces the 500 rather than stacking: 5000 - 300 = 4700, not
                ' 4500 - 300 = 4200.
                Assert.Equal("4700", CStr(pay.InvoiceTotal))
            Finally
                closer.Dispose()
            End Try
        End Using
    End Sub
    ' A loyalty card search that finds no one, after one that found a customer, returns no customer
    ' and offers no redeeming.
    <Fact>
    Public Sub ReturnsNoCustomerAfterASearchForAnUnknownCard()
        ' Card C1 finds customer 100 with a reply of 1þ100þþ500; any other card gets 0, meaning
        ' nothing was found.
        Using answers = _server.Answering(Function(prog, data) If(prog <> "WIN.CUSTOMER.SEARCH.LOYALTY.CARD", Nothing, If(data.StartsWith("C1"), "1þ100þþ500", "0"))),
              loyalty As New frmLoyaltyPoints(0)
            loyalty.Show()
            Dim card = CType(loyalty.Controls.Find("DmsTextBox1", True)(0), DmsTextBox)
            Dim search = CType(loyalty.Controls.Find("btnSearch", True)(0), Button)
            card.Text = "C1"
            ' Focus moves off the card box before the search button is clicked, as a user's would.
            card.Focus()
            search.Focus()
            search.PerformClick()
            Assert.Equal("100", loyalty.CustomerId)
            card.Text = "C2"
            card.Focus()
            search.Focus()
            search.PerformClick()
            ' The second search must clear the customer found by the first rather than keep it.
            Assert.Null(loyalty.CustomerId)
            ' With no customer found, redeeming stays disabled.
            Assert.False(loyalty.Controls.Find("btnRedeem", True)(0).Enabled)
        End Using
    End Sub
End Class
