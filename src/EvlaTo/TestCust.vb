''' <summary>
''' Holds customer, vehicle and contact details for one customer in public fields, plus a RawData
''' string array behind a property. The constructor sets only CustomerID. Clear empties just the
''' name and address, leaving the ID, vehicle and contact fields as they were.
''' </summary>
Friend Class TestCust
    Public CustomerID As String
    Public CustomerName As String
    Public CustomerAddr As String
    Private _tData() As String
    Public VehicleReg As String
    Public VehicleMake As String
    Public VehicleModel As String
    Public EmailAddr As String
    Public Title As String
    Public FirstName As String
    Public Surname As String

    Public Sub Clear()
        Try
            CustomerAddr = String.Empty
            CustomerName = String.Empty
        Catch ex As Exception
            frmDmsBase.LogError("frmSetupDocmail_Clear - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub New(ByVal ID As String)
        Try
            CustomerID = ID
        Catch ex As Exception
            frmDmsBase.LogError("frmSetupDocmail_New - Error: " & ex.Message)
        End Try
    End Sub

    Public Property RawData() As String()
        Get
            Return _tData
        End Get
        Set(ByVal value As String())
            _tData = value
        End Set
    End Property
End Class
