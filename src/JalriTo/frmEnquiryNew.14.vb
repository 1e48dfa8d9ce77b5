' Handles the enquiry form's toolbar buttons and its history double-click. Most handlers first
' write the form's edits into the enquiry data with WriteEnquiryRecord or Save, then open a modal
' dialog. After the dialog closes, they re-read the record and repopulate the history list so the
' dialog's changes appear. The CIS and proposal buttons branch on whether the enquiry already
' stores a CIS number or proposal cap id: if it is empty they create a new one, otherwise the user
' picks an existing one or none.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports TalvoTia
Imports DorleVo
Imports DmsObjects

Imports PrideRel
Imports DmsManufacturerInterfaces
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Columns
Imports PrideRel.Find
Imports MinoZa
Imports DmsObjects.Parameters.ReportTemplatesV21

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry
    ''' <summary>
    ''' With no stored CIS number, a new CIS is created directly. Otherwise the selection dialog's
    ''' choice is loaded, and OK with an empty choice still creates a new CIS.
    ''' </summary>
    Private Async Sub BtnCIS_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCIS.ItemClick
        WriteEnquiryRecord()
        Dim cisNumber As String = dms.data("Enquiry", EnquiryFields.CIS)
        If cisNumber.IsNullOrEmpty Then
            CreateCIS(True)
        Else
            Dim selectedCIS As String = ""
            Using selectCiss As New frmEnquirySelectCIS(_enquiryNo)
                selectCiss.ShowDialog()
                selectedCIS = selectCiss.cisNO
                ' Exiting inside Using still disposes the dialog, but it skips ReadEnquiryRecord,
                ' SetFcaButtons and the history refresh.
                If selectCiss.DialogResult <> DialogResult.OK Then Exit Sub
            End Using
            If selectedCIS = String.Empty Then CreateCIS(True) Else LoadCIS(selectedCIS)
        End If
        ReadEnquiryRecord()
        SetFcaButtons()
        Await PopulateHistoryAsync()
    End Sub
    ''' <summary>
    ''' Follows the CIS handler's pattern. An empty ProposalCapId opens a blank proposal. Otherwise
    ''' the chosen proposal id opens that proposal, and OK with an empty id opens a blank one.
    ''' </summary>
    Private Async Sub BtnSubmitProposal_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSubmitProposal.ItemClick
        WriteEnquiryRecord()
        Dim capIdKey = dms.data("Enquiry", EnquiryFields.ProposalCapId)
        If capIdKey.IsNullOrEmpty Then
            ' The progress panel covers the dialog's construction and is closed before ShowDialog,
            ' so it is not left showing over the modal form.
            ShowProgressPanel()
            Using proposalForm As New frmEnquiryFinanceProposal(_enquiryNo, _customerId)
                CloseProgressPanel()
                proposalForm.ShowDialog()
            End Using
        Else
            ShowProgressPanel()
            Dim iCapId As String = ""
            Using selectProposal As New frmEnquiryFinanceSelectProposal(_enquiryNo)
                CloseProgressPanel()
                selectProposal.ShowDialog()
                iCapId = selectProposal.ProposalId
                If selectProposal.DialogResult <> DialogResult.OK Then Exit Sub
            End Using
            If iCapId = "" Then
                Using proposalForm As New frmEnquiryFinanceProposal(_enquiryNo, _customerId)
                    CloseProgressPanel()
                    proposalForm.ShowDialog()
                End Using
            Else
                Using proposalForm As New frmEnquiryFinanceProposal(_enquiryNo, _customerId, iCapId)
                    CloseProgressPanel()
                    proposalForm.ShowDialog()
                End Using
            End If
        End If
        ReadEnquiryRecord()
        Await PopulateHistoryAsync()
    End Sub
    ''' <summary>
    ''' The recommendation form opens with an empty argument, then the record, buttons and history
    ''' are refreshed as in the CIS handler.
    ''' </summary>
    Private Async Sub BtnRecommandation_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecommandation.ItemClick
        WriteEnquiryRecord()
        ShowCustomerRecommandationForm("")
        ReadEnquiryRecord()
        SetFcaButtons()
        Await PopulateHistoryAsync()
    End Sub
    Private Async Sub btnSearchVehicle_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearchVehicle.ItemClick
        Await searchStock()
    End Sub
    Private Async Sub btnCreateAppointment_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateAppointment.ItemClick
        ' Saves before the dialog. Afterwards the whole form and the history are reloaded, and
        ' reload failures are logged rather than escaping this Async Sub.
        Save(False)
        Dim createAppt As New frmEnquiryCreateAppointment(dms.data("Enquiry", EnquiryFields.RegistrationNo), False, EnquiryNo, dmsuser.StaffNo)
        createAppt.ShowDialog()
        createAppt.Dispose()
        Try
            Await PopulateAsync()
            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("Error frmEnquiry.vb_btnCreateAppointment_ItemClick: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as the appointment handler, but the customer id goes to the test-drive dialog.
    ''' </summary>
    Private Async Sub btnBookTestDrive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBookTestDrive.ItemClick
        Save(False)
        Dim createTestDrive As New frmEnquiryCreateDemoAppointment(CustomerId, False, EnquiryNo, dmsuser.StaffNo)
        createTestDrive.ShowDialog()
        createTestDrive.Dispose()
        Try
            Await PopulateAsync()
            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("Error frmEnquiry.vb_btnBookTestDrive_ItemClick: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Async Sub CardView1_DoubleClick(sender As Object, e As System.EventArgs) Handles gridEnquiryHistory.DoubleClick
        ' This is an Async Sub, so an unhandled exception would escape to the UI thread; failures
        ' reading the focused row (none, in an empty history) or opening the item are logged instead.
        Try
            ' If the event args are not mouse args, TryCast returns Nothing and the next line
            ' throws into the Catch.
            Dim me2 As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
            ' The view under the pointer supplies the focused row's id, details and type as
            ' strings.
            Dim cMouse As DevExpress.XtraGrid.Views.Layout.LayoutView = gridEnquiryHistory.GetViewAt(me2.Location)
            Dim iId As String = cMouse.GetFocusedRowCellValue("id").ToString
            Dim iDetails As String = cMouse.GetFocusedRowCellValue("details").ToString
            Dim iType As String = cMouse.GetFocusedRowCellValue("type").ToString
            Await ViewHistoryItem(iId, iDetails, iType)
        Catch h As Exception
            WriteDiagnostics("Error frmEnquiry.vb_RptCallHistory_RowSelected: " & h.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Calls Save(True) rather than Save(False), and reloads only the record and history, not the
    ''' whole form, logging any failure.
    ''' </summary>
    Private Async Sub createFollowUp()
        Save(True)
        Dim createFU As New frmEnquiryCreateFollowUp(CustomerId, EnquiryNo)
        createFU.ShowDialog()
        createFU.Dispose()
        Try
            Await ReadEnquiryRecordAsync()
            Await PopulateHistoryAsync()
        Catch ex As Exception
            WriteDiagnostics("Error frmEnquiry.vb_createFollowUp: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
