' Builds the credentials and default settings that each of the four service proxies needs,
' selected by ServiceTypes. The constructor validates the credentials in Logon and hands them to
' Originator. etgSoapHeader then asks Originator for a per-service header whose originator carries
' the signature and a login object. The default property returns a fresh settings object fixed to
' UK, GBP and English. Each service namespace defines its own header, login and settings types, so
' every selector switches on the service type and fills a late-bound Object.
Imports DmsEtGlass.com.eurotaxglass.webservices

Public Class ServiceHeader
    Private _logon As Logon
    Private _originator As Originator

#Region "+++ Constructors +++"

    ''' <summary>
    ''' Logon is created first and throws on bad credentials, so no Originator is ever built from
    ''' invalid input; the Catch only rethrows, so the caller sees the original exception.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal Signature As String)
        Try
            _logon = New Logon(Username, Password, Signature)
            _originator = New Originator(_logon)

        Catch
            Throw
        End Try
    End Sub

#End Region

#Region "+++ Public Methods +++"
    ''' <summary>
    ''' Values run 0 to 3, so Technical is 2; a value outside that range reaches Case Else in
    ''' Originator, but in Settings and Logon it leaves the Object as Nothing and the member
    ''' assignments fail.
    ''' </summary>
    Public Enum ServiceTypes
        Identification = 0
        Specification
        Technical
        Valuation
    End Enum

    ''' <summary>
    ''' A new Settings is built on every read, so each caller gets its own settings object, e.g.
    ''' header(ServiceTypes.Valuation) yields a new valuation.ETGsettingType.
    ''' </summary>
    Default Public ReadOnly Property etgSetting(ByVal ServiceType As ServiceTypes) As Object
        Get
            Return New Settings().etgValue(ServiceType)
        End Get
    End Property

    Public ReadOnly Property etgSoapHeader(ByVal ServiceType As ServiceTypes) As Object
        Get
            If _originator Is Nothing Then Return Nothing
            ' Delegates to Originator's default property, which returns the same header instance
            ' for a given service type on every call.
            Return _originator(ServiceType)
        End Get
    End Property
#End Region

#Region "+++ Settings +++"

    ''' <summary>
    ''' Holds the fixed country, currency and language defaults that are copied into whichever
    ''' service's settings type is requested.
    ''' </summary>
    Protected Class Settings
        Private _isoCountryCode As vehicleident.ISOcountryType
        Private _isoCurrencyCode As vehicleident.ISOcurrencyType
        Private _isoLangCode As vehicleident.ISOlanguageType
        Private _specified As Boolean

        Public Sub New()
            ' With the XmlSerializer Specified-flag pattern, a false ISOcurrencyCodeSpecified
            ' would leave the currency code out of the request.
            _specified = True
            ' These vehicleident enum values are written into all four services' settings; the
            ' With block on an Object is late bound, so the assignment is resolved only at run
            ' time.
            _isoCountryCode = vehicleident.ISOcountryType.UK
            _isoCurrencyCode = vehicleident.ISOcurrencyType.GBP
            _isoLangCode = vehicleident.ISOlanguageType.EN
        End Sub

        'Returns the defaults for a specific SettingType
        Default Public ReadOnly Property etgValue(ByVal SettingType As ServiceTypes) As Object
            Get
                Dim objSetngType As Object = Nothing

                ' Picks the settings class from the namespace matching the service, e.g.
                ' Specification (1) gives a specification.ETGsettingType.
                Select Case SettingType
                    Case ServiceTypes.Identification : objSetngType = New vehicleident.ETGsettingType
                    Case ServiceTypes.Specification : objSetngType = New specification.ETGsettingType
                    Case ServiceTypes.Technical : objSetngType = New technical.ETGsettingType
                    Case ServiceTypes.Valuation : objSetngType = New valuation.ETGsettingType
                End Select

                With objSetngType
                    .ISOcountryCode = _isoCountryCode
                    .ISOcurrencyCode = _isoCurrencyCode
                    .ISOlanguageCode = _isoLangCode
                    .ISOcurrencyCodeSpecified = _specified
                End With

                Return objSetngType
            End Get
        End Property
    End Class
#End Region

