''' <summary>
''' DmsObjects.clsDmsData, the name other parts use for DorleVo.clsDmsData: the same class.
''' </summary>
Public Class clsDmsData
    Inherits DorleVo.clsDmsData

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
