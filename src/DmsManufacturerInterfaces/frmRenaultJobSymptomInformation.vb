''' <summary>
''' Shows the symptom information for one request on a job card and fills it from a remote MCS
''' service over a TCP socket. The constructor stores the job card record and the request number.
''' Loading the form and the MCS button both run McsCheck. McsCheck opens a logon page in a separate
''' process and waits for the user to confirm. It then sends an A2A XML request and writes the
''' parsed reply into positions 25 to 34 of attribute 138 at that request number. Callers read the
''' updated record back through the JobCard property.
''' </summary>
Public Class frmRenaultJobSymptomInformation
    Dim _RequestNo As Integer

#Region "New Code"
    Public Sub New(ByVal JobCard As PrideRel.DynamicArray, ByVal RequestNo As Integer)

        InitializeComponent()
        ' The record is created first so the passed row can be assigned under the JobCard name,
        ' which McsCheck and the JobCard property both read.
        Me.dms.CreateRecordOnly("JobCard")
        Me.dms.record("JobCard") = JobCard

        ' Each symptom box gets the same request number. It is also kept in _RequestNo, which
        ' McsCheck uses as the value position when writing attribute 138.
        Me.txtActisSolutionsAlert.Vmc = RequestNo
        Me.txtAppearanceContext.Vmc = RequestNo
        Me.txtComments.Vmc = RequestNo
        Me.txtGuidedAnalysisAlert.Vmc = RequestNo
        Me.txtIncidentCode.Vmc = RequestNo
        Me.txtNormalWorking.Vmc = RequestNo
        Me.txtRcCode.Vmc = RequestNo
        Me.txtRecurrentFault.Vmc = RequestNo
        Me.txtSymptomCode.Vmc = RequestNo
        Me.txtSymptomLabel.Vmc = RequestNo
        _RequestNo = RequestNo
    End Sub
