''' <summary>
''' Holds a vehicle record passed in by the caller so the user can authorise or cancel it, and hands
''' that record back through Vehicle. Authorise closes the form without touching the record. Cancel
''' writes "1" into its attribute 46 first. On load, QualaVelType1's default is read from the branch
''' parameters.
''' </summary>
Public Class frmVehicleWebVerify
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal Vehicle As PrideRel.DynamicArray)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle") = Vehicle
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmVehicleWebVerify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecord("Branch", "PARAMETERS", "BRANCHES.ALL", DorleVo.clsDmsData.ReadAction.Read)
            ' The +1 offset means branch 3 reads attribute 4, value 7 of BRANCHES.ALL. Any failure
            ' is only logged, so the form still opens with the control's existing default.
            QualaVelType1.DefaultValue = dms.Data("Branch", dmsuser.BranchNo + 1, 7, 0)
        Catch exp As Exception
            WriteDiagnostics("QualaVel.frmVehicleWebVerify_Load - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAuthorise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthorise.Click
        Try
            Me.Close()
        Catch exp As Exception
            WriteDiagnostics("QualaVel.frmVehicleWebVerify.btnAuthorise_Click - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Written into the same record that Vehicle returns, so the caller sees this flag
            ' after the form closes.
            dms.Data("Vehicle", 46, 0, 0) = "1" ' set actual as false
            Me.Close()
        Catch exp As Exception
            WriteDiagnostics("QualaVel.frmVehicleWebVerify.btnCancel_Click - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Vehicle() As PrideRel.DynamicArray
        Get
            Return dms.Record("Vehicle")
        End Get
    End Property
End Class
