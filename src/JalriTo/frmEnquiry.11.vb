' Handles the enquiry form's toolbar clicks, tab changes, lookup changes and history-row
' selection, sending each to another window or document and then refreshing the form's data. Most
' handlers save the enquiry record before opening another window and re-read the enquiry or
' customer after it closes. ViewHistoryItem picks the view for a history row by the prefix of its
' id, details or type value. The click handlers catch errors and write them to diagnostics.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports TalvoTia
Imports TalvoTia.Messaging
Imports DorleVo
Imports JalriTo.frmCustomerNew
Imports JalriTo.frmEnquiry
Imports DmsObjects
Imports Extensions
Imports Navigator.Core.Common
Imports Navigator.Core.Support.Credentials.Io
Imports Plugins.Finance

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    Private Async Sub BtnDemandsNeeds2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDemandsNeeds2.ItemClick
        Try
            txtEnquiryNo.Focus()
            WriteEnquiryRecord()

            ' With the FCACOMPLIANCE licence, the compliance popup takes the place of both the
            ' demands-and-needs document and the Motorvise post.
            If dms.hasLicence("FCACOMPLIANCE") Then
                FcaCompliancePop()
                Exit Sub
            End If

            Dim funct As New Functions
            funct.GetDocument("DEMANDSANDNEEDS", _enquiryNo, False, dmsuser.BranchNo, False, 5, 1, True)

            ' The Motorvise post runs only after the document request, and only when the licence
            ' and all required parameters are present.
            If dms.hasLicence("MOTORVISE") AndAlso HasAllMotorviseRequiredParameters() Then Await PostCustomerToMotorvise()

        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_BtnDemandsNeeds2_ItemClick - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Async Sub BtnCustomer2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomer2.ItemClick
        Try

            txtEnquiryNo.Focus()
            Using frmCustomerMaince As New frmCustomerMain("")
                frmCustomerMaince.Text = "Customer [" & dms.data("Customer", 1, 0, 0) & "]"
                frmCustomerMaince.CustomerId = _customerId
                frmCustomerMaince.ShowDialog()
            End Using
            ' The customer is re-read after the dialog closes so that changes made there appear on
            ' this form.
            Await ReadCustomerRecordAsync()
        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_BtnCustomer2_ItemClick - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Async Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedPageChanged
        ' Customer vehicles load only when the page named TABPX is selected, compared
        ' case-insensitively.
        If TabControl2.SelectedTabPage.Name.ToUpper = "TABPX" Then
            Await GetCustomerVehicles()
        End If
    End Sub

    Private Async Sub DmsLookup1_DmsChanged() Handles LkpEnquirySource.DmsChanged
        ' The sub-source table key is built from the chosen source, so source X reads
        ' ENQUIRY.SUB.SOURCE.X. The lookup is enabled only after it has been filled.
        Await LkpEnquirySubSource.PopulateLookupAsync("PROFILE.TABLES", $"ENQUIRY.SUB.SOURCE.{dms.data("Enquiry", 4, 1, 0)}")
        LkpEnquirySubSource.Enabled = True
    End Sub

    Private Async Sub RptHistory_RowSelected(ByVal RowNo As Integer) Handles RptHistory.RowSelected
        Try
            ' Columns 0, 3 and 6 of the selected row supply the item id, details and type.
            Await ViewHistoryItem(RptHistory.Item(RowNo, 0).ToString, RptHistory.Item(RowNo, 3), RptHistory.Item(RowNo, 6))
        Catch ex As Exception
            WriteDiagnostics("Error frmEnquiry.vb_RptCallHistory_RowSelected: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Function ViewHistoryItem(itemId As String, itemDetails As String, itemType As String) As Task

        ' The branches are tested in order and the first match wins. The id-prefix tests are
        ' case-sensitive, so "Q123" opens order 123 while "q123" only reports a closed deal.
        If itemId.StartsWith("Q") Then

            ' Load and view order...
            QuickSave()
            ' Drops the prefix letter, so "Q123" becomes "123".
            Dim OrderNo As String = itemId.Remove(0, 1)
            Dim funct As New Functions
            Dim salesOrderWindow = funct.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)
            salesOrderWindow.customerid = _customerId
            salesOrderWindow.enquiryno = _enquiryNo

            ' viewonly is cleared only for users who can raise sales orders and are not managers.
            ' Otherwise the window keeps its own setting.
            If _canRaiseSO AndAlso Not _manager Then
                salesOrderWindow.viewonly = False
            End If

            salesOrderWindow.RetrieveOrder(orderNo:=OrderNo)
            ' After the order is retrieved, the form is repopulated and then part-exchange and
            ' vehicle data are reloaded from the order window before the history is refreshed.
            Await PopulateAsync()

            ReloadPx(salesOrderWindow)
            ReloadVehicle(salesOrderWindow)
            Await PopulateHistoryAsync()

        ElseIf itemId.StartsWith("q") Then

            clsDmsData.DmsMsgbox("Deal is closed - unable to view order!", MsgBoxStyle.Exclamation, "View Order")
            Exit Function

        ElseIf itemDetails.StartsWith("Subject") Then

            ' E/Mail
            Dim msgWindow = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            msgWindow.ViewSalesMessage(itemId)

        ElseIf itemType.StartsWith("Proposal") Then

            ' Finance Proposal...
            WriteEnquiryRecord()
            ' The enquiry is written before the proposal dialog opens and re-read after it closes,
            ' so each side sees the other's changes.
            Using _frmEnquiryFinanceProposal As New frmEnquiryFinanceProposal(_enquiryNo, _customerId, itemId)
                _frmEnquiryFinanceProposal.ShowDialog()
            End Using

            Await ReadEnquiryRecordAsync()
            Exit Function

        ElseIf itemType.StartsWith("CIS") Then

            ' Load CIS...
            WriteEnquiryRecord()
            LoadCIS(itemId)
            Await ReadEnquiryRecordAsync()
            Exit Function

        ElseIf itemType.StartsWith("Recommendation") Then

            ' Follows the same write, show and re-read pattern as the proposal and CIS branches.
            WriteEnquiryRecord()
            ShowCustomerRecommandationForm(itemId)
            Await ReadEnquiryRecordAsync()
            Exit Function

        End If


    End Function

End Class
