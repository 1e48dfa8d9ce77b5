' Creates a specification service proxy and attaches the header's specification SOAP header to it,
' without calling the service.
Imports DmsEtGlass.com.eurotaxglass.webservices

Public Class VehicleSpecification
    Private _header As ServiceHeader
    Private _etgService As specification.SpecBindingDoc

    Public Sub New(ByVal EtgHeader As ServiceHeader)
        _header = EtgHeader
        _etgService = New specification.SpecBindingDoc
        _etgService.ETGHeader = _header.etgSoapHeader(ServiceHeader.ServiceTypes.Specification)
    End Sub
End Class
