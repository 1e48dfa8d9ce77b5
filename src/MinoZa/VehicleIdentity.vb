' Identifies a vehicle by registration through the QualaVelService web service and keeps the
' answer as VehicleData. Per-customer Glass and Cap query counts are kept on the server through
' clsDmsData program calls. The constructor stores the registration, customer, user and the
' caller's clsDmsData, and prepares the client with the system proxy. Identify reads the counts
' with GetCounts and, while under the limit, raises and writes the chosen count with SetCounts. It
' then runs the lookup and hands the answer to PropagateData, which fills Vehicle. SetCounts
' writes into the vrm2CountParams record that GetCounts creates, so it depends on GetCounts
' running first.
Imports System.Web.Services.Protocols
Imports Navigator.Core.Common.Helpers
Imports MinoZa.vrm2.QualaVelWebService
Imports DorleVo
Imports TalvoTia

''' <summary>
''' Looks up a vehicle by registration through QualaVelService. It uses the EuroTax Glass or Cap
''' version while its monthly quota allows, and the standard version otherwise. Counts are read and
''' written through WIN.VRM2.COUNTS.
''' </summary>
Public Class VehicleIdentity
    Implements IDisposable

#Region "Class Constants & Members"

    Private Enum CountParams ' This enumeration describes the members of the vrm2CountParams record
        GlassMax    ' Integer value denoting maximum monthly number of queries available.
        GlassCount  ' Integer value denoting the current number of queries used to date.
        CapMax      ' Integer value denoting the maximum monthly number of queries available.
        CapCount    ' Integer value denoting the current number of queries used to date.
    End Enum

    ''' <summary>
    ''' Caller-facing choice of service; Identify maps Standard, ETG and Cap to SolvaTixStd,
    ''' EuroTaxGlass and CapNetwork.
    ''' </summary>
    Public Enum SolvaTixVer
        Standard
        ETG
        Cap
    End Enum

    ''' <summary>
    ''' Service address read from application settings and applied to the client in the constructor.
    ''' </summary>
    Private ReadOnly _svcUrl As String = My.MySettings.Default.MinoZa_VehicleIdentity_QualaVelService
    Private _regNo As String = String.Empty
    Private _uName As String = String.Empty
    Private _cust As String = String.Empty
    Private _vrm2Service As QualaVelService
    Private _solvaTixData As SolvaTixData = Nothing
    ''' <summary>
    ''' Four slots, indices 0 to 3, addressed by the CountParams values.
    ''' </summary>
    Private _counters(3) As Integer
    Private _dmsData As clsDmsData
    Private _vData As VehicleData
    ''' <summary>
    ''' The service version actually used for the last lookup, which becomes SolvaTixStd after a
    ''' quota fallback. It is passed to VehicleData together with the answer.
    ''' </summary>
    Private _cwv As SolvaTixVersions
    Private _disposed As Boolean = False

#End Region

#Region "Private Subs & Funcs"

    Private Sub WriteDiagnostics(Msg As String)
    End Sub

#End Region

#Region "Public Methods & Properties"

    ''' <summary>
    ''' All three strings must be non-empty and DmsData present, otherwise ArgumentNullException is
    ''' thrown. A Nothing string argument makes Equals throw NullReferenceException instead. The
    ''' clsDmsData passed in is disposed by this object's Dispose, so the caller hands over
    ''' ownership of it.
    ''' </summary>
    Public Sub New(RegNumber As String, CustomerId As String, UserName As String, DmsData As clsDmsData)

        Dim proxy As Net.IWebProxy = New Net.WebProxy

        If RegNumber.Equals(String.Empty) Or
           CustomerId.Equals(String.Empty) Or
           UserName.Equals(String.Empty) Or
           DmsData Is Nothing Then
            Throw New ArgumentNullException("Please ensure that all arguments are present when instantiating the DmsVRM2 class!")
        End If

        Try
            _dmsData = DmsData
            _regNo = RegNumber
            _cust = CustomerId
            _uName = UserName
            _vrm2Service = New QualaVelService
            _vrm2Service.AllowAutoRedirect = True
            _vrm2Service.Url = _svcUrl
            proxy = CType(_vrm2Service.Proxy, Net.WebProxy)
            ' The client ends up with the system proxy and default credentials. Any setup error is
            ' rethrown with the class name prefixed.
            proxy = Net.WebRequest.GetSystemWebProxy()
            proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
            _vrm2Service.Proxy = proxy
        Catch ex As Exception
            Throw New Exception("Error instantiating class [MinoZa.VehicleIdentity] : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the references to the service client and the last answer without disposing anything;
    ''' _dmsData and Vehicle are kept.
    ''' </summary>
    Public Sub DisposeMe()
        Try
            If Not _vrm2Service Is Nothing Then
                _vrm2Service = Nothing
            End If
            If Not _solvaTixData Is Nothing Then
                _solvaTixData = Nothing
            End If
        Catch
        End Try
    End Sub

    Public Sub Dispose()
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the caller-supplied clsDmsData only once, guarded by _disposed, and only when
    ''' disposing is True. Errors go to WriteDiagnostics instead of propagating.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        Try
            If Not _disposed Then
                If disposing Then
                    If Not IsNothing(_dmsData) Then
                        _dmsData.Dispose()
                        _dmsData = Nothing
                    End If
                End If
                _disposed = True
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes _dmsData like Dispose(True) but without setting _disposed. Because the field is
    ''' cleared to Nothing, running both methods in either order disposes it only once.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            If Not IsNothing(_dmsData) Then
                _dmsData.Dispose()
                _dmsData = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing until a lookup succeeds with an empty error message. After a later lookup that
    ''' reports an error, it still holds the earlier vehicle.
    ''' </summary>
    Public ReadOnly Property Vehicle As VehicleData
        Get
            Return _vData
        End Get
    End Property

    ''' <summary>
    ''' Returns True once a lookup has been made, even if PropagateData built no Vehicle. Any
    ''' exception from the lookup is wrapped, caught by the outer handler and returned as False.
    ''' </summary>
    Public Function Identify(SolvaTixVersion As SolvaTixVer) As Boolean
        Try
            Dim SolvaTixVers As SolvaTixVersions
            Dim ErrorDesc As String
            Dim MaxLimit As Integer
            Dim CurrCount As Integer
            Dim RetVal As Boolean

            RetVal = False
            ErrorDesc = ""

            Try

                ' SolvaTixVer.Standard reads no counts and goes straight to the standard lookup,
                ' without the message box.
                Select Case SolvaTixVersion
                    Case SolvaTixVer.ETG
                        GetCounts()
                        SolvaTixVers = SolvaTixVersions.EuroTaxGlass
                        ' The count is raised by one and stored only while the limit stays above
                        ' it. Example: GlassMax 100 and GlassCount 98 give CurrCount 99, so 99 is
                        ' written back and the Glass lookup runs. With GlassCount 99, CurrCount is
                        ' 100, nothing is written, and the standard fallback below is used.
                        CurrCount = _counters(CountParams.GlassCount) + 1
                        MaxLimit = _counters(CountParams.GlassMax)
                        If MaxLimit > CurrCount Then
                            _counters(CountParams.GlassCount) = CurrCount
                            SetCounts()
                        End If
                        ' The limit text is built on every ETG call but shown only on the fallback
                        ' path.
                        ErrorDesc = "You have exceeded your monthly limit for EuroTax Glass queries. " & vbCrLf
                        ErrorDesc = ErrorDesc & vbCrLf & "Please contact the Navigator helpdesk to request an extension to your account."
                    Case SolvaTixVer.Cap
                        GetCounts()
                        SolvaTixVers = SolvaTixVersions.CapNetwork
                        CurrCount = _counters(CountParams.CapCount) + 1
                        MaxLimit = _counters(CountParams.CapMax)
                        If MaxLimit > CurrCount Then
                            _counters(CountParams.CapCount) = CurrCount
                            SetCounts()
                        End If
                        ErrorDesc = "You have exceeded your monthly limit for Cap Network queries. " & vbCrLf
                        ErrorDesc = ErrorDesc & vbCrLf & "Please contact the Navigator helpdesk to request an extension to your account."
                    Case SolvaTixVer.Standard
                        SolvaTixVers = SolvaTixVersions.SolvaTixStd
                End Select
                ' For Standard both numbers stay 0, so the version test alone selects this branch.
                ' If GetCounts failed, the counters keep their earlier values, or 0 on a first
                ' call. That gives CurrCount 1 against limit 0 and hence the fallback.
                If CurrCount < MaxLimit OrElse SolvaTixVersion = SolvaTixVer.Standard Then
                    _cwv = SolvaTixVers
                    _solvaTixData = _vrm2Service.VrmLookup(_regNo, _cust, _uName, SolvaTixVers)
                    PropagateData()
                    RetVal = True
                Else
                    ErrorDesc = ErrorDesc & vbCrLf & vbCrLf & "Navigator will use the standard service instead."
                    ' The fallback shows a modal message box before continuing, so Identify waits
                    ' for the user in this case.
                    Windows.Forms.MessageBox.Show(ErrorDesc, "Service Limit Exceeded", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                    SolvaTixVers = SolvaTixVersions.SolvaTixStd
                    _cwv = SolvaTixVers
                    _solvaTixData = _vrm2Service.VrmLookup(_regNo, _cust, _uName, SolvaTixVers)
                    PropagateData()
                    RetVal = True
                End If
            Catch ex As Exception
                Throw New Exception("Error identifying vehicle [MinoZa.VehicleIdentity_Identify()] : " & ex.Message)
            End Try
            Return RetVal
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.Identify - Error: " & ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Private Methods & Properties"

    ''' <summary>
    ''' Writes both counts back in one SET request, then expects 1 in position 1 of vrm2SetResult. A
    ''' mismatch throws but is caught here, so Identify still goes on with the lookup.
    ''' </summary>
    Private Sub SetCounts()
        Try
            With _dmsData
                If Not .RecordExists("vrm2SetResult") Then .CreateRecordOnly("vrm2SetResult")
                ' Position 1 carries the command, the same slot GetCounts fills with GET.
                .data("vrm2CountParams", CountParams.GlassMax + 1) = "SET"
                ' SET takes the Cap count at 2 and the Glass count at 4, as QualaVelWebServiceSettings writes them.
                .data("vrm2CountParams", CountParams.GlassCount + 1) = CStr(_counters(CountParams.CapCount))
                .data("vrm2CountParams", CountParams.CapCount + 1) = CStr(_counters(CountParams.GlassCount))
                .record("vrm2SetResult") = .CallProg("WIN.VRM2.COUNTS", _dmsData.record("vrm2CountParams"))
                If .data("vrm2SetResult", 1) <> "1" Then Throw New Exception("Error updating server counts [MinoZa.VehicleIdentity_SetCounts()")
            End With
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.SetCounts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends GET and copies the four returned values into _counters, converting each to Integer on
    ''' assignment. The result order is Glass max, Cap max, Glass count, Cap count, which differs
    ''' from the CountParams order. Any failure is passed to WriteDiagnostics and leaves _counters
    ''' as before.
    ''' </summary>
    Private Sub GetCounts()
        Try
            With _dmsData
                If Not .RecordExists("vrm2CountParams") Then .CreateRecordOnly("vrm2CountParams")
                If Not .RecordExists("vrm2CountResults") Then .CreateRecordOnly("vrm2CountResults")
                .data("vrm2CountParams", 1) = "GET"
                .record("vrm2CountResults") = .CallProg("WIN.VRM2.COUNTS", .record("vrm2CountParams"))
                _counters(CountParams.GlassMax) = .data("vrm2CountResults", 1)
                _counters(CountParams.GlassCount) = .data("vrm2CountResults", 3)
                _counters(CountParams.CapMax) = .data("vrm2CountResults", 2)
                _counters(CountParams.CapCount) = .data("vrm2CountResults", 4)
            End With
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.GetCounts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds Vehicle only when the answer carries an empty ErrorMessage. If ErrorMessage is
    ''' Nothing, the Length call throws and is caught, leaving Vehicle unchanged.
    ''' </summary>
    Private Sub PropagateData()
        Try
            If _solvaTixData.ErrorMessage.Length <= 0 Then
                _vData = New VehicleData(_solvaTixData, _cwv)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.PropagateData - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub Dispose1() Implements System.IDisposable.Dispose

    End Sub

#End Region

End Class
