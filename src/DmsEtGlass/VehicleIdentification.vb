' Queries the identification service during construction for its vehicle-type and make lists, then
' exposes them as indexed read-only collections. The constructor attaches the SOAP header before
' the two list calls. Both calls share _etgVehicleList: each call overwrites it, and the matching
' Do* method turns it into VehicleType or Manufacturer wrappers. Each Do* method must therefore
' run straight after its own fetch, before the next call replaces the array.
Imports DmsEtGlass.com.eurotaxglass.webservices

Public Class VehicleIdentification
    Private _header As ServiceHeader
    Private _etgService As vehicleident.IdentificationStub
    Private _etgVehicleList() As vehicleident.Vehicle
    Private _makeList As New Collection
    Private _vehicleTypeList As New Collection

    Public Sub New(ByVal EtgHeader As ServiceHeader)
        Try
            _header = EtgHeader
            _etgService = New vehicleident.IdentificationStub
            ' Must precede GetListType and GetListMake, because those service calls go through
            ' this stub.
            _etgService.ETGHeader = _header.etgSoapHeader(ServiceHeader.ServiceTypes.Identification)

            'Make a list of all Identification Types
            GetListType()
            'Make a list of all makes
            GetListMake()

        Catch
            Throw
        End Try
    End Sub

#Region "+++ Properties/Methods +++"

    Public ReadOnly Property VehicleTypeCount() As Integer
        Get
            Return _vehicleTypeList.Count
        End Get
    End Property

    Public ReadOnly Property MakeCount() As Integer
        Get
            Return _makeList.Count
        End Get
    End Property

    ''' <summary>
    ''' Collection indexes are 1-based, so valid values run from 1 to VehicleTypeCount; 0 or
    ''' anything above the count throws.
    ''' </summary>
    Default Public ReadOnly Property VehicleType(ByVal IndexNo As Integer) As VehicleType
        Get
            Return CType(_vehicleTypeList.Item(IndexNo), VehicleType)
        End Get
    End Property

    Public ReadOnly Property Make(ByVal IndexNo As Integer) As Manufacturer
        Get
            Return CType(_makeList.Item(IndexNo), Manufacturer)
        End Get
    End Property

    ''' <summary>
    ''' Makes a service call on every read, with no caching.
    ''' </summary>
    Public ReadOnly Property VersionInfo() As String
        Get
            Return GetVersion()
        End Get
    End Property

#End Region

#Region "+++ Private Methods +++"

    Private Sub GetListType()
        'Make a list of all the VehicleTypes
        If Not (_etgService Is Nothing) AndAlso Not (_header Is Nothing) Then
            ' The settings object from the header's default property is sent as the request, and
            ' the returned list lands in _etgVehicleList.
            _etgService.GetListVehicleType(_header(ServiceHeader.ServiceTypes.Identification), _etgVehicleList)

            'If the service returns a list then populate a list with the type VehicleType
            If Not (_etgVehicleList Is Nothing) AndAlso _etgVehicleList.Length > 0 Then
                'Loads the _vehicleTypeList
                DoVehicleTypes()
            End If
        End If
    End Sub

    Private Sub GetListMake()
        'Make a list of all the Manufacturers
        If Not (_etgService Is Nothing) AndAlso Not (_header Is Nothing) Then
            _etgService.GetListMake(_header(ServiceHeader.ServiceTypes.Identification), _etgVehicleList)

            'If the service returns a list from the service then populate a list with the type Manufacturer
            If Not (_etgVehicleList Is Nothing) AndAlso _etgVehicleList.Length > 0 Then
                'Loads the _makeList
                DoVehicleMakes()
            End If
        End If
    End Sub

    Private Sub DoVehicleTypes()
        ' Replaces the collection rather than appending to it; when the service returns an empty
        ' list this method is skipped and the list stays empty.
        _vehicleTypeList = New Collection
        Dim etgVehicle As vehicleident.Vehicle
        For Each etgVehicle In _etgVehicleList
            _vehicleTypeList.Add(New VehicleType(etgVehicle))
        Next
    End Sub

    Private Sub DoVehicleMakes()
        _makeList = New Collection
        Dim etgVehicle As vehicleident.Vehicle
        For Each etgVehicle In _etgVehicleList
            _makeList.Add(New Manufacturer(etgVehicle))
        Next
    End Sub

    Private Function GetVersion() As String
        If Not (_etgService Is Nothing) AndAlso Not (_header Is Nothing) Then
            ' Returns Nothing only when the stub or header is missing; otherwise the version comes
            ' back from a live call.
            Return _etgService.GetVersion(_header(ServiceHeader.ServiceTypes.Identification)).ServiceVersion.ToString
        End If
        Return Nothing
    End Function
#End Region

End Class
