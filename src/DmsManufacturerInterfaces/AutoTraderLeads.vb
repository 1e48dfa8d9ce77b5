' Wraps an AutoTrader lead management API client for a DMS screen layer: it searches lead
' summaries, fetches one lead, reads and posts lead messages, and updates lead status. Each
' request method awaits one call on the LeadManagementApi instance built in the constructor. A
' reply counts as failed when its errorCode or code is set, and the failure text is shown through
' DmsMsgbox. The summary, lead and message readers return a two-element Object array of {success
' flag, payload}, and list results come back as a DataView over a new one-table DataSet. Dispose
' releases the shared API client.
Imports DevExpress.Utils.CommonDialogs.Internal
Imports DorleVo
Imports DorleVo.clsDmsData
Imports Newtonsoft.Json.Linq
Imports Plugins.Master.AutoTrader.API
Imports DmsObjects


''' <summary>
''' Each instance holds one API client for its whole life, so create it with New and release it with
''' Dispose, for example in a Using block.
''' </summary>
Public Class AutoTraderLeads : Implements IDisposable
    Private _dms As New clsDmsData
    ''' <summary>
    ''' Created once in the constructor and used by every request method.
    ''' </summary>
    Private _aTLeadAPI As LeadManagementApi

    Public Sub New()

        ' Runs before the API client is built and passes ReadAction.Fail for the
        ' AUTOTRADER.LEADS.API.SETTINGS parameters record. The constructor never reads the result
        ' itself.
        _dms.createrecord("settings", "PARAMETERS", "AUTOTRADER.LEADS.API.SETTINGS", clsDmsData.ReadAction.Fail)


        Dim client As New QmJwtTokenRepository
        ' The base URL comes from application settings, so pointing at another endpoint needs no
        ' code change.
        _aTLeadAPI = New LeadManagementApi(client, My.Settings.AutoTraderLeadsApiUrl)

    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose

        _aTLeadAPI.Dispose()

    End Sub

    ''' <summary>
    ''' The filters pass straight through to GetSummaryAsync, defaulting to empty strings and zero
    ''' paging. On success it returns {True, DataView}; for example, two results give a view of two
    ''' rows and twelve columns. On failure it shows the dialog and returns {False, Nothing}.
    ''' </summary>
    Public Async Function SearchLeadsSummary(optionalParameter As ArrayList, Optional retailerId As String = "", Optional status As String = "", Optional fromDate As String = "", Optional toDate As String = "", Optional page As Integer = 0, Optional pageSize As Integer = 0) As Task(Of Object)
        Dim responseCode = String.Empty
        Dim responseMessage = String.Empty

        Dim ds As New DataSet
        Dim response As Object = Await _aTLeadAPI.GetSummaryAsync(optionalParameter, retailerId, status, fromDate, toDate, page, pageSize)

        ' A response counts as success only when both errorCode and code are empty; the error
        ' branch runs when either is set.
        If response.errorCode = Nothing AndAlso response.code = Nothing Then
            Dim dt = ds.Tables.Add("Data")
            With dt
                .Columns.Add("Id", GetType(String))
                .Columns.Add("Status", GetType(String))
                .Columns.Add("Created Date", GetType(Date))
                .Columns.Add("Updated Date", GetType(Date))
                .Columns.Add("First Name", GetType(String))
                .Columns.Add("Surname", GetType(String))
                .Columns.Add("Telephone", GetType(String))
                .Columns.Add("Stock Reference", GetType(String))
                .Columns.Add("Make", GetType(String))
                .Columns.Add("Model", GetType(String))
                .Columns.Add("Derivative", GetType(String))
                .Columns.Add("Vrm", GetType(String))

                ' Suspends notifications, index upkeep and constraint checks while rows are added,
                ' until EndLoadData below.
                .BeginLoadData()
            End With

            For Each lead As Object In response.Results
                Dim dr As DataRow = dt.NewRow
                dr("Id") = lead.id
                dr("Status") = lead.status
                dr("Created Date") = lead.createdDate
                dr("Updated Date") = lead.updatedDate
                ' The ?. operators make the lookup yield Nothing instead of throwing when a lead
                ' has no contact, advert or vehicle.
                dr("First Name") = lead.contact?.firstName
                dr("Surname") = lead.contact?.surname
                dr("Telephone") = lead.contact?.telephone
                dr("Stock Reference") = lead.advert?.stockReference
                dr("Make") = lead.advert?.vehicle?.make
                dr("Model") = lead.advert?.vehicle?.model
                dr("Derivative") = lead.advert?.vehicle?.derivative
                dr("Vrm") = lead.advert?.vehicle?.vrm

                dt.Rows.Add(dr)
            Next

            ' Marks the loaded rows Unchanged, so callers see no pending Added row state in the
            ' view.
            dt.AcceptChanges()
            dt.EndLoadData()

            Dim retDv As DataView = ds.Tables("Data").DefaultView
            Return {True, retDv}

        Else

            ' errorCode takes precedence, so when both fields are set the errorCode and
            ' errorMessage pair is reported. A late-bound string compared with Nothing treats ""
            ' as Nothing, so an empty string also counts as unset.
            If response.errorCode <> Nothing Then
                responseCode = response.errorCode
                responseMessage = response.errorMessage

            Else
                responseCode = response.code
                responseMessage = response.message

            End If

            DmsMsgbox(responseMessage, vbOKOnly, responseCode)
            Return {False, Nothing}
        End If


    End Function

    ''' <summary>
    ''' On success it returns the raw API object rather than a table, so callers read lead fields
    ''' from it directly.
    ''' </summary>
    Public Async Function RetrieveLead(leadId As String) As Task(Of Object)
        Dim response As Object = Await _aTLeadAPI.GetLeadAsync(leadId)
        If response.errorCode = Nothing AndAlso response.code = Nothing Then
            Return {True, response}
        Else
            Dim code As String
            Dim message As String

            If response.errorCode <> Nothing Then
                code = response.errorCode
                message = response.errorMessage
            Else
                code = response.code
                message = response.message
            End If

            DmsMsgbox(message, vbOKOnly, code)
            Return {False, Nothing}
        End If
    End Function

    ''' <summary>
    ''' Posts a text message as the retailer. Because this is an Async Sub, callers cannot await it
    ''' or catch its exceptions, so the outcome shows only through DmsMsgbox.
    ''' </summary>
    Public Async Sub CreateMessage(leadId As String, message As String)

        Dim responseCode = String.Empty
        Dim responseMessage = String.Empty

        Dim messageRaw As New MessageRaw
        Dim payload As New Payload2

        payload.type = "text"
        payload.content = message.Replace(VM, " ").Replace(SVM, " ")


        messageRaw.payload = payload
        messageRaw.sender = "retailer"

        Dim response As Object = Await _aTLeadAPI.PostLeadMessageAsync(leadId, messageRaw)


        If response?.errorCode = Nothing AndAlso response?.code = Nothing Then
            DmsMsgbox("Message created Successfully", MsgBoxStyle.OkOnly, "Operation completed")
        Else
            If response?.errorCode <> Nothing Then
                responseCode = response.errorCode
                responseMessage = response.errorMessage
            Else
                responseCode = response.code
                responseMessage = response.message
            End If

            DmsMsgbox(responseMessage, vbOKOnly, responseCode)
        End If
    End Sub

    ''' <summary>
    ''' The table and its columns are built before the call, so the layout stays the same whatever
    ''' message types come back. It returns {True, DataView} or {False, Nothing}.
    ''' </summary>
    Public Async Function RetrieveMessage(leadId As String) As Task(Of Object)

        Dim responseCode = String.Empty
        Dim responseMessage = String.Empty

        Dim ds As New DataSet
        Dim dt = ds.Tables.Add("Data")
        With dt
            .Columns.Add("Type", GetType(String))
            .Columns.Add("Sender", GetType(String))
            .Columns.Add("Created Date", GetType(Date))
            .Columns.Add("Read Date", GetType(Date))
            .Columns.Add("Content", GetType(String))

            .Columns.Add("Call Result", GetType(String))
            .Columns.Add("Has Recording", GetType(Boolean))
            .Columns.Add("Call Duration Seconds", GetType(Integer))

            .BeginLoadData()
        End With

        Dim response As Object = Await _aTLeadAPI.GetLeadMessagesAsync(leadId)


        ' Each reply item carries its own error fields. The first failing item ends the method and
        ' discards every row gathered before it.
        For Each item As Object In response
            If item.errorCode = Nothing AndAlso item.code = Nothing Then

                Dim dr As DataRow = dt.NewRow
                dr("Type") = item.payload.type
                dr("Sender") = item.sender
                dr("Created Date") = item.createdDate
                dr("Read Date") = item.readDate
                ' Only the columns for the payload type are filled. Text rows leave the call
                ' columns unset, voice rows leave Content unset, and any other type fills only the
                ' shared columns.
                Select Case item.payload.type
                    Case "text"
                        dr("Content") = item.payload.content
                    Case "voice"
                        dr("Call Result") = item.payload.callResult
                        dr("Has Recording") = item.payload.hasRecording
                        dr("Call Duration Seconds") = item.payload.callDurationSeconds
                End Select
                dt.Rows.Add(dr)
            Else
                If item.errorCode <> Nothing Then
                    responseCode = item.errorCode
                    responseMessage = item.errorMessage
                Else
                    responseCode = item.code
                    responseMessage = item.message
                End If

                DmsMsgbox(responseMessage, vbOKOnly, responseCode)
                Return {False, Nothing}
            End If
        Next
        dt.AcceptChanges()
        dt.EndLoadData()

        Dim retDv As DataView = ds.Tables("Data").DefaultView
        Return {True, retDv}


    End Function

    ''' <summary>
    ''' Unlike the readers, it returns a plain Boolean and shows a dialog on success as well as on
    ''' failure.
    ''' </summary>
    Public Async Function UpdateLeadStatus(leadID As String, status As String) As Task(Of Boolean)

        Dim responseCode = String.Empty
        Dim responseMessage = String.Empty

        Dim response = Await _aTLeadAPI.PutLeadStatusAsync(leadID, status)
        ' As in the other methods, success here needs both errorCode and code to be empty.
        Select Case response?.errorCode
            ' A Select Case string match treats Nothing as equal to "", so a missing errorCode
            ' also takes this branch.
            Case ""
                'Good
                Select Case response?.code
                    Case ""
                        'Good
                        DmsMsgbox("Status Updated Successfully", MsgBoxStyle.OkOnly, "Operation completed")
                        Return True
                    Case Else
                        'We have an error.
                        DmsMsgbox(response.message, vbOKOnly, response.code)
                        Return False
                End Select

            ' errorCode is tested before code, so when both are set the errorCode pair is the one
            ' shown.
            Case Else
                'We have an error.
                DmsMsgbox(response.errorMessage, vbOKOnly, response.errorCode)
                Return False
        End Select

    End Function


End Class
