' Wraps one vehicle record from the identification service in two read-only views: VehicleType
' exposes the record's vehicle-type fields and Manufacturer its make fields. Both constructors
' take the record as Object and DirectCast it to Vehicle, so any other type fails there with an
' InvalidCastException. Every property reads through the stored record on each call.
Imports DmsEtGlass.com.eurotaxglass.webservices.vehicleident

Public Class VehicleType
    Private _etgVehicle As Vehicle

    ''' <summary>
    ''' Nothing passes the cast unchanged, and then every property access raises a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New(ByVal etgMake As Object)
        _etgVehicle = DirectCast(etgMake, Vehicle)
    End Sub

#Region "+++ Properties +++"
    Public ReadOnly Property Code() As Integer
        Get
            Return _etgVehicle.VehicleType.VehicleTypeCode
        End Get
    End Property

    Public ReadOnly Property SortCode() As Integer
        Get
            Return _etgVehicle.VehicleType.SortCode
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _etgVehicle.VehicleType.Name
        End Get
    End Property

    Public ReadOnly Property ShortName() As String
        Get
            Return _etgVehicle.VehicleType.ShortName
        End Get
    End Property
#End Region

End Class

Public Class Manufacturer
    Private _etgVehicle As Vehicle

    ''' <summary>
    ''' Same cast rule as VehicleType: only a Vehicle, or Nothing, gets past this line.
    ''' </summary>
    Public Sub New(ByVal etgMake As Object)
        _etgVehicle = DirectCast(etgMake, Vehicle)
    End Sub

#Region "+++ Properties +++"
    Public ReadOnly Property Code() As Integer
        Get
            Return _etgVehicle.Make.MakeCode
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _etgVehicle.Make.Name
        End Get
    End Property

    Public ReadOnly Property SortCode() As Integer
        Get
            Return _etgVehicle.Make.SortCode
        End Get
    End Property

    Public ReadOnly Property Company() As String
        Get
            Return _etgVehicle.Make.Company
        End Get
    End Property

    Public ReadOnly Property Importer() As String
        Get
            Return _etgVehicle.Make.Importer
        End Get
    End Property
#End Region

End Class
