' Connects the program to card terminals for taking payments and fetching terminal reports. The
' constructor loads connection settings for one branch from stored records and persistent
' settings, and the other methods reuse those fields. ProcessCreditCardTransaction picks a route:
' an Adyen terminal when one is configured, otherwise PaymentSense, where it may first call
' ListCreditCardTerminals so the user can choose a terminal before the transaction dialog runs.
' retrievePACReport posts a report request and polls it until it ends. Results come back as
' two-item arrays whose first item is a success flag, and two helpers turn JSON text into
' DataTables.
Imports NavigatorPaymentSense
Imports Newtonsoft.Json
Public Class CardPayment

    Dim _baseAddress As String = ""
    Dim _apiKey As String = ""
    Dim _user As String = ""
    Dim _dms As clsDmsData
    Dim _tpiId As String = ""
    Dim softwareHouseId As String = ""
    Dim installerId As String = ""
    Dim apiVer As String = ""
    ''' <summary>
    ''' Built once in the constructor from the current time, so every payment made through one
    ''' instance uses the same reference.
    ''' </summary>
    Dim adyenRefNum As String = ""
    Dim adyenTerm As String = ""
    Dim brNumber As Integer

    ''' <summary>
    ''' Fields 1 to 5 of the settings record are read for the given branch, while field 6 (the API
    ''' version) is read with 0 in place of the branch. A non-empty static record then replaces the
    ''' software house, installer and API version values.
    ''' </summary>
    Sub New(ByVal branchNo As Integer)
        _dms = New clsDmsData
        _dms.createrecord("PSenseSettings", "PARAMETERS", "PAYMENTSENSE.SETTINGS", clsDmsData.ReadAction.ReadandCache)
        _baseAddress = _dms.get_data("PSenseSettings", 1, branchNo, 0)
        _apiKey = _dms.get_data("PSenseSettings", 2, branchNo, 0)
        _user = _dms.get_data("PSenseSettings", 3, branchNo, 0)
        softwareHouseId = _dms.get_data("PSenseSettings", 4, branchNo, 0)
        installerId = _dms.get_data("PSenseSettings", 5, branchNo, 0)
        apiVer = _dms.get_data("PSenseSettings", 6, 0, 0)
        _dms.createrecord("PSenseSettingsSTATIC", "DMS.TEXT", "PAYMENTSENSE.SETTINGS.STATIC", clsDmsData.ReadAction.ReadandCache)
        If _dms.get_data("PSenseSettingsSTATIC", 1, 0, 0) <> "" Then
            softwareHouseId = _dms.get_data("PSenseSettingsSTATIC", 1, 0, 0)
            installerId = _dms.get_data("PSenseSettingsSTATIC", 2, 0, 0)
            apiVer = _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0)
        End If
        ' The static API version wins even when static field 1 is empty and the block above was
        ' skipped.
        If _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0) <> "" Then apiVer = _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0)
        Dim ManageSetting As New PersistentSettings
        _tpiId = ManageSetting.Settings.PaymentSenseTpi
        ' The text form of Date.Now depends on the current culture; only spaces, slashes and
        ' colons are removed, so any other separators stay in the reference.
        adyenRefNum = Date.Now.ToString.Replace(" ", "").Replace("/", "").Replace(":", "")
        adyenTerm = ManageSetting.Settings.EdyenTerminal
        brNumber = branchNo
    End Sub

    ''' <summary>
    ''' Takes the first JSON array found in document order and keeps only each object's scalar
    ''' properties. For example, {"data":[{"id":1,"tags":["x"]}]} gives a table with an id column
    ''' and no tags column. If the text has no array, First throws.
    ''' </summary>
    Function GetDataTableFromJsonString(ByVal json As String) As DataTable
        Dim jsonlinq As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(json)
        Dim sourceArray As Newtonsoft.Json.Linq.JToken = jsonlinq.Descendants().Where(Function(d) TypeOf d Is Newtonsoft.Json.Linq.JArray).First()
        Dim flattenArray As New Newtonsoft.Json.Linq.JArray
        ' Array elements that are not objects are skipped by Children(Of JObject).
        For Each row As Newtonsoft.Json.Linq.JObject In sourceArray.Children(Of Newtonsoft.Json.Linq.JObject)()
            Dim r As New Newtonsoft.Json.Linq.JObject
            For Each column As Newtonsoft.Json.Linq.JProperty In row.Properties
                If TypeOf column.Value Is Newtonsoft.Json.Linq.JValue Then
                    r.Add(column.Name, column.Value)
                End If
            Next
            flattenArray.Add(r)
        Next
        Return JsonConvert.DeserializeObject(Of DataTable)(flattenArray.ToString())
    End Function


    ''' <summary>
    ''' Splits the text by hand instead of parsing it. Square brackets are stripped, rows are split
    ''' on "},{", and each row is split on commas. Column names come from the first row only. Each
    ''' remaining row is then filled by name.
    ''' </summary>
    Protected Function ConvertJsonToDatatable(ByVal jsonString As String) As DataTable
        Dim dataTable As DataTable = New DataTable()
        Dim RowList() As String = System.Text.RegularExpressions.Regex.Split(jsonString.Replace("[", "").Replace("]", ""), "},{")
        Dim ColumnList As List(Of String) = New List(Of String)()
        For Each row As String In RowList
            Dim RowValuesList() As String = System.Text.RegularExpressions.Regex.Split(row.Replace("{", "").Replace("}", ""), ",")

            For Each col As String In RowValuesList

                Try

                    Dim index As Integer = col.IndexOf(":")
                    ' For "name":5 the colon is at index 6, so Substring(0, 5) gives "name with
                    ' its closing quote dropped, and the opening quote is removed when the name is
                    ' stored.
                    Dim ColName As String = col.Substring(0, index - 1)
                    Dim ColValue As String = col.Substring(index + 1)
                    If Not ColumnList.Contains(ColName) Then
                        ColumnList.Add(ColName.Replace("""", ""))
                    End If
                Catch ex As Exception
                    Throw New Exception(String.Format("Error Parsing Column Name : {0}", col))
                End Try

            Next

            ' Stops after the first row, so keys that appear only in later rows get no column.
            Exit For
        Next

        For Each colName In ColumnList
            dataTable.Columns.Add(colName)
        Next

        For Each row As String In RowList
            Dim RowValues() As String = System.Text.RegularExpressions.Regex.Split(row.Replace("{", "").Replace("}", ""), ",")
            Dim dataRow As DataRow = dataTable.NewRow()
            For Each col As String In RowValues

                Try
                    Dim index As Integer = col.IndexOf(":")
                    Dim ColName As String = col.Substring(0, index - 1).Replace("""", "")
                    Dim ColValue As String = col.Substring(index + 1).Replace("""", "")
                    ' A piece with no matching column or no colon throws here and is skipped,
                    ' leaving that cell empty rather than failing the row.
                    dataRow(ColName) = ColValue
                Catch mse As Exception

                End Try
            Next

            dataTable.Rows.Add(dataRow)
        Next
        Return dataTable
    End Function

    ''' <summary>
    ''' Returns {True, DataView} on success. It returns {False, False} after a message when the
    ''' terminal list is null or empty, and both cases are reported as an unauthorized connection.
    ''' </summary>
    Public Async Function ListCreditCardTerminals() As Task(Of Object)
        Dim ds As New DataSet
        Using ops As New ConnectPaymentSense.Operations(_baseAddress, _apiKey, _user, softwareHouseId, installerId, apiVer)
            Dim Results As List(Of terminal) = (Await ops.GetTerminalListAsync)
            If Results Is Nothing OrElse Results.Count = 0 Then
                clsDmsData.DmsMsgbox("Unauthorized connection: please check your host and password!", MsgBoxStyle.OkOnly, Nothing)
                Return New Boolean() {False, False}
            Else
                Dim capNames As String = ""
                Dim table As DataTable = ds.Tables.Add("Data")
                With table
                    .Columns.Add("Tpi", GetType(String))
                    .Columns.Add("Status", GetType(String))
                    .Columns.Add("Currency", GetType(String))
                    .Columns.Add("Capabilities", GetType(String))
                    .Columns.Add("Location", GetType(String))
                End With
                table.BeginLoadData()
                For Each Reply In Results
                    Dim row As DataRow = table.NewRow()
                    row("Tpi") = Reply.Tpi
                    row("Status") = Reply.Status
                    row("Currency") = Reply.Currency
                    capNames = ""
                    For Each cap In Reply.Capabilities
                        ' Every capability is followed by ", ", so SALE and REFUND give "SALE,
                        ' REFUND, " with a trailing separator.
                        capNames = capNames & cap & ", "
                    Next
                    row("Capabilities") = capNames
                    row("Location") = Reply.Location
                    table.Rows.Add(row)
                Next
                ' Marks the loaded rows as unchanged before the view is handed to the terminal
                ' chooser.
                table.AcceptChanges()
                table.EndLoadData()
                Dim view As DataView = ds.Tables("Data").DefaultView
                Return New Object() {True, view}
            End If
        End Using
    End Function
    ''' <summary>
    ''' Return shapes: Adyen success {True, result(1)}, Adyen failure {False, result(2)}, no
    ''' terminal chosen {True, False}, PaymentSense success {True, ReqID}, cancelled dialog {False,
    ''' False}, and neither route available {False, "NoSetUp"}.
    ''' </summary>
    Public Async Function ProcessCreditCardTransaction(amount As Integer) As Task(Of Object)
        Dim selectedTerm As Object = Nothing
        ' With an Adyen terminal set but an amount of zero or less, this test fails and so does
        ' the next one, which requires an empty Adyen terminal, so the call ends in "NoSetUp".
        If adyenTerm <> "" And amount > 0 Then
            Dim result As New List(Of String)
            Dim addy As New AdyenTerminal(adyenTerm, amount, adyenRefNum, brNumber)
            result = addy.MakePayment()
            ' The list from MakePayment is read by position: item 0 holds the status, item 1 the
            ' success value and item 2 the failure text.
            If result.Item(0) = "Success" Then
                selectedTerm = New Object() {True, result(1)}
            Else
                selectedTerm = New Object() {False, result(2)}
            End If

        ElseIf _dms.hasLicence("PAYMENTSENSE") And adyenTerm = "" Then
            Dim TerminalID As String = ""
            ' A stored TPI skips the terminal list; without one, the user picks from the live
            ' list, and a failed list or cancelled dialog leaves TerminalID empty.
            If _tpiId = "" Then
                Dim chooseRequest As Object = Await ListCreditCardTerminals()
                ' Item 0 is True only when ListCreditCardTerminals built the view, so item 1 is a
                ' DataView here.
                If chooseRequest(0) Then
                    Using FTerm As New frmPaymentSenseChooseTerminal(chooseRequest(1))
                        If FTerm.ShowDialog = DialogResult.OK Then TerminalID = FTerm.SelectedTerminal
                    End Using
                End If
            Else
                TerminalID = _tpiId
            End If
            If TerminalID = "" Then
                ' An empty terminal gives {True, False}, which differs from the {False, False}
                ' returned for a cancelled transaction.
                selectedTerm = New Boolean() {True, False}
            Else
                Using FTransact As New frmPaymentSenseTransaction(_baseAddress, _apiKey, _user, amount, TerminalID, softwareHouseId, installerId, apiVer)
                    FTransact.ShowDialog()
                    If FTransact.DialogResult = DialogResult.OK Then selectedTerm = New Object() {True, FTransact.ReqID} Else selectedTerm = New Boolean() {False, False}
                End Using
            End If
        Else
            selectedTerm = New Object() {False, "NoSetUp"}
        End If


        Return selectedTerm
    End Function

    ''' <summary>
    ''' Polls about once a second while the service gives no result yet, and stops on COMPLETED,
    ''' TIMED_OUT or any other result, such as a failure. The report is saved to a file, and the
    ''' returned DataTable is always empty.
    ''' </summary>
    Public Async Function retrievePACReport(reportType As String) As Task(Of Object)
        Try
            Dim usingCsv As Boolean = False
            Dim DT As New DataTable
            Using ops As New ConnectPaymentSense.Operations(_baseAddress, _apiKey, _user, softwareHouseId, installerId, apiVer)
                Dim ManageSetting As New PersistentSettings
                Dim terminal As String = ManageSetting.Settings.PaymentSenseTpi
                Dim reqID As String = ""
                Dim booIsfinished As Boolean = False
                Dim respString As String = ""
                Dim report As New NavigatorPaymentSense.reportRequest
                report.reportType = reportType
                ' The terminal comes from the persistent PaymentSense TPI setting, not from the
                ' constructor's copy, and the request ID from this post drives the polling below.
                Dim list As requestLocationResponseReport = Await ops.PostReportAsync(terminal, report)

                If list.StatusCode = "Unauthorized" Then
                    clsDmsData.DmsMsgbox("Unauthorized connection: please check your host and password!", MsgBoxStyle.OkOnly, Nothing)
                    ' Returning here leaves the Using block, so the operations object is still
                    ' disposed.
                    Return New Boolean() {False, False}
                End If
                reqID = list.requestId
                Do Until booIsfinished
                    Dim progress = Await ops.GetReportAsync(terminal, reqID)
                    ' An empty result matches no case, so the loop keeps polling until the service
                    ' reports something.
                    Select Case progress.reportResult
                        Case "COMPLETED"
                            booIsfinished = True
                            Dim respct = Await ops.GetReportRawAsync(terminal, reqID)
                            respString = respct.ToString
                            ' Turns the raw JSON into lines: braces become parentheses followed by
                            ' a line break, and every comma becomes a line break. For example,
                            ' {"a":1,"b":2} becomes "(", then "a":1, then "b":2), each on its own
                            ' line.
                            respString = respString.Replace("}", ")" & vbCrLf).Replace("{", "(" & vbCrLf).Replace("\u00a3", "   £").Replace(",", vbCrLf)
                            Dim Dat As DateTime = Date.Now
                            ' The date parts are zero-padded and run to the millisecond, so each
                            ' report gets its own file.
                            Dim filePath As String = Dat.ToString("yyyyMMddHHmmssfff")
                            Dim savepath As String = ManageSetting.Settings.PaymentSenseReportDirectory
                            Dim FinalRes As New IO.StreamWriter(savepath & "\PaymentSenseReport" & filePath & ".txt")
                            FinalRes.Write(respString)
                            FinalRes.Close()
                            usingCsv = True
                        Case "TIMED_OUT"
                            booIsfinished = True
                            clsDmsData.DmsMsgbox("Report request has timed out!", MsgBoxStyle.OkOnly, Nothing)
                            usingCsv = False
                        ' Catches any other non-empty result and shows it in the message.
                        Case Is <> ""
                            booIsfinished = True
                            clsDmsData.DmsMsgbox("Report request failed: " & progress.reportResult, MsgBoxStyle.OkOnly, Nothing)
                            usingCsv = False
                    End Select
                    ' The delay also runs once after the final result, before the loop ends.
                    Await Task.Delay(999)
                Loop
                ' usingCsv is True only after a COMPLETED report was written to its file.
                Return New Object() {usingCsv, DT}
            End Using
        Catch ex As Exception
            ' Every exception, including a failed file write, is shown with its own message,
            ' and the method then returns {False, False}.
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
        Return New Boolean() {False, False}
    End Function
End Class
