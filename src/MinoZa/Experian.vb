' Fetches vehicle information from the MXINLite web service by registration and copies it into
' clsDmsData records or small value objects. Each public method builds its own service client,
' using the default system proxy with default credentials. It then fills an input object with
' fixed request flags and calls the service once. DescriptiveCheck fills the Data and ExtendedInfo
' records that the DescriptiveRecord and ExtendedInfo properties read back, so it has to run first
' on the same instance. AutoCheck hands a decoded report to the WIN.EXPERIAN.WRITE program, and
' the two valuation methods return Glasses or Cap objects.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports System.Web.Services.Protocols
Imports Navigator.Core.Common.Helpers
Imports MinoZa.com.automotivemxin.www

Public Class Experian : Implements IDisposable
    ''' <summary>
    ''' Holds the records shared by DescriptiveCheck, AutoCheck and the two properties. It stays
    ''' Nothing if creation fails in the constructor, and those members then end in their catch
    ''' blocks.
    ''' </summary>
    Private ReadOnly _dms As clsDmsData
    Private _disposed As Boolean = False

    Private Sub WriteDiagnostics(Msg As String)
    End Sub

    ''' <summary>
    ''' Returns True only when the service answers and Data position 1 holds a non-empty
    ''' registration. Valuations are switched off, and the performance, weight, plate-change and
    ''' engine sections are requested because ExtendedInfo is filled from them.
    ''' </summary>
    Public Function DescriptiveCheck(RegNo As String) As Boolean
        Try
            Dim service As New com.automotivemxin.www.MXINLite
            Dim proxy As Net.IWebProxy
            Dim param As New com.automotivemxin.www.VehicleDataInput
            proxy = System.Net.WebRequest.DefaultWebProxy
            proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
            service.Proxy = proxy
            param.IsLive = True
            param.VRM = RegNo
            param.MileageCheckRequired = False
            param.InlineDocuments = False
            param.GlassVehicleValues = False
            param.CapVehicleValues = False
            param.GlassVehicleValues = False
            param.PerformanceAndConsumptionData = True
            param.WeightAndDimensionsData = True
            param.PlateChanges = True
            param.EngineAndTechnicalData = True
            param.Documents = "AUTOHTMLTEMPLATE"
            param.Username = "YOUR_USERNAME"
            param.Password = "YOUR_PASSWORD"
            Dim res As com.automotivemxin.www.VehicleDataOutput

            Try
                ' A Nothing response returns False without touching the records. A thrown call
                ' error instead creates both records before returning False, so afterwards both
                ' records exist for the properties to read.
                res = service.GetVehicleData(param)
                If IsNothing(res) Then Return False
            Catch
                _dms.CreateRecordOnly("Data")
                _dms.CreateRecordOnly("ExtendedInfo")
                Return False
            End Try

            ' Data positions 1 to 12 take the registration summary in a fixed order, for example
            ' Make at 2 and Colour at 12. Moving a value changes where it appears in
            ' DescriptiveRecord.
            _dms.CreateRecordOnly("Data")
            _dms.data("Data", 1) = res.VehicleRegistration.VRM
            _dms.data("Data", 2) = res.VehicleRegistration.Make
            _dms.data("Data", 3) = res.VehicleRegistration.Model
            _dms.data("Data", 4) = res.VehicleRegistration.EngineCapacity
            _dms.data("Data", 5) = res.VehicleRegistration.Fuel
            _dms.data("Data", 6) = res.VehicleRegistration.Transmission
            _dms.data("Data", 7) = res.VehicleRegistration.DoorPlanLiteral
            _dms.data("Data", 8) = res.VehicleRegistration.YearOfManufacture
            _dms.data("Data", 9) = res.VehicleRegistration.VINSerialNumber
            _dms.data("Data", 10) = res.VehicleRegistration.EngineNumber
            _dms.data("Data", 11) = res.VehicleRegistration.DateFirstRegistered
            _dms.data("Data", 12) = res.VehicleRegistration.Colour


            ' ExtendedInfo uses three indices and writes values 1 to 24 of field 1. Positions 1,
            ' 2, 5, 11, 14 and 23 are set to empty strings so the filled values keep fixed slots.
            ' If any response section is Nothing, the member access throws and the outer catch
            ' returns False, with Data already filled.
            _dms.CreateRecordOnly("ExtendedInfo")

            _dms.data("ExtendedInfo", 1, 1) = ""
            _dms.data("ExtendedInfo", 1, 2) = ""
            _dms.data("ExtendedInfo", 1, 3) = res.VehicleRegistration.Scrapped
            _dms.data("ExtendedInfo", 1, 4) = res.VehicleRegistration.DateScrapped
            _dms.data("ExtendedInfo", 1, 5) = ""
            _dms.data("ExtendedInfo", 1, 6) = res.PerformanceAndConsumptionData.ExtraUrbanMpg
            _dms.data("ExtendedInfo", 1, 7) = res.PerformanceAndConsumptionData.CombinedMpg
            _dms.data("ExtendedInfo", 1, 8) = res.PerformanceAndConsumptionData.UrbanColdMpg
            _dms.data("ExtendedInfo", 1, 9) = res.PerformanceAndConsumptionData.ExtraUrbanLkm
            _dms.data("ExtendedInfo", 1, 10) = res.PerformanceAndConsumptionData.CombinedLkm
            _dms.data("ExtendedInfo", 1, 11) = ""
            _dms.data("ExtendedInfo", 1, 12) = res.PerformanceAndConsumptionData.MaxSpeedMph
            _dms.data("ExtendedInfo", 1, 13) = res.PerformanceAndConsumptionData.AccelerationKph
            _dms.data("ExtendedInfo", 1, 14) = ""
            _dms.data("ExtendedInfo", 1, 15) = res.PerformanceAndConsumptionData.Co2
            _dms.data("ExtendedInfo", 1, 16) = res.WeightAndDimensionData.GrossVehicleWeight
            _dms.data("ExtendedInfo", 1, 17) = res.WeightAndDimensionData.UnladenWeight
            _dms.data("ExtendedInfo", 1, 18) = res.WeightAndDimensionData.PayloadWeight
            _dms.data("ExtendedInfo", 1, 19) = res.WeightAndDimensionData.LoadLength
            _dms.data("ExtendedInfo", 1, 20) = res.WeightAndDimensionData.WheelBase
            _dms.data("ExtendedInfo", 1, 21) = res.WeightAndDimensionData.NumberOfSeats
            _dms.data("ExtendedInfo", 1, 22) = res.WeightAndDimensionData.GrossCombinedWeight
            _dms.data("ExtendedInfo", 1, 23) = ""
            _dms.data("ExtendedInfo", 1, 24) = res.WeightAndDimensionData.KerbWeight


            ' The result is judged from what was written to Data, so an empty VRM in the response
            ' gives False even though both records were filled.
            If _dms.data("Data", 1) <> "" Then Return True
            Return False


        Catch ex As Exception
            ' Any unexpected failure, including a missing section in the response, is passed to
            ' WriteDiagnostics and reported as False instead of being thrown.
            WriteDiagnostics("MinoZa.Experian.DescriptiveCheck - Error: " & ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns the whole Data record as a string, as left by the last DescriptiveCheck. If reading
    ''' it fails, for example when _dms is Nothing, the property returns Nothing.
    ''' </summary>
    Public ReadOnly Property DescriptiveRecord As String
        Get
            Try
                Return _dms.record("Data").StringVal
            Catch ex As Exception
                WriteDiagnostics("MinoZa.Experian.DescriptiveRecord - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same as DescriptiveRecord, but for the ExtendedInfo record filled by DescriptiveCheck.
    ''' </summary>
    Public ReadOnly Property ExtendedInfo As String
        Get
            Try
                Return _dms.record("ExtendedInfo").StringVal
            Catch ex As Exception
                WriteDiagnostics("MinoZa.Experian.ExtendedInfo - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Requests an approved-program check with inline documents and vehicle status detail, using
    ''' the caller's login, and forwards the returned report to WIN.EXPERIAN.WRITE. Returns True
    ''' once that call has been made, and False on any failure in the service call, decoding or
    ''' record step.
    ''' </summary>
    Public Function AutoCheck(RegNo As String, login As String, password As String) As Boolean
        Try
            Dim service As New com.automotivemxin.www.MXINLite
            Dim param As New com.automotivemxin.www.ApprovedProgramCheckInput
            Dim res As com.automotivemxin.www.VehicleDataOutput

            service.Proxy = System.Net.WebRequest.DefaultWebProxy
            service.Proxy.Credentials = System.Net.CredentialCache.DefaultCredentials

            param.IsLive = True
            param.EmailAddress = "junk@junk.com"
            param.VRM = RegNo
            param.MileageCheckRequired = False
            param.ApprovedProgramCode = 99
            param.TradeCertCode = "B99"
            param.InlineDocuments = True
            param.GlassVehicleValues = False
            param.VehicleStatus = True
            param.VehicleStatusDetail = True
            param.CapVehicleValues = False
            param.GlassVehicleValues = False
            param.IndemnityTerm = "12"
            param.IndemnityLevel = "10"
            param.Documents = "AUTOHTMLTEMPLATE"
            param.Username = login
            param.Password = password

            Dim MyByte As Byte()

            Try
                Dim tempStr As String
                res = service.ApprovedProgramCheck(param)
                ' Only the first output document is used: its Content is Base64, decoded to bytes
                ' and then read as UTF-8 text. A missing OutputDocuments or an empty document list
                ' throws here and is caught below, giving False.
                MyByte = Convert.FromBase64String(res.OutputDocuments.Documents(0).Content)
                tempStr = Text.Encoding.UTF8.GetString(MyByte)

                Dim fileName As String
                ' Any earlier experian.htm in the temp docs directory is deleted before the new
                ' report is passed on. This method does not write that file itself.
                fileName = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "experian.htm")
                If IO.File.Exists(fileName) Then
                    IO.File.Delete(fileName)
                End If
                _dms.CreateRecordOnly("Experian")
                _dms.data("Experian", 1) = RegNo
                ' Tab characters are stripped from the report before it is stored in position 2,
                ' next to the registration in position 1.
                _dms.data("Experian", 2) = tempStr.Replace(vbTab, "")
                _dms.CallProg("WIN.EXPERIAN.WRITE", _dms.record("EXPERIAN"))

            Catch
                ' This inner catch returns False without calling WriteDiagnostics, so failures of
                ' the service call or the report step pass no message on.
                Return False
            End Try

            Return True
        Catch ex As Exception
            WriteDiagnostics("MinoZa.Experian.AutoCheck - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a Glasses object holding the adjusted and basic trade values. An empty mileage shows
    ''' a message box and returns an empty Glasses, and a failing service call also returns an empty
    ''' Glasses. Other errors, such as a response with no Glass section, return Nothing, so callers
    ''' must handle both results.
    ''' </summary>
    Public Function GlassesValuation(regno As String, mileage As String, login As String, password As String) As Glasses
        Try
            Dim service As New com.automotivemxin.www.MXINLite
            Dim param As New com.automotivemxin.www.VehicleDataInput
            Dim res As com.automotivemxin.www.VehicleDataOutput
            service.Proxy = System.Net.WebRequest.DefaultWebProxy
            service.Proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
            param.IsLive = True
            param.VRM = regno

            Dim glass As New Glasses

            If mileage = "" Then
                clsDmsData.DmsMsgbox("Mileage Required for Glasses Valuation!", MsgBoxStyle.Exclamation, "Glasses Valuation")
                Return glass
            End If

            ' Mileage is sent as given, and the Glass valuation is the only section left switched
            ' on.
            param.CurrentMileage = mileage
            param.MileageCheckRequired = False
            param.InlineDocuments = False
            param.GlassVehicleValues = False
            param.CapVehicleValues = False
            param.GlassVehicleValues = True
            param.PerformanceAndConsumptionData = False
            param.WeightAndDimensionsData = False
            param.PlateChanges = False
            param.EngineAndTechnicalData = False
            param.Documents = "AUTOHTMLTEMPLATE"
            param.Username = login
            param.Password = password

            Try
                res = service.GetVehicleData(param)
            Catch
                Return glass
            End Try

            glass.GlassesAdjusted = res.GlassTradeValuationDetails.AdjustedValue
            glass.GlassesTrade = res.GlassTradeValuationDetails.ValueBasicTrade

            Return glass

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Experian.GlassesValuation - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Works like GlassesValuation but requests Cap values and copies the clean, average and
    ''' below-average trade values. The same empty-object versus Nothing results apply.
    ''' </summary>
    Public Function CAPValuation(regno As String, mileage As String, login As String, password As String) As Cap
        Try
            Dim service As New com.automotivemxin.www.MXINLite
            Dim param As New com.automotivemxin.www.VehicleDataInput
            Dim res As com.automotivemxin.www.VehicleDataOutput
            service.Proxy = System.Net.WebRequest.DefaultWebProxy
            service.Proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
            param.IsLive = True
            param.VRM = regno

            Dim capValues As New Cap

            If mileage = "" Then
                clsDmsData.DmsMsgbox("Mileage Required for Cap Valuation!", MsgBoxStyle.Exclamation, "Cap Valuation")
                Return capValues
            End If

            param.CurrentMileage = mileage
            param.MileageCheckRequired = False
            param.InlineDocuments = False
            param.GlassVehicleValues = False
            param.CapVehicleValues = True
            param.GlassVehicleValues = False
            param.PerformanceAndConsumptionData = False
            param.WeightAndDimensionsData = False
            param.PlateChanges = False
            param.EngineAndTechnicalData = False
            param.Documents = "AUTOHTMLTEMPLATE"
            param.Username = login
            param.Password = password

            Try
                res = service.GetVehicleData(param)
            Catch
                Return capValues
            End Try

            ' A response without CapTradeValuationDetails throws here and reaches the outer catch,
            ' which returns Nothing rather than an empty Cap.
            capValues.CapClean = res.CapTradeValuationDetails.ValueClean
            capValues.CapAverage = res.CapTradeValuationDetails.ValueAvg
            capValues.CapBelowAverage = res.CapTradeValuationDetails.ValueBelowAvg

            Return capValues

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Experian.CAPValuation - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    #Region "IDisposable Support "
    ''' <summary>
    ''' Creates the clsDmsData this instance owns. A failure is only passed to WriteDiagnostics, so
    ''' the object is still constructed with _dms left Nothing.
    ''' </summary>
    Public Sub New()
        Try
            _dms = New clsDmsData
        Catch ex As Exception
            WriteDiagnostics("MinoZa.Experian.New - Error: " & ex.Message)
        End Try
    End Sub

    Private disposedValue As Boolean
    ''' <summary>
    ''' Disposes _dms only on the first call, and only when disposing is True. disposedValue is set
    ''' even when disposing is False, so a later Dispose(True) then skips _dms.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If _dms IsNot Nothing Then _dms.Dispose()
            End If

        End If
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' IDisposable entry point, which releases _dms through the overload with disposing True.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub
    #End Region

End Class