#End Region


    ''' <summary>
    ''' Runs the full fetch every time the form loads, so the external page opens and the prompt
    ''' appears before the user does anything.
    ''' </summary>
    Private Sub frmRenaultJobSymptomInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Get Codes
            Call McsCheck()
        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobSymptomInformation_frmRenaultJobSymptomInformation_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobSymptomInformation_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the record held by dms, so it includes any symptom fields McsCheck wrote for the
    ''' request number.
    ''' </summary>
    Public ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            'Return the completed JobCard row
            Return Me.dms.Record("JobCard")
        End Get

    End Property

    Private Sub McsCheck()
        Try
            'Reload Server info
            Me.dms.createrecord("RenaultParam", "PARAMETERS", "RENAULT.MCS." & CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo))
            ' The parameter record is keyed by the user's branch number. An empty attribute 1
            ' falls back to a default host, so the logon URL is not built with an empty host.
            If Me.dms.Data("RenaultParam", 1, 0, 0) = "" Then
                Me.dms.Data("RenaultParam", 1, 0, 0) = "dcs.renault.com"
            End If

            'Get URL:
            Dim psi As New System.Diagnostics.ProcessStartInfo
            Dim proc As New System.Diagnostics.Process
            ' One GUID goes into both the page URL and the socket request, so the two calls carry
            ' the same request id.
            Dim strUniqueID As String = System.Guid.NewGuid.ToString

            psi.WindowStyle = ProcessWindowStyle.Minimized
            ' The VIN comes from value 1 of attribute 133 and ORN from attribute 47, and the same
            ' two values are sent again in the XML below.
            psi.FileName = "https://" & Me.dms.Data("RenaultParam", 1, 0, 0) & "/mcs/logon.do?VIN=" & Me.dms.Data("JobCard", 133, 1, 0) _
                            & "&APP_ID=ICM&ORN=" & Me.dms.Data("JobCard", 47, 0, 0) _
                            & "&REQUEST_ID=" & strUniqueID
            proc.StartInfo = psi
            proc.Start()

            ' The modal box holds back the socket request, so it is sent only after the user
            ' clicks OK.
            dms.DmsMsgbox("Click Ok to retrieve MCS Symptom codes", MsgBoxStyle.OkOnly, "MCS Retrieval")

            Using client As New System.Net.Sockets.TcpClient
            ' Host and port for the socket come from attributes 2 and 3 of the parameter record,
            ' apart from the web host in attribute 1.
            client.Connect(Me.dms.Data("RenaultParam", 2, 0, 0), Me.dms.DataNumeric("RenaultParam", 3, 0, 0))
            Dim streamW As System.Net.Sockets.NetworkStream = client.GetStream
            Dim msg As String
            If streamW.CanWrite And streamW.CanRead Then
                msg = "<A2A service=""mcs"" application=""dms"" returncode=""0000"" "

                ' The userid, dealerId and country attributes take parameter attributes 4, 5 and
                ' 6. Note that country reads 6 and dealerId reads 5.
                msg += "userid=""" & Me.dms.Data("RenaultParam", 4, 0, 0) _
                       & """ country=""" & Me.dms.Data("RenaultParam", 6, 0, 0) _
                       & """ dealerId=""" & Me.dms.Data("RenaultParam", 5, 0, 0) & """>"

                msg += "<msg>"
                msg += "<callingApplication>ICM</callingApplication>"
                msg += "<or>" & Me.dms.Data("JobCard", 47, 0, 0) & "</or>"
                msg += "<requestId>" & strUniqueID & "</requestId>"
                msg += "<vin>" & Me.dms.Data("JobCard", 133, 1, 0) & "</vin>"
                msg += "<country>en</country>"
                msg += "<languageCode>en</languageCode>"
                msg += "</msg>"
                msg += "</A2A>" & vbNewLine
                ' ASCII encoding turns any non-ASCII character in the job card values into a
                ' question mark before sending.
                Dim outbytes As Byte() = System.Text.Encoding.ASCII.GetBytes(msg)
                streamW.Write(outbytes, 0, outbytes.Length)
                Dim data(client.ReceiveBufferSize) As Byte
                ' One Read returns only what has arrived, up to ReceiveBufferSize bytes, so reads
                ' continue until the closing A2A tag arrives or the server closes the connection.
                Dim bytesRead As Integer = streamW.Read(data, 0, client.ReceiveBufferSize)
                Dim strdata As String = System.Text.Encoding.ASCII.GetString(data, 0, bytesRead)
                Do While bytesRead > 0 AndAlso Not strdata.Contains("</A2A>")
                    bytesRead = streamW.Read(data, 0, client.ReceiveBufferSize)
                    strdata &= System.Text.Encoding.ASCII.GetString(data, 0, bytesRead)
                Loop
                Dim xmlxml As New Xml.XmlDocument
                ' With no resolver, LoadXml does not fetch external DTDs or entities named in the
                ' reply.
                xmlxml.XmlResolver = Nothing
                xmlxml.LoadXml(strdata)
                ' Item(0) is Nothing when a node is absent, and InnerText then throws. All fields
                ' then get back the values they held before the fetch.
                Dim oldValues(9) As String
                ' Positions 25 to 34 are exactly the ones written below, so the copy covers every
                ' field the Try can change.
                For i As Integer = 0 To 9
                    oldValues(i) = Me.dms.Data("JobCard", 138, _RequestNo, 25 + i)
                Next
                Try
                    ' Fields are written one after another, so a node missing partway, say rcCode,
                    ' leaves 25 to 31 already replaced. The Catch then puts back all ten.
                    Me.dms.Data("JobCard", 138, _RequestNo, 25) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/symptomCode").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 26) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/symptomLongLabel").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 28) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/recurrent").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 29) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/numberOfInfotheques").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 30) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/docOrDiagnosisPresent").Item(0).InnerText
                    ' Cleared before the loop so a repeated fetch does not append to old codes.
                    ' Codes A1 and B2 give "A1 B2 " with a trailing space, and no code nodes leave
                    ' it empty.
                    Me.dms.Data("JobCard", 138, _RequestNo, 31) = ""

                    For Each xNode As Xml.XmlNode In xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/ecrCodes/code")
                        Me.dms.Data("JobCard", 138, _RequestNo, 31) = Me.dms.Data("JobCard", 138, _RequestNo, 31) & xNode.InnerText & " "
                    Next

                    Me.dms.Data("JobCard", 138, _RequestNo, 32) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/rcCode").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 34) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/functionLimits").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 27) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/symptomContexts").Item(0).InnerText
                    Me.dms.Data("JobCard", 138, _RequestNo, 33) = xmlxml.SelectNodes("A2A/getSymptomDetailsResponse/getSymptomDetailsReturn/adminSymptomInfoArray/comments").Item(0).InnerText
                Catch ex As Exception
                    For i As Integer = 0 To 9
                        Me.dms.Data("JobCard", 138, _RequestNo, 25 + i) = oldValues(i)
                    Next
                    ' Parse failures are logged here after the rollback and do not reach the outer
                    ' Catch.
                    WriteDiagnostics("frmRenaultJobSymptomInformation_McsCheck - Error: " & ex.Message, Nothing)
                End Try
            End If
            End Using

        Catch ex As Exception
            ' Failures before the inner Try, such as connecting, reading or LoadXml, leave the
            ' symptom fields as they were.
            WriteDiagnostics("frmRenaultJobSymptomInformation_McsCheck - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRenaultMcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRenaultMcs.Click
        Try
            ' Lets the user repeat the fetch, which opens the page again and replaces the fields
            ' again.
            Call McsCheck()
        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobSymptomInformation_btnRenaultMcs_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Opens frmMcsTest modally. Errors from Dispose are swallowed, so they never reach the
            ' log.
            Dim f As New frmMcsTest()
            f.ShowDialog()
            Try
                f.Dispose()
            Catch
            Finally
                f = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmRenaultJobSymptomInformation_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
