' Creates a technical service proxy; unlike the other services, no SOAP header is attached to it.
Imports DmsEtGlass.com.eurotaxglass.webservices

Public Class VehicleTechnical
    Private _header As ServiceHeader
    Private _etgService As technical.TechBindingDoc

    Public Sub New(ByVal EtgHeader As ServiceHeader)
        _header = EtgHeader
        _etgService = New technical.TechBindingDoc
    End Sub

End Class
