' Lists Paylink refunds and lets the user refund a selected one. Selecting a row reads its audit
' record, asks the web API for the card transaction with a GET, and shows the details in a
' confirmation dialog; if the user confirms, the refund is POSTed as JSON. The in-memory "report"
' record holds the report type used by every reload, and field 1 of "serverSettings" supplies the
' API base URL. WebApiPath is shared state that GetRefundInfo must set before calling CallWebApi.
Imports System.Net.Http
Imports Core.Services
Imports Newtonsoft.Json
Public Class frmPayLinkRefundReport
    Inherits DorleVo.frmDmsBase


    ''' <summary>
    ''' The aliases share the underlying values, so PayLinkRefunds equals All (0) and Sales equals
    ''' VehicleSales (2).
    ''' </summary>
    Public Enum ReportType
        All
        WorkShop
        VehicleSales
        ' Other names the designer files use for these values (aliases).
        PayLinkRefunds = All
        Sales = VehicleSales
    End Enum
    Public Sub New(reportType As ReportType)
        dms.CreateRecordOnly("report")
        ' The report type goes into field 1 of the "report" record, which every report load passes
        ' as its argument.
        dms.Data("report", 1, 0, 0) = reportType

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Field 1 of this settings record is the base URL for both the GET and the POST refund
        ' endpoints.
        dms.createrecord("serverSettings", "DMS.TEXT", "EMAIL.LINK.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub refundReport_RowSelected2(rowNo As Integer) Handles refundReport.RowSelected2
        ' A rowNo of -1 means no row is selected; column 0 of a row is the key of its
        ' PAYMENTSENSE.AUDIT record.
        If rowNo <> -1 Then
            LogId = refundReport(rowNo, 0)
            GetRefundInfo(LogId)
        End If
    End Sub
    Private Property LogId

    ''' <summary>
    ''' GetRefundInfo first sets this to the GET query URL, then resets it to the POST URL just
    ''' before CallWebApi reads it.
    ''' </summary>
    Private Property WebApiPath
    ''' <summary>
    ''' These fields feed the GET query string, and the whole object is serialized as the POST body.
    ''' </summary>
    Private Class SendData
        Public Reference As String
        Public TransactionId As String
        Public InvoiceValue As String
        Public Site As String
        Public Token As String
    End Class
    Private Class PayLinkRefundInfo
        ''' <summary>
        ''' A Status of 0 is treated as a successful refund.
        ''' </summary>
        Public Status As Int32
        Public Message As String
    End Class
    Private Async Sub btnMimetoReport_Click(sender As Object, e As EventArgs) Handles btnMimetoReport.Click
        Await refundReport.PopulateCallAsync("PAYLINK.REFUND.REPORT", dms.Record("report"), False)
    End Sub
    Private Async Sub GetRefundInfo(logId)


        dms.createrecord("refund", "PAYMENTSENSE.AUDIT", logId, clsDmsData.ReadAction.ReadRecord)

        Dim sendDataInfo As New SendData()
        ' Only the part of the server name before the first dot is kept, so "alpha.local" gives
        ' "alpha".
        sendDataInfo.Site = dms.GetDmsServerName.Split(".")(0)
        sendDataInfo.Reference = dms.Data("refund", 2, 0, 0)
        sendDataInfo.TransactionId = dms.Data("refund", 5, 0, 0)
        sendDataInfo.InvoiceValue = dms.Data("refund", 1, 0, 0)
        sendDataInfo.Token = dms.Data("refund", 4, 0, 0)
        Dim getData = String.Format("site={0}&order={1}&token={2}", sendDataInfo.Site, sendDataInfo.Reference, sendDataInfo.Token)
        WebApiPath = String.Format("{0}/payments/refunds?{1}", dms.data("serverSettings", 1, 0, 0), getData)

        Dim client = New HttpClient()
        Dim uri As Uri = New Uri(WebApiPath)
        Try
            Dim resp = Await client.GetAsync(uri)
            Dim result As String = Await resp.Content.ReadAsStringAsync()
            Select Case result

                ' A literal "Error" body counts as a failure; any other body is parsed as JSON.
                Case "Error"
                    clsDmsData.DmsMsgbox("There was an error in communication with server. Can you try again later please?", MsgBoxStyle.OkOnly, "Paylink Refund Error")
                    ' Exit Try skips to the report reload at the end of the method.
                    Exit Try

                Case Else
                    Dim apiInfo = JsonConvert.DeserializeObject(Of PayLinkRefundApiInfo)(result)

                    Dim cancelled As Boolean = True
                    'show transaction data
                    Using frmPayLinkRefund As New frmPayLinkRefund
                        Dim cardDetails = ""
                        ' The stored value is divided by 100 for display, so 1250 shows as £12.5.
                        cardDetails = String.Format("Invoice value: £{0}", CType(sendDataInfo.InvoiceValue, Double) / 100)
                        cardDetails = String.Format("{0}{1}Transaction date and time: {2}{3}", cardDetails, Environment.NewLine, apiInfo.TransactionDateTime, Environment.NewLine)
                        cardDetails = String.Format("{0}Name on the card: {1}{2}", cardDetails, apiInfo.CardName, Environment.NewLine)
                        cardDetails = String.Format("{0}Postcode: {1}{2}", cardDetails, apiInfo.BillingAddress.Postcode, Environment.NewLine)
                        cardDetails = String.Format("{0}{1}Card number: {2}", cardDetails, Environment.NewLine, apiInfo.CardNumber)

                        frmPayLinkRefund.CardDetails = cardDetails
                        frmPayLinkRefund.Text = String.Format("Refund - {0}", sendDataInfo.Reference)
                        frmPayLinkRefund.ShowDialog()
                        ' cancelled starts as True and takes the dialog's answer, so a cancelled
                        ' dialog stops the method before any POST.
                        cancelled = frmPayLinkRefund.Canceled
                    End Using

                    If cancelled Then Exit Try
                    WebApiPath = String.Format("{0}/payments/refunds", dms.data("serverSettings", 1, 0, 0))
                    ' The POST carries the crossReference from the GET response instead of the
                    ' audit record's transaction id.
                    sendDataInfo.TransactionId = apiInfo.crossReference
                    Dim response = Await CallWebApi(sendDataInfo)

                    ' If CallWebApi returned "Error", that text is not valid JSON, so
                    ' deserializing throws and the catch below shows the message.
                    Dim info = JsonConvert.DeserializeObject(Of PayLinkRefundInfo)(response)
                    If info.Status = "0" Then
                        clsDmsData.DmsMsgbox("The refund is done.", MsgBoxStyle.OkOnly, "Paylink Refund - Success")
                    Else
                        clsDmsData.DmsMsgbox("There was an error in communication with server. Can you try again later please?", MsgBoxStyle.OkOnly, "Paylink Refund Error")
                    End If
            End Select

        Catch ex As Exception
            clsDmsData.DmsMsgbox("There was an error in communication with server. Can you try again later please?", MsgBoxStyle.OkOnly, "Paylink Refund Error")
        End Try
        ' The report reloads on every path, including after a caught error, so the grid reflects
        ' any change.
        Await refundReport.PopulateCallAsync("PAYLINK.REFUND.REPORT", dms.Record("report"), False)
    End Sub

    ''' <summary>
    ''' Any exception during the POST becomes the string "Error", so callers get no exception. A
    ''' non-success HTTP status still returns its body.
    ''' </summary>
    Private Async Function CallWebApi(sendDataInfo As SendData) As Task(Of String)

        Dim client = New HttpClient()
        Dim uri As Uri = New Uri(WebApiPath)
        Dim inputJson = JsonConvert.SerializeObject(sendDataInfo)
        Dim res As String
        client.DefaultRequestHeaders.Accept.Clear()
        Dim data As HttpContent = New StringContent(inputJson, System.Text.Encoding.UTF8, "application/json")
        Try
            Dim resp As HttpResponseMessage = Await client.PostAsync(uri, data)
            res = Await resp.Content.ReadAsStringAsync()
        Catch ex As Exception
            res = "Error"
        End Try

        Return res
    End Function
End Class
