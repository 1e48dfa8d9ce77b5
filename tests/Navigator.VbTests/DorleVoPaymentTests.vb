Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports Microsoft.Win32
Imports Xunit

' Job 2 of DorleVo: a card payment on a PaymentSense terminal and its refund. The terminal
' service is an outside web service at the address in the branch's PAYMENTSENSE.SETTINGS; the
' test answers it on 127.0.0.1.
<Collection("DmsServer")>
Public Class DorleVoPaymentTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub TakesACardPaymentOnATerminalAndRefundsIt()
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
                         Dim path = ctx.Request.Url.AbsolutePath
                         Dim reply = "{""notifications"":[""TRANSACTION_FINISHED""],""transactionResult"":""SUCCESSFUL""}"
                         If ctx.Request.HttpMethod = "POST" Then
                             SyncLock requests
                                 requests.Add($"{ctx.Request.Headers("Authorization")} {path} {body}")
                                 reply = $"{{""requestId"":""R{requests.Count}"",""location"":""{url}{path.TrimStart("/"c)}/R{requests.Count}""}}"
                             End SyncLock
                             ctx.Response.StatusCode = 201
                         End If
                         Dim bytes = Encoding.UTF8.GetBytes(reply)
                         ctx.Response.ContentType = "application/json"
                         ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                         ctx.Response.Close()
                     End While
                 End Sub)
        Dim dms As New clsDmsData
        dms.createrecord("ps", "PARAMETERS", "PAYMENTSENSE.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        dms.data("ps", 1, 1) = url
        dms.data("ps", 2, 1) = "key"
        dms.data("ps", 3, 1) = "user"
        dms.WriteRecord("ps")
        Dim setup = Registry.CurrentUser.CreateSubKey("Software\Dms\Setup")
        setup.SetValue("PaymentSenseTpi", "T1")
        ' The transaction dialog is modal: close it once it shows its outcome.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmPaymentSenseTransaction)().ToList()
                                        Dim close = f.Controls.Find("btnClose", True)(0)
                                        If close.Visible Then CType(close, Button).PerformClick()
                                    Next
                                End Sub
        closer.Start()
        Try
            Dim sale As Object() = New DmsPaymentSense(1).ProcessCreditCardTransaction(1250).Result
            Dim refund As Object() = New DmsPaymentSense(1).ProcessCreditCardTransaction(-1250).Result
            Assert.Equal({True, "R1"}, sale)
            Assert.Equal({True, "R2"}, refund)
            Dim auth = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes("user:key"))
            Assert.Equal($"{auth} /pac/terminals/T1/transactions {{""transactionType"":""SALE"",""amount"":1250,""currency"":""GBP""}}", requests(0))
            Assert.Equal($"{auth} /pac/terminals/T1/transactions {{""transactionType"":""REFUND"",""amount"":1250,""currency"":""GBP""}}", requests(1))
        Finally
            closer.Dispose()
            setup.DeleteValue("PaymentSenseTpi", False)
            listener.Close()
        End Try
    End Sub
End Class
