Imports Signable.Api.Services

''' <summary>
''' Makes the Signable e-signature client for the dealer's account. The service address and API
''' key are settings kept on the DMS server in the SIGNABLE.SETTINGS parameter record (field 1 the
''' address, field 2 the key), as PAYMENTSENSE.SETTINGS keeps PaymentSense's.
''' </summary>
Public Class SignableFactory

    Public Shared Function CreateSignableApi(ByVal dms As clsDmsData) As ISignableApi
        dms.createrecord("SignableSettings", "PARAMETERS", "SIGNABLE.SETTINGS", clsDmsData.ReadAction.ReadandCache)
        Return New SignableApi(dms.get_data("SignableSettings", 1, 0, 0), dms.get_data("SignableSettings", 2, 0, 0))
    End Function

End Class
