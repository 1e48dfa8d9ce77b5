' Creates a valuation service proxy and attaches the header's valuation SOAP header to it, without
' calling the service.
Imports DmsEtGlass.com.eurotaxglass.webservices

Public Class VehicleValuation
    Private _header As ServiceHeader
    Private _etgService As valuation.ValuationStub

    Public Sub New(ByVal EtgHeader As ServiceHeader)
        _header = EtgHeader
        _etgService = New valuation.ValuationStub
        _etgService.ETGHeader = _header.etgSoapHeader(ServiceHeader.ServiceTypes.Valuation)
    End Sub
End Class
