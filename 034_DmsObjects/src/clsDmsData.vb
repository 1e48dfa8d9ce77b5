''' <summary>
''' DmsObjects.clsDmsData, the name other parts use for DorleVo.clsDmsData: the same class.
''' </summary>
Public Class clsDmsData
    Inherits DorleVo.clsDmsData

    ' Field numbers of a PARAMETERS sub-record (043 frmShopifySetup: a payment type's name and type;
    ' the Shopify setup's field 3 is the sales-ledger account its payments post to).
    Public Enum SubType
        Name = 1
        Type = 2
        AccessLevel = 3
    End Enum

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal serverName As String)
        MyBase.New(serverName)
    End Sub

    Public Sub New(ByVal ServerName As String, ByVal WebService As Boolean)
        MyBase.New(ServerName, WebService)
    End Sub
End Class
