' Shows a finance proposal record as read-only text, with buttons that add address and employment
' history lines. Load fills the shared "propRec" record only when no proposal id was given. Each
' add button passes propRec and its own running count to a dialog, takes the dialog's propRec back
' only on OK, and then redraws the text through ShowProposal.
Imports System.Windows.Forms

''' <summary>
''' The enquiry's finance proposal. A new proposal is pre-filled from the stored enquiry with
''' WIN.FINACE.PREPOPULATEPROPOSAL (attribute 1 = enquiry number); a saved one is opened by its
''' id. Address and employment history lines are added through their own dialogs.
''' </summary>
Public Class frmEnquiryFinanceProposal
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _enquiryNo As String
    Private ReadOnly _customerId As String
    Private ReadOnly _proposalId As String
    ''' <summary>
    ''' Both counts start at 0 and rise before each dialog opens, so the first address dialog gets
    ''' 1. A cancelled dialog still uses up its number, so the next add gets 2.
    ''' </summary>
    Private _addressCount As Integer
    Private _employmentCount As Integer
    Private ReadOnly txtProposal As New TextBox
    Private WithEvents btnAddAddress As New Button
    Private WithEvents btnAddEmployment As New Button
    Private WithEvents btnClose As New Button

    Public Sub New(enquiryNo As String, customerId As String, Optional proposalId As String = "")
        _enquiryNo = enquiryNo
        _customerId = customerId
        _proposalId = proposalId
        Text = "Finance Proposal"
        ClientSize = New Size(520, 400)
        StartPosition = FormStartPosition.CenterParent
        txtProposal.Multiline = True
        txtProposal.ReadOnly = True
        txtProposal.ScrollBars = ScrollBars.Vertical
        txtProposal.SetBounds(12, 12, 496, 336)
        btnAddAddress.SetBounds(12, 360, 140, 28) : btnAddAddress.Text = "Add address history"
        btnAddEmployment.SetBounds(160, 360, 140, 28) : btnAddEmployment.Text = "Add employment history"
        btnClose.SetBounds(408, 360, 100, 28) : btnClose.Text = "Close"
        Controls.AddRange(New Control() {txtProposal, btnAddAddress, btnAddEmployment, btnClose})
        CancelButton = btnClose
    End Sub

    Private Sub frmEnquiryFinanceProposal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("param")
            dms.CreateRecordOnly("propRec")
            ' With a proposal id, propRec keeps what CreateRecordOnly gave it, so the text shows
            ' the header line followed by that record.
            If _proposalId = "" Then
                dms.data("param", 1, 0, 0) = _enquiryNo
                dms.record("propRec") = dms.CallProg("WIN.FINACE.PREPOPULATEPROPOSAL", dms.record("param"))
            End If
            ShowProposal()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryFinanceProposal.Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ShowProposal()
        ' The header names the enquiry and customer, and also the proposal when one was given. The
        ' record follows with the same attribute-mark and value-mark conversion used for display.
        txtProposal.Text = "Enquiry " & _enquiryNo & ", customer " & _customerId &
            If(_proposalId <> "", ", proposal " & _proposalId, "") & vbCrLf &
            CStr(dms.record("propRec")).Replace(ChrW(254), vbCrLf).Replace(ChrW(253), " | ")
    End Sub

    Private Sub btnAddAddress_Click(sender As Object, e As EventArgs) Handles btnAddAddress.Click
        _addressCount += 1
        Using frm As New frmEnquiryFinanceAddAddressHistory(dms.record("propRec"), _addressCount)
            ' Any result other than OK leaves propRec as it was, but the text is still redrawn
            ' below.
            If frm.ShowDialog() = DialogResult.OK Then dms.record("propRec") = frm.propRec
        End Using
        ShowProposal()
    End Sub

    Private Sub btnAddEmployment_Click(sender As Object, e As EventArgs) Handles btnAddEmployment.Click
        _employmentCount += 1
        Using frm As New frmEnquiryFinanceAddEmploymentHistory(dms.record("propRec"), _employmentCount)
            If frm.ShowDialog() = DialogResult.OK Then dms.record("propRec") = frm.propRec
        End Using
        ShowProposal()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
