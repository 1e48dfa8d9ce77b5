''' <summary>
''' Keeps the vehicle record string given to the constructor in the dms "Vehicle" record and returns
''' it through VehicleRecord.
''' </summary>
Public Class frmVehicleKeys
    Public Sub New(ByVal VehicleRecord As String)
        InitializeComponent()
        ' The record is created first so the next line has a "Vehicle" record to write into.
        dms.CreateRecordOnly("Vehicle")
        dms.record("Vehicle").StringVal = VehicleRecord
    End Sub

    Public ReadOnly Property VehicleRecord() As String
        Get
            Return dms.record("Vehicle").StringVal
        End Get
    End Property

    Private Sub frmVehicleKeys_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
