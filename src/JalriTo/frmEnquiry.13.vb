' Toolbar handlers that save the current enquiry, open a modal dialog for finance proposals or
' customer recommendations, then reload the enquiry and refresh its history. Both follow the same
' order: WriteEnquiryRecord before the dialog, then ReadEnquiryRecord and an awaited
' PopulateHistoryAsync after it.
Imports TalvoTia
Imports DmsObjects
Imports DorleVo
Imports DevExpress.XtraBars

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    Public Delegate Sub EnquirySavedEventHandler()

    Private Async Sub BtnSubmitProposal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnSubmitProposal.ItemClick

        WriteEnquiryRecord()
        Dim proposal = dms.data("Enquiry", 120, 0, 0)
        ' An empty result goes straight to a new proposal; otherwise a selection dialog picks an
        ' existing proposal or none.
        If proposal.IsNullOrEmpty Then

            ShowProgressPanel()
            Using CustomerFinanceProposal As New frmEnquiryFinanceProposal(_enquiryNo, _customerId)
                CloseProgressPanel()
                CustomerFinanceProposal.ShowDialog()
            End Using
        Else

            ShowProgressPanel()
            Dim sRef = ""
            Using selectedProposal As New frmEnquiryFinanceSelectProposal(_enquiryNo)
                CloseProgressPanel()
                selectedProposal.ShowDialog()
                sRef = selectedProposal.ProposalId
                ' Cancelling the selection exits without re-reading the record or refreshing
                ' history.
                If selectedProposal.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            End Using
            ' An empty ProposalId opens a blank proposal; any other value is passed on to open
            ' that proposal.
            If sRef = "" Then


                Using CustomerFinanceProposal As New frmEnquiryFinanceProposal(_enquiryNo, _customerId)
                    CloseProgressPanel()
                    CustomerFinanceProposal.ShowDialog()
                End Using
            Else
                Using CustomerFinanceProposal As New frmEnquiryFinanceProposal(_enquiryNo, _customerId, sRef)
                    CloseProgressPanel()
                    CustomerFinanceProposal.ShowDialog()
                End Using
            End If

        End If

        ReadEnquiryRecord()
        Await PopulateHistoryAsync()

    End Sub

    Private Async Sub BtnRecommandation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRecommandation.ItemClick

        WriteEnquiryRecord()
        ShowCustomerRecommandationForm("")
        ReadEnquiryRecord()
        ' SetFcaButtons runs after the re-read, so it works from the reloaded record.
        SetFcaButtons()
        Await PopulateHistoryAsync()

    End Sub


End Class
