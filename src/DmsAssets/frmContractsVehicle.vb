''' <summary>
''' Loads one contract's vehicle record by contract number through a server program, shows it, and
''' writes it back through another program. The constructor fills the shared "Vehicle" record before
''' the form appears. The save, replacement-vehicle and manual-invoice buttons each call save() with
''' that record and then close the form, while Cancel closes without saving.
''' </summary>
Public Class frmContractsVehicle
    Inherits TalvoTia.frmDmsBase


    Sub New(ByVal ContractNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")

        ' Field 1 carries the contract number into the load program, whose returned record
        ' replaces the local one.
        dms.Data("Vehicle", 1, 0, 0) = ContractNo
        dms.Record("Vehicle") = dms.CallProg("WIN.CONTRACTS.VEHICLE.LOAD", dms.Record("Vehicle"))

        ' A value of "1" in field 25 locks the return fields.
        If dms.Data("Vehicle", 25, 0, 0) = "1" Then
            txtReturnCollectCosts.Enabled = False
            txtReturnDate.Enabled = False
            txtReturnMileage.Enabled = False
            txtReturnTime.Enabled = False
        End If

        Label23.Text = "Active"
        ' Only "1" in field 34 shows Suspended; any other value leaves Active.
        If dms.Data("Vehicle", 34, 0, 0) = "1" Then
            Label23.Text = "Suspended"
        End If

    End Sub

    Private Sub frmContractsVehicleAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' With field 21 set and field 25 "0", an empty field 23 shows the message and nothing is
        ' saved.
        If dms.Data("Vehicle", 21, 0, 0) <> "" Then
            If dms.Data("Vehicle", 25, 0, 0) = "0" Then
                If dms.Data("Vehicle", 22, 0, 0) = "" _
                Or dms.Data("Vehicle", 23, 0, 0) = "" _
                Or dms.Data("Vehicle", 24, 0, 0) = "" Then

                    DorleVo.clsDmsData.DmsMsgbox("When Terminating a Vehicle, all fields must be filled in!", MsgBoxStyle.Exclamation, "Terminating Vehicle")

                    Exit Sub

                End If
            End If
        End If

        save()
        Me.Close()

    End Sub
    Private Sub save()
        dms.CallProg("WIN.CONTRACTS.VEHICLE.SAVE", dms.Record("Vehicle"))
    End Sub
    Private Sub btnReplacementVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplacementVehicle.Click
        save()
        ' The child form gets the record as just saved.
        Dim frm As New frmContractsReplacementVehicle(dms.Record("Vehicle"))
        frm.ShowDialog()
        frm.Dispose()
        Me.Close()
    End Sub

    Private Sub btnManualinvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualinvoice.Click
        save()
        Dim frm As New frmContractsManualInvoice(dms.Record("Vehicle"))
        frm.ShowDialog()
        frm.Dispose()
        Me.Close()
    End Sub
End Class
