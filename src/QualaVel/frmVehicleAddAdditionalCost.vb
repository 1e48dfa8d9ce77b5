''' <summary>
''' Wraps a vehicle record for adding an extra cost. The constructor copies position 100,0,0 of the
''' vehicle into a new "Data" record. On Add, that record is passed to CallProg, and the returned
''' record replaces the stored vehicle, which the Vehicle property then exposes. If the call fails,
''' the error is only logged and the form stays open.
''' </summary>
Public Class frmVehicleAddAdditionalCost

    Public Sub New(Vehicle As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")
        dms.record("Vehicle") = Vehicle

        dms.CreateRecordOnly("Data")
        ' Only this single value is sent to CallProg, not the whole vehicle record. It lands at
        ' field 1 of the otherwise empty "Data" record.
        dms.data("Data", 1, 0, 0) = dms.data("Vehicle", 100, 0, 0)

    End Sub

    Private Sub frmVehicleAddAdditionalCost_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.ADD.ADDITIONAL.COST", dms.record("Data"))

            DialogResult = DialogResult.OK
            Me.Close()

        Catch Ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleAddAdditionalCost.btnAdd_Click - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Vehicle() As PrideRel.DynamicArray
        Get
            Return dms.record("Vehicle")
        End Get
    End Property

End Class
