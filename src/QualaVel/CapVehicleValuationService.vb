' Builds the CAP HPI valuation service, and a UI control that wraps it, from credentials kept in a
' DMS parameter record. CreateUiControl calls CreateCapValuationService. That method calls
' GetValuationCredentials to read the subscriber key, password and tracking endpoint. It then
' passes them, with the short server name, to the service constructor.
Imports DorleVo
Imports Navigator.Core.Common
Imports Plugins.Master.CAP_HPI.Common
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Services

Public Class CapVehicleValuationService : Implements IDisposable

    Public Shared Function CreateUiControl(dms As clsDmsData) As ValuationControlBase
        Return New ValuationCapControl() With {
            .CapService = CreateCapValuationService(dms)
        }
    End Function

    Public Shared Function CreateCapValuationService(dms As clsDmsData) As ICapHpiVehicleValuationService
        ' CInt throws if the stored key is empty or not numeric.
        Dim tokens = GetValuationCredentials()
        ' The last argument is the text before the first dot of the server name, so
        ' "srv01.corp.local" gives "srv01" and a name with no dot is used whole.
        Return New CapHpiVehicleValuationService(
        New CapCredentials() With {
            .SubscriberId = CInt(tokens("Key")),
            .Password = tokens("Password")
        },
        CStr(tokens("TrackingEndpointAddress")),
        dms.ServerName.Split(CChar("."))(0))

    End Function

    Public Shared Function GetValuationCredentials() As Dictionary(Of String, String)

        Dim valuationCredentials As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Dim hpiInfo = New clsDmsData()
        ' Fields 1, 2 and 5 of this record hold the key, password and endpoint.
        hpiInfo.createrecord("CAP_CREDENTIALS", "PARAMETERS", "CAP.CREDENTIALS")

        ' A default endpoint is written only when field 5 is empty, so a stored address is never
        ' replaced.
        If hpiInfo.get_data("CAP_CREDENTIALS", 5, 0, 0).IsNullOrEmpty Then
            hpiInfo.set_data("CAP_CREDENTIALS", 5, 0, 0, "https://valuation.example/api/")
        End If
        valuationCredentials("Key") = hpiInfo.get_data("CAP_CREDENTIALS", 1, 0, 0)
        valuationCredentials("Password") = hpiInfo.get_data("CAP_CREDENTIALS", 2, 0, 0)
        valuationCredentials("TrackingEndpointAddress") = hpiInfo.get_data("CAP_CREDENTIALS", 5, 0, 0)
        Return valuationCredentials
    End Function

#Region "IDisposable Support"
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forces a full collection and blocks until pending finalizers have run.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
#End Region
End Class
