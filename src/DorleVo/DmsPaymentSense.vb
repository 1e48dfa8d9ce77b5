' Connects the DMS to PaymentSense card terminals for taking card payments, listing terminals and
' fetching reports. The constructor loads connection settings once, and every later call passes
' them to ConnectPaymentSense.Operations or to the transaction form. ProcessCreditCardTransaction
' calls ListCreditCardTerminals when no terminal is configured, and public results come back as
' two-element arrays whose first item is a success flag. Option Strict Off lets those Object
' arrays be indexed and their items tested as Booleans without casts. The two JSON helpers turn a
' JSON array of flat objects into a DataTable.
Option Strict Off
Imports System.Data.DataTable
Imports System.Net.Http
Imports Core.Services
Imports Core.Services.ClientApi.Modules.CardTerminal
Imports NavigatorPaymentSense
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class DmsPaymentSense

    Private _baseAddress As String = ""
    Private _apiKey As String = ""
    Private _user As String = ""
    ''' <summary>
    ''' Holds the settings records opened in the constructor, which are read back by the names given
    ''' to createrecord.
    ''' </summary>
    Private _dms As New clsDmsData
    ''' <summary>
    ''' An empty value here makes ProcessCreditCardTransaction ask the user to pick a terminal.
    ''' </summary>
    Private _tpiId As String = ""
    'dont think these are needed
    Private softwareHouseId As String = ""
    Private installerId As String = ""
    'these remain in settings 
    Private apiVer As String = ""

    ''' <summary>
    ''' Fields 1 to 5 of the branch settings record are read at position branchNo, while field 6 is
    ''' read at position 0 for every branch.
    ''' </summary>
    Sub New(ByVal branchNo As Integer)
        _dms.createrecord("PSenseSettings", "PARAMETERS", "PAYMENTSENSE.SETTINGS", clsDmsData.ReadAction.ReadRecord)
        _baseAddress = _dms.get_data("PSenseSettings", 1, branchNo, 0)
        _apiKey = _dms.get_data("PSenseSettings", 2, branchNo, 0)
        _user = _dms.get_data("PSenseSettings", 3, branchNo, 0)
        softwareHouseId = _dms.get_data("PSenseSettings", 4, branchNo, 0)
        installerId = _dms.get_data("PSenseSettings", 5, branchNo, 0)
        apiVer = _dms.get_data("PSenseSettings", 6, 0, 0)

        _dms.createrecord("PSenseSettingsSTATIC", "DMS.TEXT", "PAYMENTSENSE.SETTINGS.STATIC", clsDmsData.ReadAction.ReadRecord)
        ' A non-empty first field in the static record replaces softwareHouseId, installerId and
        ' apiVer together, so branch values for these three are then ignored.
        If _dms.get_data("PSenseSettingsSTATIC", 1, 0, 0) <> "" Then
            softwareHouseId = _dms.get_data("PSenseSettingsSTATIC", 1, 0, 0)
            installerId = _dms.get_data("PSenseSettingsSTATIC", 2, 0, 0)
            apiVer = _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0)
        End If
        ' apiVer is also taken from the static record whenever that record holds one.
        If _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0) <> "" Then
            apiVer = _dms.get_data("PSenseSettingsSTATIC", 3, 0, 0)
        End If
        Dim sets As New PersistentSettings
        _tpiId = sets.Settings.PaymentSenseTpi
    End Sub

    ''' <summary>
    ''' JObject.Parse needs an object at the root, and First() throws when the document holds no
    ''' array. Only scalar properties are kept, so {"a":[{"x":1,"y":{"z":2}}]} yields one row with a
    ''' single column x.
    ''' </summary>
    Function GetDataTableFromJsonString(ByVal json As String) As DataTable
        'this should now work with multiple rows
        Dim jsonParsed = JObject.Parse(json)

        Dim r As JToken
        ' Descendants runs in document order, so this is the first array met in the text, even if
        ' it is nested inside another one.
        r = (From item In jsonParsed.Descendants
                  Where TypeOf item Is JArray).First() 'select first array

        Dim newjarr As New JArray 'create a new selection to hold the values
        For Each item In r.Children(Of JObject)()
            Dim obj As New JObject
            For Each [property] In item.Properties
                If TypeOf [property].Value Is JValue Then
                    obj.Add([property].Name, [property].Value)
                End If
            Next
            newjarr.Add(obj)
        Next

        Return JsonConvert.DeserializeObject(Of DataTable)(newjarr.ToString)

    End Function

    ''' <summary>
    ''' The JSON is parsed by plain text splitting, so it fits only an array of flat objects. Quotes
    ''' are removed from keys and values, and every value is stored as a string. Empty input leaves
    ''' one empty piece, which has no colon and so raises the parse error.
    ''' </summary>
    Protected Function ConvertJsonToDatatable(ByVal jsonString As String) As DataTable
        Dim dt As New DataTable()

        'remove [ and ]
        'split sets of data
        Dim rows As String() = System.Text.RegularExpressions.Regex.Split(jsonString.Replace("[", "").Replace("]", ""), "},{")

        Dim columns As New List(Of String)
        For Each row In rows
            'split keys and values
            Dim keyValues As String() = System.Text.RegularExpressions.Regex.Split(row.Replace("{", "").Replace("}", ""), ",")

            'split key from value
            'assume: no commas inside key or value
            For Each keyValue In keyValues
                Try
                    'get the key 
                    Dim idx As Integer = keyValue.IndexOf(":")
                    ' For "a":"1", idx is 3, so Substring(0, 2) keeps the opening quote and the a
                    ' and drops the closing quote. When there is no colon, idx is -1 and Substring
                    ' throws.
                    Dim key As String = keyValue.Substring(0, idx - 1)
                    Dim value As String = keyValue.Substring(idx + 1)
                    'add key to column collection
                    If Not columns.Contains(key) Then
                        columns.Add(key.Replace("""", ""))
                    End If
                Catch ex As Exception
                    Throw New Exception(String.Format("Error Parsing Column Name : {0}", keyValue))
                End Try
            Next

            ' The first row decides the starting columns. A key that appears only in later rows is
            ' added as a column when the data is loaded below.
            Exit For
        Next

        'load columns
        For Each Column In columns
            dt.Columns.Add(Column)
        Next

        'load Data
        For Each row In rows
            Dim dr As DataRow
            dr = dt.NewRow()
            Dim keyValues As String() = System.Text.RegularExpressions.Regex.Split(row.Replace("{", "").Replace("}", ""), ",")
            'assume: no commas inside key or value

            For Each keyValue In keyValues
                Try

                    'get the key 
                    Dim idx As Integer = keyValue.IndexOf(":")
                    Dim key As String = keyValue.Substring(0, idx - 1).Replace("""", "")
                    Dim value As String = keyValue.Substring(idx + 1).Replace("""", "")

                    ' A key missing from the first row gets its column here, and earlier rows
                    ' leave that column as DBNull.
                    If Not dt.Columns.Contains(key) Then
                        dt.Columns.Add(key)
                    End If
                    dr(key) = value
                Catch ex As Exception
                    Throw New Exception(String.Format("Error Parsing Column Name : {0}", keyValue))
                End Try
            Next
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' The result is {True, request id} only when the transaction form closes with OK. Any other
    ''' outcome, including having no terminal to use, gives {False, Nothing}.
    ''' </summary>
    Public Async Function ProcessCreditCardTransaction(ByVal amount As Integer) As Task(Of Object)
        Dim result

        Dim terminalId As String = ""
        If _tpiId = "" Then
            Dim terminals = Await ListCreditCardTerminals()

            ' ListCreditCardTerminals returns {success, DataView}, and the view is what the
            ' chooser form is given.
            If terminals(0) Then
                Using f As New frmPaymentSenseChooseTerminal(terminals(1))
                    If f.ShowDialog() = DialogResult.OK Then
                        terminalId = f.SelectedTerminal
                    End If
                End Using
            End If
        Else
            terminalId = _tpiId
        End If
        If terminalId = "" Then
            result = {False, Nothing}
        Else
            ' The form receives every connection setting loaded by the constructor, along with the
            ' amount and the terminal.
            Using frm As New frmPaymentSenseTransaction(_baseAddress, _apiKey, _user, amount, terminalId, softwareHouseId, installerId, apiVer)
                frm.ShowDialog()
                If frm.DialogResult = DialogResult.OK Then
                    result = {True, frm.ReqID}
                Else
                    result = {False, Nothing}
                End If
            End Using
        End If

        Return result
    End Function

    ''' <summary>
    ''' The terminal id is read again from PersistentSettings here and not from the field set in the
    ''' constructor. The first item of the result is True only after a COMPLETED report has been
    ''' written to a file.
    ''' </summary>
    Public Async Function retrievePACReport(ByVal reportType As String) As Task(Of Object)
        Dim result As Object
        Try
            Dim _moreResultsExpected As Boolean = False
            Dim reportData As New DataTable

            Using connect As New ConnectPaymentSense.Operations(_baseAddress, _apiKey, _user, softwareHouseId, installerId, apiVer)
                Dim _sets As New PersistentSettings
                Dim _tpiId As String = _sets.Settings.PaymentSenseTpi
                Dim _requestId As String = ""
                Dim _reportReady As Boolean = False

                Dim paymentResult As String = ""
                Dim reportRequest As New reportRequest With {.reportType = reportType}

                ' The request id from this response is the key for every later poll and for the
                ' raw fetch.
                Dim requestLocationResponse As requestLocationResponseReport = Await connect.PostReportAsync(_tpiId, reportRequest)

                ' Returning here inside the Using still disposes the connection.
                If requestLocationResponse.StatusCode = "Unauthorized" Then
                    clsDmsData.DmsMsgbox("Unauthorized connection: please check your host and password!", MsgBoxStyle.OkOnly, Nothing)
                    Return {False, Nothing}
                End If

                _requestId = requestLocationResponse.requestId
                ' Polling goes on while the service gives no result yet, and stops on COMPLETED,
                ' TIMED_OUT or any other result, such as a failure.
                Do
                    Dim reportResponse1 As reportResponsePAC = Await connect.GetReportAsync(_tpiId, _requestId)

                    ' An empty result matches no case, so _reportReady stays False and the loop
                    ' polls again after the delay.
                    Select Case reportResponse1.reportResult

                        Case "COMPLETED"
                            Dim paymentResultRaw As String
                            Dim paymentResultFormatted As String

                            _reportReady = True
                            paymentResultRaw = Await connect.GetReportRawAsync(_tpiId, _requestId)
                            ' The replacements run in order, so {"a":1,"b":2} becomes (, "a":1,
                            ' "b":2 and ) on separate lines. The pound escape is matched as
                            ' literal text.
                            paymentResultFormatted = paymentResultRaw.ToString _
                                .Replace("}", ")" & vbCrLf) _
                                .Replace("{", "(" & vbCrLf) _
                                .Replace("\u00a3", "   £") _
                                .Replace(",", vbCrLf)

                            Dim dt As DateTime
                            dt = DateTime.Now
                            ' Parts are zero-padded, so different dates and times give different
                            ' text. StreamWriter(path) overwrites an existing file of that name.
                            Dim datestring As String = dt.ToString("yyyyMMddHHmm")

                            ' The directory is joined with a backslash, so it should be given
                            ' without a trailing one.
                            Dim dir As String = _sets.Settings.PaymentSenseReportDirectory

                            ' The name has minute resolution, so two reports completed in the same
                            ' minute share a file.
                            Using outfile As New IO.StreamWriter(dir & "\PaymentSenseReport" & datestring & ".txt")
                                outfile.Write(paymentResultFormatted)
                                outfile.Close()
                            End Using
                            _moreResultsExpected = True


                        Case "TIMED_OUT"
                            _reportReady = True
                            clsDmsData.DmsMsgbox("Report request has timed out!", MsgBoxStyle.OkOnly, Nothing)
                            _moreResultsExpected = False

                        Case Is <> ""
                            _reportReady = True
                            clsDmsData.DmsMsgbox("Report request failed: " & reportResponse1.reportResult, MsgBoxStyle.OkOnly, Nothing)
                            _moreResultsExpected = False

                    End Select

                    ' The wait also runs once after the final result, before the loop ends.
                    Await Task.Delay(999)

                Loop Until _reportReady = True

                ' reportData is returned exactly as it was created above, with no rows.
                Return {_moreResultsExpected, reportData}

            End Using
        Catch ex As Exception
            ' Any failure, including writing the report file, ends up here, and the function then
            ' returns {False, Nothing}.
            clsDmsData.DmsMsgbox("Report request failed: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
            result = {False, Nothing}
        End Try
        Return result
    End Function

    ''' <summary>
    ''' A null or empty terminal list is reported as an unauthorized connection and gives {False,
    ''' Nothing}. Otherwise the result is {True, view}, with one row per terminal in a table named
    ''' Data.
    ''' </summary>
    Public Async Function ListCreditCardTerminals() As Task(Of Object)
        Dim result As Object

        Dim dv As DataView
        Dim ds As New DataSet

        Using connect As New ConnectPaymentSense.Operations(_baseAddress, _apiKey, _user, softwareHouseId, installerId, apiVer)

            Dim terminals As List(Of terminal) = Await connect.GetTerminalListAsync

            If terminals Is Nothing OrElse terminals.Count = 0 Then
                clsDmsData.DmsMsgbox("Unauthorized connection: please check your host and password!", MsgBoxStyle.OkOnly, Nothing)
                Return {False, Nothing}
            Else

                Dim caps As String = ""
                Dim dt As DataTable = ds.Tables.Add("Data")

                With dt
                    .Columns.Add("Tpi", GetType(String))
                    .Columns.Add("Status", GetType(String))
                    .Columns.Add("Currency", GetType(String))
                    .Columns.Add("Capabilities", GetType(String))
                    .Columns.Add("Location", GetType(String))
                    ' BeginLoadData suspends notifications, index upkeep and constraints while the
                    ' rows are added, and EndLoadData turns them back on.
                    .BeginLoadData()
                End With

                For Each terminal In terminals
                    Dim row As DataRow = dt.NewRow
                    row("Tpi") = terminal.Tpi
                    row("Status") = terminal.Status
                    row("Currency") = terminal.Currency

                    caps = ""
                    ' Each capability is followed by a comma and a space, so capabilities A and B
                    ' give "A, B, ".
                    For Each s In terminal.Capabilities
                        caps &= s & ", "
                    Next
                    row("Capabilities") = caps

                    row("Location") = terminal.Location

                    dt.Rows.Add(row)

                Next
                ' AcceptChanges marks the loaded rows as Unchanged, so the view starts with no
                ' pending edits.
                dt.AcceptChanges()
                dt.EndLoadData()

                dv = ds.Tables("Data").DefaultView
                result = {True, dv}

            End If
        End Using
        Return result
    End Function

End Class
