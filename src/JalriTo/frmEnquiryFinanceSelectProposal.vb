' Lists the saved proposals for one enquiry and lets the user pick one, create instead, or cancel.
' The dialog result and ProposalId tell the caller which choice was made.
Imports JalriTo.modFinance
Imports JalriTo.clsService
Imports JalriTo.modFinDisplay
Imports JalriTo.modDisplay
Public Class frmEnquiryFinanceSelectProposal

    Public Sub New(ByVal enquiryNo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadSavedProposal(enquiryNo)
    End Sub

    Private _ProposalId As String
    Public Property ProposalId() As String
        Get
            Return _ProposalId
        End Get
        Set(ByVal value As String)
            _ProposalId = value
        End Set
    End Property

    Private Sub rptSelectProposal_RowSelected(ByVal rowNo As Integer) Handles rptSelectProposal.RowSelected
        ' Column 0 of the chosen row holds the proposal id returned to the caller.
        ProposalId = rptSelectProposal(rowNo, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        ' Returns OK without setting ProposalId, unlike row selection.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Async Sub, so the constructor does not wait for it and the grid fills after the form is
    ''' built.
    ''' </summary>
    Private Async Sub LoadSavedProposal(ByVal enqNo As String)
        dms.CreateRecordOnly("lsProposal")
        dms.data("lsProposal") = enqNo
        Await rptSelectProposal.PopulateCallAsync("WIN.ENQUIRY.LOAD.SAVED.PROPOSAL", dms.record("lsProposal"))
    End Sub

End Class
