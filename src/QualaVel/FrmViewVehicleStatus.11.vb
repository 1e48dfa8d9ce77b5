' Event handlers for a vehicle status form that open modal editors over the shared in-memory
' "Vehicle" record (via dms) or the stock number _stockNo, then reload the form. Most edit
' handlers call UpdateData before opening a dialog and await PopulateDataAsync afterwards.
' Handlers that receive a changed record copy it back into dms.record("Vehicle") before reloading.
' Part-exchange and non-mechanical handlers also depend on the selected row held in _pxNo or
' _currentNonMechRow.
#Region "Imports"

Imports PrideRel
Imports DorleVo
Imports TalvoTia.FormUtilities
Imports System.Threading.Tasks
Imports PrilaTec
Imports Calendar
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports GalnoTra
#End Region

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    Private Async Sub TabControlMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlMain.SelectedPageChanged
        Dim tabs As NavTabControl = CType(sender, NavTabControl)

        If tabs.SelectedTabPage Is tabAdvertising Then
            ' The advertising form is embedded only on the first visit, while the tab is still
            ' empty, so later visits reuse the same instance.
            If tabAdvertising.Controls.Count = 0 Then Call New frmViewVehicleStatusAdvertising(_stockNo, dms).MakeContained(tabAdvertising)
        ElseIf tabs.SelectedTabPage Is TabUserDefined Then
        End If

        ' The ribbon follows the selected tab; tabs not listed here leave the current ribbon page
        ' unchanged.
        If tabs.SelectedTabPage Is tabAdvertising Then
            RibbonControl1.SelectedPage = ribbonPageAdvertising
        End If
        If tabs.SelectedTabPage Is TabSalesStatus Then
            RibbonControl1.SelectedPage = ribbonSalesStatus
        End If
        If tabs.SelectedTabPage Is TabPdiPrep Then
            RibbonControl1.SelectedPage = RibbonPreparation
        End If
    End Sub

    Private Async Sub btnChangeSalesman_Click(sender As System.Object, e As System.EventArgs)
        ' A Tag of False on the salesman box disables this action.
        If txtSalesman.Tag = False Then Exit Sub
        Using f As New frmUpdateSalesman(dms.record("Vehicle"))
            f.ShowDialog()
            ' The dialog's record is copied back whatever way the dialog was closed.
            dms.record("Vehicle") = f.Vehicle
        End Using
        UpdateData()

        Dim h = Await PopulateDataAsync()
    End Sub

    Private Async Sub btnSalesCategory_Click(sender As Object, e As EventArgs) Handles btnSalesCategory2.ItemClick
        Using f As New frmUpdateSalesCategory(dms.record("Vehicle"))
            f.ShowDialog()
            dms.record("Vehicle") = f.Vehicle
        End Using
        UpdateData()

        Dim h = Await PopulateDataAsync()
    End Sub

    Private Async Sub AdoptPartExchange()
        UpdateData()

        ' A part exchange not marked "Not In Stock" has its acceptance cancelled by the host
        ' program; otherwise the accept dialog is shown.
        If dms.data("Vehicle", 84, _pxNo, 0) <> "Not In Stock" Then

            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("tmp")
            ' The key is numeric field 80 of the part-exchange row, a dot, and the user's branch,
            ' e.g. 1234 and branch 2 give "1234.2".
            dms.data("tmp", 1, 0, 0) = CStr(dms.datanumeric("Vehicle", 80, _pxNo, 0)) & "." & TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("tmp", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo

            With dms
                .record("Result") = Await .CallProgAsync("WIN.VEHICLES.CANCEL.ACCEPT.PX", .record("tmp"))
            End With
            ' Result field 1 is "1" on success; otherwise field 2 carries the message, and
            ' returning here skips the final PopulateData.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cancel Px In Stock")
                Exit Sub
            End If

        Else
            Using f As New frmAcceptPx(dms.record("Vehicle"), _pxNo)
                f.ShowDialog()
            End Using
        End If
        PopulateData()
    End Sub

    Private Async Sub btnNonMechRequest_Click(sender As Object, e As EventArgs) Handles btnNonMechRequest.Click
        ' Row 0 means no non-mechanical row is selected.
        If _currentNonMechRow = 0 Then Exit Sub
        ' Field 109 set to "1" marks an existing request, so the button removes it by clearing
        ' fields 109 to 113 of that row.
        If dms.datanumeric("Vehicle", 109, _currentNonMechRow, 0) = "1" Then
            If clsDmsData.DmsMsgbox("Remove request?", MsgBoxStyle.YesNo, "Non Mechanic Request") = MsgBoxResult.Yes Then
                dms.data("Vehicle", 109, _currentNonMechRow, 0) = ""
                dms.data("Vehicle", 110, _currentNonMechRow, 0) = ""
                dms.data("Vehicle", 111, _currentNonMechRow, 0) = ""
                dms.data("Vehicle", 112, _currentNonMechRow, 0) = ""
                dms.data("Vehicle", 113, _currentNonMechRow, 0) = ""
                btnNonMechRequest.Enabled = True
                btnNonMechRequest.Text = "Request"
                btnNonMechComplete.Enabled = False
                UpdateData()

                Dim h = Await PopulateDataAsync()

            End If
        Else

            Using f As New frmVehicleMechanicalWork(dms.record("Vehicle"), _currentNonMechRow)

                ' The record is replaced only when the dialog returns OK.
                If f.ShowDialog() = DialogResult.OK Then
                    dms.record("Vehicle") = f.vehicleRecord
                End If
            End Using

            btnNonMechRequest.Enabled = False
            btnNonMechComplete.Enabled = False

            UpdateData()

            Dim h = Await PopulateDataAsync()
        End If
    End Sub

    Private Async Function PopulateUserDefinedFields() As Task
    End Function

    Private Async Sub btnAdopt_Click(sender As Object, e As EventArgs) Handles btnAdopt2.ItemClick
        Try

            ' Field 43 "0" opens the dialog to adopt; any other value opens it with Unadopt set.
            If dms.datanumeric("Vehicle", 43, 0, 0) = "0" Then
                UpdateData()

                Using f As New frmAdoptVehicle(_stockNo)
                    f.ShowDialog()
                End Using

                Dim h = Await PopulateDataAsync()
            Else
                UpdateData()

                Using f As New frmAdoptVehicle(_stockNo)
                    f.Unadopt = True
                    f.ShowDialog()
                End Using

                Dim h = Await PopulateDataAsync()
            End If
        Catch ex As Exception
            ' Failures are only logged with their message; the user sees nothing.
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnAdopt_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub btnUpdateSpec_Click(sender As Object, e As EventArgs) Handles btnUpdateSpec2.ItemClick
        UpdateData()

        ' Vehicles whose field 4 starts with "New" get the spec-and-price dialog with the record;
        ' others get the spec dialog by stock number.
        If dms.data("Vehicle", 4, 0, 0).StartsWith("New") Then
            Using f As New frmUpdateVehicleSpecAndPrice(_stockNo, dms.record("Vehicle"))
                f.ShowDialog()
            End Using
        Else
            Using f As New frmUpdateSpec(_stockNo)
                f.ShowDialog()
            End Using
        End If

        Dim h = Await PopulateDataAsync()
    End Sub

End Class
