' Runs the vehicle history and look-up part through its Hpi class and its forms against a local
' HttpListener and the DmsServerFixture. The listener answers the part's web-service calls, and
' the fixture answers the server programs the part calls by name. Each test checks what was sent,
' and what the part stored or returned. Each test first logs in staff 7 and writes any PARAMETERS
' item the part reads. It then points one endpoint setting at its listener and puts the setting
' back in Finally, so later tests in the shared DmsServer collection see the normal endpoint.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports DorleVo
Imports MinoZa
Imports Xunit

' MinoZa (022): an Experian history check through Hpi (the class other parts load by
' name), the VRM and MOT look-ups other modules make through it, and its Utilities/Vehicles menu
' entries that set up and test the provenance/HPI interface. Outside services are this test's own
' listener on 127.0.0.1, reached through the part's settings.
<Collection("DmsServer")>
Public Class MinoZaTests
    ''' <summary>
    ''' Shared server fixture of the DmsServer collection. Its Answering method sets what named
    ''' server programs reply for the length of a Using block, and records each call's program and
    ''' data in Calls.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>Answers each request on 127.0.0.1 with answer(request body); Requests lists the bodies (with the query string first).</summary>
    Private Class WebService
        Implements IDisposable
        ''' <summary>
        ''' Each listener takes a free port from the fixture, so instances don't collide. The
        ''' trailing slash is required because HttpListener prefixes must end in one.
        ''' </summary>
        Public ReadOnly Url As String = $"http://127.0.0.1:{DmsServerFixture.FreePort()}/"
        Public ReadOnly Requests As New List(Of String)
        Private ReadOnly _listener As New HttpListener

        Public Sub New(answer As Func(Of String, String))
            _listener.Prefixes.Add(Url)
            _listener.Start()
            ' The loop runs on a pool thread. GetContext blocks until a request arrives. When
            ' Dispose closes the listener, GetContext throws, and the Catch turns that into the
            ' end of the loop.
            Task.Run(Sub()
                         While _listener.IsListening
                             Try
                                 Dim ctx = _listener.GetContext()
                                 ' The recorded text is the query string, with its leading
                                 ' question mark or empty, followed by the body. Query-style calls
                                 ' such as the HpiTest search can then be checked with StartsWith,
                                 ' and SOAP posts with Contains.
                                 Dim body = ctx.Request.Url.Query & New StreamReader(ctx.Request.InputStream).ReadToEnd()
                                 ' Requests is written on the listener thread and read on the test
                                 ' thread, hence the lock on the list itself.
                                 SyncLock Requests
                                     Requests.Add(body)
                                 End SyncLock
                                 ' Every reply is sent as UTF-8 XML whatever was asked. The answer
                                 ' function receives the request text, but these tests ignore it.
                                 Dim reply = Encoding.UTF8.GetBytes(answer(body))
                                 ctx.Response.ContentType = "text/xml; charset=utf-8"
                                 ctx.Response.OutputStream.Write(reply, 0, reply.Length)
                                 ctx.Response.Close()
                             Catch
                                 Return
                             End Try
                         End While
                     End Sub)
        End Sub

        ''' <summary>
        ''' Wraps a body fragment in a SOAP 1.1 envelope, the shape the part's web-service proxies
        ''' parse.
        ''' </summary>
        Public Shared Function Soap(body As String) As String
            Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" & body & "</soap:Body></soap:Envelope>"
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _listener.Close()
        End Sub
    End Class

    ''' <summary>
    ''' The part's generated settings class isn't reachable from this test, so its Default instance
    ''' is fetched by reflection. Indexing it by setting name changes that setting's in-memory
    ''' value, which the tests use to redirect endpoints.
    ''' </summary>
    Private Shared Function Settings() As System.Configuration.ApplicationSettingsBase
        Return CType(GetType(Hpi).Assembly.GetType("MinoZa.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
    End Function

    ''' <summary>
    ''' Opens the record with ReadRecord, replaces its whole contents with the given delimited
    ''' string and writes it back, so no earlier fields survive.
    ''' </summary>
    Private Shared Sub WriteItem(file As String, id As String, record As String)
        Dim dms As New clsDmsData
        dms.createrecord("Item", file, id, clsDmsData.ReadAction.ReadRecord)
        dms.record("Item") = New PrideRel.DynamicArray With {.StringVal = record}
        dms.WriteRecord("Item")
    End Sub

    <Fact>
    Public Sub RunsAnExperianHistoryCheckAndShowsTheStoredReport()
        NavigatorMainWindowTests.LogInStaff7()
        ' The licence and the parameter item are set before Hpi is created, because HpiEnabled is
        ' asserted straight after. The licence goes back to All in Finally.
        Extensions.Global.DmsUser.Licence = "HPI"
        ' The request assertions below show the second field of this item split into the username
        ' and the password sent to the service.
        WriteItem("PARAMETERS", "EXPERIAN.CDC", "HPIþdealerýsecret")
        Dim report = "<html>AB12CDE clear</html>"
        Dim document = Convert.ToBase64String(Encoding.UTF8.GetBytes(report))
        ' The check returns one output document whose Content is the Base64 of the HTML report.
        ' The server's retrieve program hands back the same report in the fields the display
        ' window reads.
        Using service As New WebService(Function(r) WebService.Soap("<ApprovedProgramCheckResponse xmlns=""http://www.automotivemxin.com/""><ApprovedProgramCheckResult><OutputDocuments><Documents><Document><Name>report</Name><Content>" & document & "</Content></Document></Documents></OutputDocuments></ApprovedProgramCheckResult></ApprovedProgramCheckResponse>")),
              answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.EXPERIAN.RETRIEVE.CHECK", "1þhtmþ" & report & "þhtm"}})
            Settings()("MinoZa_com_automotivemxin_www_MXINLite") = service.Url & "MXINLite.asmx"
            Try
                Dim hpi As New Hpi
                Assert.True(hpi.HpiEnabled)
                ' A single HpiCheck call must make exactly one web request, because Single throws
                ' otherwise.
                Assert.True(hpi.HpiCheck("AB12CDE", "", "0"))
                Assert.Contains("<VRM>AB12CDE</VRM>", service.Requests.Single())
                Assert.Contains("<Username>dealer</Username>", service.Requests.Single())
                Assert.Contains("<Password>secret</Password>", service.Requests.Single())
                ' The saved value is the VRM, a field mark and then the decoded HTML. This proves
                ' the Base64 content was decoded before WIN.EXPERIAN.WRITE was called.
                Assert.Equal("AB12CDEþ" & report, answers.Calls.Single(Function(c) c.Key = "WIN.EXPERIAN.WRITE").Value)
                ' DisplayHpi shows this window on its own thread; here it opens on the test's.
                Using display As New frmDisplayExperian("AB12CDE")
                    display.Show()
                    ' DoEvents lets the window's load handlers run, so the report is fetched and
                    ' written to the temp documents folder before the file is read below.
                    Application.DoEvents()
                End Using
                Assert.Equal(report, File.ReadAllText(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "experian_AB12CDE.htm")))
            Finally
                ' Restores the normal endpoint even when an assertion fails, because the settings
                ' instance is shared by all tests in the process.
                Settings()("MinoZa_com_automotivemxin_www_MXINLite") = "http://www.automotivemxin.com/MXINLite.asmx"
                Extensions.Global.DmsUser.Licence = "All"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LooksUpVehicleDataAndMotHistoryByVrm()
        NavigatorMainWindowTests.LogInStaff7()
        ' This item selects the look-up service. Its second value, ACC9, is what the request
        ' carries as CustomerId.
        WriteItem("PARAMETERS", "EXPERIAN.CDC", "solvatixýACC9")
        Const ns As String = "xmlns=""http://vrm2.vehicledata.example/"""
        ' Each data element carries the namespace the proxy expects. ErrorMessage is present but
        ' empty, and the call is still expected to return True.
        Using service As New WebService(Function(r) WebService.Soap($"<VrmLookupResponse xmlns=""http://vehicle-lookup.example/""><VrmLookupResult><VrmCurr {ns}>AB12CDE</VrmCurr><CombinedMake {ns}>FORD</CombinedMake><CombinedModel {ns}>FOCUS</CombinedModel><FuelConsumptionCombined {ns}>5.6</FuelConsumptionCombined><ErrorMessage {ns}></ErrorMessage><CapNetworkCodes {ns}><string>CAP1</string></CapNetworkCodes></VrmLookupResult></VrmLookupResponse>")),
              answers = _server.Answering(Function(prog, data) If(prog = "WIN.VRM2.COUNTS", If(data.StartsWith("GET"), "100þ100þ5þ10", "1"), If(prog = "WIN.MOT.CHECK", "12/05/2026þ0", Nothing)))
            Settings()("MinoZa_VehicleIdentity_QualaVelService") = service.Url & "QualaVelService.asmx"
            Try
                Dim hpi As New Hpi
                Assert.True(hpi.Solvatix)
                ' Asking for the Cap version must add the CapNetwork flag to the request.
                Assert.True(hpi.RetrieveExtendedSolvaTix("AB12CDE", VehicleIdentity.SolvaTixVer.Cap))
                ' The first three fields of the returned record come from VrmCurr, CombinedMake
                ' and CombinedModel, in that order.
                Assert.Equal({"AB12CDE", "FORD", "FOCUS"}, hpi.GetHpiData.StringVal.Split("þ"c).Take(3))
                Assert.Contains("<RegNo>AB12CDE</RegNo><CustomerId>ACC9</CustomerId>", service.Requests.Single())
                Assert.Contains("CapNetwork", service.Requests.Single())
                ' FuelConsumptionCombined must land at index 9 of the extended string split by
                ' clsDmsData.VM. A field added before it would move it.
                Assert.Equal("5.6", hpi.QualaVelData.Vehicle.SolvaTixExtendedStringVal.Split(CChar(clsDmsData.VM))(9))
                ' The part reads the counts 100, 100, 5 and 10. It then writes them back as SET
                ' with 11 (the 10 plus one), an empty field and the 5 carried over.
                Assert.Equal("SETþ11þþ5", answers.Calls.Last(Function(c) c.Key = "WIN.VRM2.COUNTS").Value)
                Dim mot = New MotCheck().MotSearchAsync("AB12CDE")
                ModalDialogs.WaitFor(Function() mot.IsCompleted)
                ' The date is the first field of WIN.MOT.CHECK's reply. The error test below
                ' replaces the 0 status after it with 1.
                Assert.Equal("12/05/2026", mot.Result)
            Finally
                Settings()("MinoZa_VehicleIdentity_QualaVelService") = "http://vrm.lookup.example/QualaVelService.asmx"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SetsUpProvenanceAndTestsTheHpiInterface()
        NavigatorMainWindowTests.LogInStaff7()
        Dim shown As String = Nothing
        ' The HPI gate answers with plain XML holding a session id, not a SOAP envelope.
        Using service As New WebService(Function(r) "<HPICheck_Query><Summary><Session>S1</Session></Summary></HPICheck_Query>"),
              answers = _server.Answering(Function(prog, data) If(prog = "WIN.HPI.V2.PARAMS", "þþþ1þþTESTýPWþXML", If(prog = "WIN.HPI.V2.DATA", String.Join("þ", Enumerable.Repeat("", 49)) & "þStolen: no", Nothing))),
              dialogs = ModalDialogs.Handle(Sub(f)
                                                If TypeOf f Is frmSetupProvenance Then
                                                    ' The form's private clsDmsData is reached by
                                                    ' reflection and filled directly, bypassing its
                                                    ' input controls.
                                                    Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                                    dms.data("Provenance", 1) = "EXPERIAN"
                                                    dms.data("Provenance", 2) = "user1"
                                                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnSave").PerformClick()
                                                ElseIf TypeOf f Is frmHpiTestInterface AndAlso DmsPurchaseOrderTests.Child(Of TextBox)(f, "TextBox1").Text = "" Then
                                                    Dim dms = CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
                                                    dms.data("vrms", 1, 1) = "AB12CDE"
                                                    dms.data("products", 1) = "HPI11"
                                                    dms.data("products", 2) = "12345"
                                                    DmsPurchaseOrderTests.Child(Of DmsButton)(f, "btnVrm").PerformClick()
                                                ElseIf TypeOf f Is frmHpiTestInterface Then
                                                    shown = DmsPurchaseOrderTests.Child(Of TextBox)(f, "TextBox1").Text
                                                    f.Close()
                                                End If
                                            End Sub)
            Settings()("HpiGateSecure") = service.Url & "servlet/HpiGate1_0"
            Try
                ' CallByName invokes these methods late-bound by name. Both open modal forms that
                ' the handler above drives.
                CallByName(New Hpi, "setupProvenance", CallType.Method)
                Dim saved As New clsDmsData
                ' Reading PROVENANCE.API back proves that Save wrote the two fields set in the
                ' form's data.
                saved.createrecord("P", "PARAMETERS", "PROVENANCE.API", clsDmsData.ReadAction.ReadRecord)
                Assert.Equal({"EXPERIAN", "user1"}, {saved.data("P", 1), saved.data("P", 2)})

                CallByName(New Hpi, "HpiTest", CallType.Method)
                ' The search goes out as a query string carrying the credentials from
                ' WIN.HPI.V2.PARAMS and the VRM and product entered in the form.
                Assert.StartsWith("?forward=YES&efxid=TEST&password=PW&initials=nv&function=SEARCH&vrm=AB12CDE&XML=NO&product=HPI11", service.Requests.Single())
                Assert.Contains("&odoTotal=12&odoReading=12", service.Requests.Single())
                ' shown holds field 50 of WIN.HPI.V2.DATA as the test form displayed it.
                Assert.Equal("Stolen: no", shown)
            Finally
                Settings()("HpiGateSecure") = "https://xmlgate.hpi.co.uk/servlet/HpiGate1_0"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LooksUpAStandardVehicleRecordWithoutAServiceLimitWarning()
        NavigatorMainWindowTests.LogInStaff7()
        WriteItem("PARAMETERS", "EXPERIAN.CDC", "solvatixýACC9")
        Const ns As String = "xmlns=""http://vrm2.vehicledata.example/"""
        ' The standard reply carries no model and no CapNetworkCodes.
        Using service As New WebService(Function(r) WebService.Soap($"<VrmLookupResponse xmlns=""http://vehicle-lookup.example/""><VrmLookupResult><VrmCurr {ns}>AB12CDE</VrmCurr><CombinedMake {ns}>FORD</CombinedMake><ErrorMessage {ns}></ErrorMessage></VrmLookupResult></VrmLookupResponse>")),
              dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            Settings()("MinoZa_VehicleIdentity_QualaVelService") = service.Url & "QualaVelService.asmx"
            Try
                Dim hpi As New Hpi
                Assert.True(hpi.RetrieveExtendedSolvaTix("AB12CDE", VehicleIdentity.SolvaTixVer.Standard))
                Assert.Equal({"AB12CDE", "FORD"}, hpi.GetHpiData.StringVal.Split("þ"c).Take(2))
                Assert.Empty(dialogs.Seen)
            Finally
                Settings()("MinoZa_VehicleIdentity_QualaVelService") = "http://vrm.lookup.example/QualaVelService.asmx"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GivesNoMotDateWhenTheMotServiceReportsAnError()
        NavigatorMainWindowTests.LogInStaff7()
        ' The 1 after the message marks the reply as an error. Compare the 0 in the successful
        ' look-up, where the first field became the date.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.MOT.CHECK", "No MOT record for AB12CDEþ1"}}),
              dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            Dim mot = New MotCheck().MotSearchAsync("AB12CDE")
            ModalDialogs.WaitFor(Function() mot.IsCompleted)
            ' On an error the result is Nothing, not the message text. Any dialog raised is closed
            ' by the handler.
            Assert.Null(mot.Result)
        End Using
    End Sub

    <Fact>
    Public Sub GivesAnLcvValuationForADayMonthYearDate()
        NavigatorMainWindowTests.LogInStaff7()
        WriteItem("PARAMETERS", "EXPERIAN.CDC", "solvatixýACC9")
        ' The valuation result is a pair of field-marked values, which LcvValuation returns split
        ' into an array.
        Using service As New WebService(Function(r) WebService.Soap("<CapNetworkValuationResponse xmlns=""http://vehicle-lookup.example/""><CapNetworkValuationResult>9000þ8000</CapNetworkValuationResult></CapNetworkValuationResponse>"))
            Settings()("MinoZa_vrm2_QualaVelWebService_QualaVelService") = service.Url & "QualaVelService.asmx"
            Try
                Assert.Equal({"9000", "8000"}, New Hpi().LcvValuation("CAP1", "01/02/2020", "17/12/2026", "12000", vrm2.QualaVelWebService.SolvaTixVersions.CapNetwork))
                ' The start date, given day first, must reach the service as an ISO year-month-day
                ' timestamp, so day and month are not swapped.
                Assert.Contains("2020-02-01T00:00:00", service.Requests.Single())
            Finally
                Settings()("MinoZa_vrm2_QualaVelWebService_QualaVelService") = "http://vehicle-lookup.example/QualaVelService.asmx"
            End Try
        End Using
    End Sub

    ' A stored Experian report that is a PDF is shown in the report window's PDF viewer.
    <Fact>
    Public Sub ShowsAStoredPdfReport()
        NavigatorMainWindowTests.LogInStaff7()
        LocalFolders.Prepare() ' the workstation folders, as the program's start leaves them
        ' A minimal one-page PDF, Base64-encoded in the same way as stored reports.
        Dim pdf = Convert.ToBase64String(Encoding.ASCII.GetBytes("%PDF-1.4" & vbLf & "1 0 obj << /Type /Page >> endobj" & vbLf & "%%EOF"))
        ' The reply marks the report as PDF, so the window loads it into PdfViewer1 instead of
        ' showing HTML.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.EXPERIAN.RETRIEVE.CHECK", "1þPDFþ" & pdf & "þpdf"}}),
              display As New frmDisplayExperian("AB12CDE") ' as DisplayHpi opens it
            display.Show()
            Application.DoEvents()
            Dim viewer = DmsPurchaseOrderTests.Child(Of DevExpress.XtraPdfViewer.PdfViewer)(display, "PdfViewer1")
            Assert.True(viewer.Visible)
            ' One page proves the Base64 content was decoded into a document the viewer could
            ' load.
            Assert.Equal(1, viewer.PageCount)
        End Using
    End Sub
End Class
