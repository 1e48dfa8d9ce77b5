' Holds a vehicle record passed in for editing and hands it back through the Vehicle property. On
' load it reads the system parameters into a "Parameters" record and sets DmsModel1's vehicle type
' from the value paired with "VehicleType", falling back to 0.
Imports TalvoTia.frmDmsBase
Imports PrideRel

Public Class frmUpdateVehicleDescription

    Public Sub New(ByVal VehicleRecord As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecordonly("Vehicle")
        dms.record("Vehicle") = VehicleRecord
    End Sub

    Private Sub frmUpdateVehicleDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim Settings = Extensions.Global.Settings
            dms.createrecordonly("Parameters")
            dms.record("Parameters").StringVal = Settings.SystemParameters
            ' Attribute 1 holds parameter names and attribute 2 their values; a result of 0 means
            ' the name was not found.
            Dim RecordNo As Integer = dms.locate("Parameters", "VehicleType", 1)
            If RecordNo = 0 Then
                DmsModel1.VehicleType = 0
            Else
                DmsModel1.VehicleType = dms.data("Parameters", 2, RecordNo)
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateVehicleDescription.Load() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateVehicleDescription.btnClose_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Vehicle() As DynamicArray
        Get
            Return dms.record("Vehicle")
        End Get
    End Property
End Class
