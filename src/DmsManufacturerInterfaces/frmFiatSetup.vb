' Loads Fiat FGA setup data for the user's branch through the DMS server programs, shows it in
' checkboxes and two tables, and writes it back on save. FiatSetup_Load fills the shared "Fiat",
' "Cfg" and "Maps" records and splits the mappings into the parallel arrays _typs and _maps plus
' _makes, which populate then turns into rows. Row edits go through a popup, checkbox changes go
' straight into the "Fiat" record, and btnSave_Click saves that record before SaveMappings
' rebuilds the mappings and URL from the tables.
Imports DorleVo
Imports System.IO
Imports DorleVo.clsDmsData

Public Class frmFiatSetup

    ''' <summary>
    ''' Parallel arrays, where _typs(i) is paired with _maps(i). They start empty, so the lookups
    ''' return an empty string until the load has filled them.
    ''' </summary>
    Private _maps() As String = New String() {}
    Private _typs() As String = New String() {}
    Private _makes() As String = New String() {}

    Private Sub FiatSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Creates every record used later. "Data" holds only the branch number in field 1 and
            ' is passed as the argument to each load program.
            dms.CreateRecordOnly("Fiat")
            dms.CreateRecordOnly("Data")
            dms.CreateRecordOnly("Maps")
            dms.CreateRecordOnly("Cfg")
            dms.set_data("Data", 1, 0, 0, dmsuser.BranchNo)
            dms.set_record("Fiat", dms.CallProg("WIN.FGA.SETUP.LOAD", dms.get_record("Data")))

            ' The flags are stored as "1" or "0" in fields 12 and 15. Setting Checked fires the
            ' CheckedChanged handlers, which write the same value back.
            CheckBox1.Checked = dms.get_data("Fiat", 12, 0, 0) = "1"
            CheckBox2.Checked = dms.get_data("Fiat", 15, 0, 0) = "1"

            dms.createrecord("Franchise", "PROFILE.TABLES", "FRANCHISE", DorleVo.clsDmsData.ReadAction.open)

            dms.set_record("Maps", dms.CallProg("WIN.FGA.SETUP.MAPPINGS.LOAD", dms.get_record("Data")))
            dms.set_record("Cfg", dms.CallProg("WIN.FGA.SETUP.FGAUKWEB", dms.get_record("Data")))
            ' A failed split is swallowed here, so populate still runs with whatever the arrays
            ' held before.
            Try
                _maps = dms.get_data("Maps", 2, 0, 0).Split(CChar(VM))
                _typs = dms.get_data("Maps", 1, 0, 0).Split(CChar(VM))
                _makes = dms.get_data("Maps", 3, 0, 0).Split(CChar(VM))
            Catch
            End Try
            populate()
        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of FindFgaType, and returns the first match. For Each has no index, so e counts
    ''' positions. The Try skips a match whose index lies past the end of _typs.
    ''' </summary>
    Private Function FindEnquiryType(ByVal FgaType As String) As String
        Dim result As String = String.Empty
        Dim e As Integer = 0
        For Each s As String In _maps
            Try
                e = e + 1
                If s = FgaType Then
                    Return _typs(e - 1)
                End If
            Catch
            End Try
        Next
        Return result
    End Function
    ''' <summary>
    ''' Example: _typs = {"A","B"} and _maps = {"X"}. FindFgaType("B") reaches e = 2, _maps(1)
    ''' throws, the error is caught, and the function returns "". With duplicate navigator types,
    ''' the first one's mapping wins.
    ''' </summary>
    Public Function FindFgaType(ByVal navType As String) As String
        Dim result As String = String.Empty
        Dim e As Integer = 0
        For Each s As String In _typs
            Try
                e = e + 1
                If s = navType Then
                    Return _maps(e - 1)
                End If
            Catch
            End Try
        Next
        Return result
    End Function

    Private Sub populate()
        Try
            With tblEnqSourceMaps
                .set_ColHeaderDesc(1, "Navigator Type")
                .set_ColHeaderDesc(2, "FGA Equivalent")
                .ClearTable()
                ' Each row is a navigator type with its mapped FGA type. Any error while filling
                ' this table is swallowed, and the makes table is still filled.
                For e As Integer = 0 To _typs.Length - 1
                    .AddRow(New String() {_typs(e), FindFgaType(_typs(e))}, False, False)
                Next
            End With
        Catch
        End Try
        ' Unlike the mappings table, this table is not cleared first, and each make gets one
        ' single-column row.
        With tblValidMakes
            .set_ColHeaderDesc(1, "Manufacturer")
            For Each s As String In _makes
                Try
                    .AddRow(New String() {s}, False, False)
                Catch
                End Try
            Next
        End With
    End Sub
    ''' <summary>
    ''' The branch number goes into field 20 before the whole "Fiat" record, including both checkbox
    ''' flags, is sent to the save program.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Save values here.
        dms.set_data("Fiat", 20, 0, 0, dmsuser.BranchNo)
        dms.CallProg("WIN.FGA.SETUP.SAVE", dms.get_record("Fiat"))

        If dms.get_data("Fiat", 12, 0, 0) = "1" Then
        End If
        ' Runs after the Fiat save. The form closes either way, because SaveMappings catches its
        ' own errors.
        SaveMappings()

        Me.Close()
    End Sub
    '*************************************************
    'CUSTOMISED FOR FIAT
    '*************************************************
    Private Sub SaveMappings()
        ' "tmp" may survive from an earlier save, so fields 1 and 2 are overwritten rather than
        ' recreated.
        If Not dms.RecordExists("tmp") Then
            dms.CreateRecordOnly("tmp")
        End If
        dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)

        Try


            With tblValidMakes
                Dim iRows As Integer = .RowCount
                ' Makes go into field 2 as values 1 to n, in table row order.
                For i As Integer = 1 To iRows
                    dms.set_data("tmp", 2, i, 0, .get_data(i, 1, 1))
                Next
            End With
            'only start builing the mappings from the third field...
            With tblEnqSourceMaps
                Dim iRows As Integer = .RowCount
                For i As Integer = 1 To iRows
                    ' Row i becomes field i + 2, holding the FGA value, then VM, then the
                    ' navigator type. Example: row 1 with "A" and "X" gives field 3 = "X" & VM &
                    ' "A".
                    dms.set_data("tmp", i + 2, 0, 0, .get_data(i, 2, 1) & VM & .get_data(i, 1, 1))
                Next
            End With

            ' The reply replaces "tmp". Fields 1 and 2 are then reset for the URL save, with field
            ' 2 taking the URL from field 1 of the config record loaded at startup.
            dms.set_record("tmp", dms.CallProg("WIN.FGA.SETUP.MAPPINGS.SAVE", dms.get_record("tmp")))

            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("cfg", 1, 0, 0))
            dms.set_record("tmp", dms.CallProg("WIN.FGA.URL.SAVE", dms.get_record("tmp")))
        Catch ex As Exception
            WriteDiagnostics("Error saving FGAUK parameters: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            dms.set_data("Fiat", 12, 0, 0, IIf(CheckBox1.Checked, "1", "0"))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Looks up dealer parameters using the data directory in "Fiat" field 1. Only when
    ''' serverlocation is Nothing does it send a ServerModification, which uses the first line of
    ''' the ini file as the server location. The updated parameters object itself is never sent.
    ''' </summary>
    Private Sub CheckDmsWebServer()
        Try
            Dim dataDirectory As String = dms.get_data("Fiat", 1, 0, 0)
            Dim ws As New DmsFgaService.FgaService()
            Dim parameters As DmsFgaService.DealerParameters = ws.GetDealerParameters(dataDirectory)
            If IsNothing(parameters.serverlocation) Then
                'this has not been set for this dealer
                Dim iniFile As String = File.OpenText(Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation).ReadLine()
                parameters.branchcode = dmsuser.BranchNo
                parameters.serverlocation = dms.ServerName
                Dim modServer As New DmsFgaService.ServerModification()
                modServer.dealercode = parameters.dealercode
                modServer.branchcode = dmsuser.BranchNo
                modServer.serverlocation = iniFile

                Dim ws2 As New DmsFgaService.FgaService()
                Dim ws2response As DmsFgaService.ServerModificationResult = ws2.UpdateDealerParameters(modServer)
                Dim s2 = ws2response.errormessage
                Dim bOK As Boolean = ws2response.updatestatusok
            End If
        Catch ex As Exception
            WriteDiagnostics("Error obtaining Web Service parameters from DmsNavigator Web Server: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the mapping popup for the row's navigator type. An empty EnqSource, for example after
    ''' cancelling, leaves column 2 unchanged.
    ''' </summary>
    Private Sub tblEnqSourceMaps_RowSelected(ByVal RowNo As Integer) Handles tblEnqSourceMaps.RowSelected
        Try
            'lookup selected value to display in popup
            Dim ssDlg As New frmFgaProviderTypeMappings
            With ssDlg
                .ProviderType = tblEnqSourceMaps.get_data(RowNo, 1, 1)
                .ShowDialog()
                If .EnqSource <> "" Then
                    tblEnqSourceMaps.set_data(RowNo, 2, 1, .EnqSource)
                End If
            End With
            Try
                ssDlg.Dispose()
            Catch
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        TestFgaUkUrl()
    End Sub
    ''' <summary>
    ''' Posts the text "testcall" as text/xml to the URL from config field 1 and reads the reply as
    ''' Windows-1252. The only visible result is the message box, which appears when creating,
    ''' sending or reading the request throws, including on an HTTP error status.
    ''' </summary>
    Private Sub TestFgaUkUrl()
        Try
            ' push xml
            Dim myHttpWebRequest As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(dms.get_data("cfg", 1, 0, 0)), System.Net.HttpWebRequest)
            myHttpWebRequest.KeepAlive = False
            Dim sText = "testcall"
            Dim byteArray() As Byte = (New System.Text.UTF8Encoding).GetBytes(sText)
            myHttpWebRequest.Method = System.Net.WebRequestMethods.Http.Post
            myHttpWebRequest.ContentLength = byteArray.Length
            myHttpWebRequest.ContentType = "text/xml"
            Dim ss As System.IO.Stream = myHttpWebRequest.GetRequestStream()
            ss.Write(byteArray, 0, byteArray.Length)
            ss.Close()
            Dim myHttpWebResponse As System.Net.WebResponse = myHttpWebRequest.GetResponse()
            Dim ascii As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)
            Dim sr_response As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream, ascii)
            'get reply from server
            Dim response As String = sr_response.ReadToEnd()
            sr_response.Close()
            myHttpWebResponse.Close()
        Catch ex As Exception
            DmsMsgbox("Unable to access FGAUK web service endpoint with this url:" & Environment.NewLine & Environment.NewLine & ex.Message, MsgBoxStyle.Exclamation, "Web Request Issue")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1, but for field 15.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Try
            dms.set_data("Fiat", 15, 0, 0, IIf(CheckBox2.Checked, "1", "0"))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the contact mappings dialog modally, then disposes it.
    ''' </summary>
    Private Sub DmsButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        Dim ssdlg As New frmFgaContactMappings
        ssdlg.ShowDialog()
        Try
            ssdlg.Dispose()
        Catch
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click

    End Sub
End Class