#Region "+++ Originator +++"

    ''' <summary>
    ''' Keeps one header instance per service type and refills that header's originator each time it
    ''' is requested.
    ''' </summary>
    Protected Class Originator
        Private _logon As Logon
        Private _settings As Settings
        ''' <summary>
        ''' Created once per Originator; each egtHeader call replaces .Originator on the same
        ''' object, so a proxy already holding this header sees the refreshed originator.
        ''' </summary>
        Private _specHdr As New specification.ETGHeaderType
        Private _idntHdr As New vehicleident.ETGHeaderType
        Private _valuHdr As New valuation.ETGHeaderType
        Private _techHdr As New technical.ETGHeaderType

        Public Sub New(ByVal LogonDetails As Object)
            _settings = New Settings

            Try
                ' Any object other than a Logon throws InvalidCastException here; Nothing is
                ' accepted, and the later header requests then fail on _logon.
                _logon = DirectCast(LogonDetails, Logon)
            Catch
                Throw
            End Try
        End Sub

        Public ReadOnly Property username() As String
            Get
                Return _logon.username
            End Get
        End Property

        Public ReadOnly Property password() As String
            Get
                Return _logon.password
            End Get
        End Property

        Public ReadOnly Property signature() As String
            Get
                Return _logon.signature
            End Get
        End Property

        ''' <summary>
        ''' For Identification, the header gets a new vehicleident.OriginatorType carrying the
        ''' signature, with Item set to a vehicleident.LoginDataType holding the name and password
        ''' from Logon.etgLogin.
        ''' </summary>
        Default Public ReadOnly Property egtHeader(ByVal HeaderType As ServiceTypes) As Object
            Get
                Select Case HeaderType
                    Case ServiceTypes.Identification
                        With _idntHdr
                            .Originator = New vehicleident.OriginatorType
                            .Originator.Signature = _logon.signature
                            .Originator.Item = _logon.etgLogin(HeaderType)
                            Return _idntHdr
                        End With
                    Case ServiceTypes.Specification
                        With _specHdr
                            .Originator = New specification.OriginatorType
                            .Originator.Signature = _logon.signature
                            .Originator.Item = _logon.etgLogin(HeaderType)
                            Return _specHdr
                        End With
                    Case ServiceTypes.Technical
                        With _techHdr
                            .Originator = New technical.OriginatorType
                            .Originator.Signature = _logon.signature
                            .Originator.Item = _logon.etgLogin(HeaderType)
                            Return _techHdr
                        End With
                    Case ServiceTypes.Valuation
                        With _valuHdr
                            .Originator = New valuation.OriginatorType
                            .Originator.Signature = _logon.signature
                            .Originator.Item = _logon.etgLogin(HeaderType)
                            Return _valuHdr
                        End With
                    ' Out-of-range service types yield Nothing, which etgSoapHeader passes on to
                    ' the proxy unchanged.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
    End Class

#End Region

#Region "+++ Logon +++"

    ''' <summary>
    ''' Stores the three credentials after checking that none is empty, and builds the per-service
    ''' login objects from them.
    ''' </summary>
    Protected Class Logon
        Private _uname As String = String.Empty
        Private _pword As String = String.Empty
        Private _signature As String = String.Empty

        ''' <summary>
        ''' "Or" does not short-circuit, so all three Length checks run: an empty value raises
        ''' ArgumentNullException, while Nothing in any argument raises a NullReferenceException
        ''' instead.
        ''' </summary>
        Public Sub New(ByVal Username As String, ByVal Password As String, ByVal Signature As String)
            Try
                'Blank values not accepted
                If Username.Length = 0 Or Password.Length = 0 Or Signature.Length = 0 Then Throw New ArgumentNullException("Please specify username and password when creating a new Logon")

                _uname = Username
                _pword = Password
                _signature = Signature
            Catch
                Throw
            End Try
        End Sub

        Public ReadOnly Property password() As String
            Get
                Return _pword
            End Get
        End Property

        Public ReadOnly Property username() As String
            Get
                Return _uname
            End Get
        End Property

        Public ReadOnly Property signature() As String
            Get
                Return _signature
            End Get
        End Property

        'Returns the defaults for a specific LoginType
        Default Public ReadOnly Property etgLogin(ByVal LoginType As ServiceTypes) As Object
            Get
                ' Typed as Object so one code path can fill four unrelated LoginDataType classes
                ' through late binding.
                Dim objLogType As Object = Nothing

                Select Case LoginType
                    Case ServiceTypes.Identification : objLogType = New vehicleident.LoginDataType
                    Case ServiceTypes.Specification : objLogType = New specification.LoginDataType
                    Case ServiceTypes.Technical : objLogType = New technical.LoginDataType
                    Case ServiceTypes.Valuation : objLogType = New valuation.LoginDataType
                End Select
                ' Only the name and password go into the login object; the signature is set
                ' separately on the originator by Originator.egtHeader.
                objLogType.Name = _uname
                objLogType.Password = _pword

                Return objLogType
            End Get
        End Property
    End Class
#End Region
End Class
