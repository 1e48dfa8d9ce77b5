' Tests the vehicle-identification wrapper against a local HTTP listener that plays the SOAP
' service. Each test uses reflection on the generated settings class to point the assembly's
' service URL setting at the listener. It then builds a VehicleIdentification and expects the
' constructor to make two calls, one for vehicle types and one for makes, which the server task
' answers. The setting is put back in a Finally block so later tests see the configured address
' again.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports DmsEtGlass
Imports Xunit

Public Class DmsEtGlassTests
    Private Const Ns As String = "http://www.eurotax.com/Webservices/Identification/"

    ' Answers each SOAP call by its SOAPAction, in the service's literal (bare) style.
    Private Shared Function Answer(action As String, Optional listed As Boolean = True) As String
        Dim list As String
        If Not listed Then
            Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                   $"<Settings xmlns=""{Ns}""><ISOcountryCode>UK</ISOcountryCode></Settings></soap:Body></soap:Envelope>"
        ElseIf action.Contains("GetListVehicleType") Then
            list = "<Vehicle><VehicleType><VehicleTypeCode>10</VehicleTypeCode><Name>Passenger car</Name><ShortName>PC</ShortName><SortCode>1</SortCode></VehicleType></Vehicle>"
        Else
            list = "<Vehicle><Make><MakeCode>7</MakeCode><Name>FORD</Name><Company>Ford Motor Company</Company></Make></Vehicle>" &
                   "<Vehicle><Make><MakeCode>9</MakeCode><Name>VAUXHALL</Name></Make></Vehicle>"
        End If
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
               $"<Settings xmlns=""{Ns}""><ISOcountryCode>UK</ISOcountryCode></Settings><VehicleList xmlns=""{Ns}"">{list}</VehicleList>" &
               "</soap:Body></soap:Envelope>"
    End Function

    <Fact>
    Public Sub IdentifiesVehicleTypesAndMakesThroughTheGlassService()
        ' Binding to port 0 lets the OS pick a free port; the probe is stopped at once so
        ' HttpListener can take that port number.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim listener As New HttpListener
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        Dim requests As New List(Of String)
        ' Serves exactly two requests and then ends, so server.Wait below only succeeds once the
        ' constructor has made both calls; the request bodies are kept to check what was sent.
        Dim server = Task.Run(Sub()
                                  For i = 1 To 2
                                      Dim ctx = listener.GetContext()
                                      Using reader As New StreamReader(ctx.Request.InputStream)
                                          requests.Add(reader.ReadToEnd())
                                      End Using
                                      ' The reply is chosen from the SOAPAction header, not from
                                      ' the body.
                                      Dim body = Encoding.UTF8.GetBytes(Answer(ctx.Request.Headers("SOAPAction")))
                                      ctx.Response.ContentType = "text/xml; charset=utf-8"
                                      ctx.Response.OutputStream.Write(body, 0, body.Length)
                                      ctx.Response.Close()
                                  Next
                              End Sub)
        ' The Default instance of the generated settings class is fetched by reflection so the
        ' service URL can be overridden for this test.
        Dim settings = CType(GetType(VehicleIdentification).Assembly.GetType("DmsEtGlass.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        Const key As String = "DmsEtGlass_com_eurotaxglass_webservices_vehicleident_IdentificationStub"
        Dim original = settings(key)
        settings(key) = $"http://127.0.0.1:{port}/webservices/Identification.wsa"
        Try
            Dim ident As New VehicleIdentification(New ServiceHeader("dealer", "secret", "SIG1"))
            ' Waiting first makes sure both replies were served before any result is read.
            Assert.True(server.Wait(10000))
            ' The indexer and Make are 1-based: ident(1) is the only vehicle type, and Make(2) is
            ' the second make, whose code 9 comes from its MakeCode element.
            Assert.Equal(1, ident.VehicleTypeCount)
            Assert.Equal("Passenger car", ident(1).Name)
            Assert.Equal(2, ident.MakeCount)
            Assert.Equal("FORD", ident.Make(1).Name)
            Assert.Equal(9, ident.Make(2).Code)
            ' The first request must carry the first and third ServiceHeader values, dealer and
            ' SIG1, inside its envelope.
            Assert.Contains("dealer", requests(0))
            Assert.Contains("SIG1", requests(0))
        Finally
            settings(key) = original
            listener.Close()
        End Try
    End Sub

    ' A service that lists no vehicle types and no makes gives an identification with none of either.
    <Fact>
    Public Sub CountsNoVehicleTypesOrMakesWhenTheGlassServiceListsNone()
        Dim listener As New HttpListener
        Dim port = DmsServerFixture.FreePort()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        Dim server = Task.Run(Sub()
                                  For i = 1 To 2
                                      Dim ctx = listener.GetContext()
                                      ' Passing False makes both replies carry no VehicleList, so
                                      ' both counts should come out as zero.
                                      Dim body = Encoding.UTF8.GetBytes(Answer(ctx.Request.Headers("SOAPAction"), False))
                                      ctx.Response.ContentType = "text/xml; charset=utf-8"
                                      ctx.Response.OutputStream.Write(body, 0, body.Length)
                                      ctx.Response.Close()
                                  Next
                              End Sub)
        Dim settings = CType(GetType(VehicleIdentification).Assembly.GetType("DmsEtGlass.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        Const key As String = "DmsEtGlass_com_eurotaxglass_webservices_vehicleident_IdentificationStub"
        Dim original = settings(key)
        settings(key) = $"http://127.0.0.1:{port}/webservices/Identification.wsa"
        Try
            Dim ident As New VehicleIdentification(New ServiceHeader("dealer", "secret", "SIG1"))
            Assert.True(server.Wait(10000))
            Assert.Equal(0, ident.VehicleTypeCount)
            Assert.Equal(0, ident.MakeCount)
        Finally
            settings(key) = original
            listener.Close()
        End Try
    End Sub
End Class
