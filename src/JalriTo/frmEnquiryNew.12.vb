' Handles the enquiry form's ribbon buttons and tab changes, and opens entries from its history
' list. Most handlers first move focus to the enquiry number box, then save the enquiry, open a
' dialog or a component loaded by name, and afterwards re-read the enquiry or customer so the form
' shows what the dialog changed. Tab changes build embedded sub-forms on first visit and keep them
' in the frmSalesProcessing and frmFinance fields, so later visits reuse them.
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraTab.Helpers
Imports TalvoTia
Imports DorleVo
Imports DmsObjects


Partial Public Class frmEnquiryNew : Inherits TalvoTia.frmDmsBase : Implements iEnquiry


    Private Async Sub BtnQuote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnQuote.ItemClick

        ' The result of Focus is discarded; the call only moves focus off whichever editor held it
        ' before the quotation starts.
        If txtEnquiryNo.Focus() Then
        End If

        Await Quotation()

    End Sub

    Private Async Sub BtnDemandsNeeds2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDemandsNeeds2.ItemClick

        Try

            If txtEnquiryNo.Focus() Then
            End If

            WriteEnquiryRecord()
            ' With the FCA compliance licence only the compliance popup runs; the document and the
            ' Motorvise posting happen only without it.
            If dms.hasLicence("FCACOMPLIANCE") Then
                FcaCompliancePop()
            Else
                Dim ef As New Functions
                ef.GetDocument("DEMANDSANDNEEDS", _enquiryNo, False, dmsuser.BranchNo, False, 5, 1, True)

                If dms.hasLicence("MOTORVISE") AndAlso HasAllMotorviseRequiredParameters() Then


                    Await PostCustomerToMotorvise()

                End If

            End If

        Catch ex As Exception
            ' Errors are only logged, so the user sees no message.
            WriteDiagnostics($"frmEnquiry.vb_BtnDemandsNeeds2_ItemClick - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Async Sub BtnCustomer2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCustomer2.ItemClick
        Try
            If txtEnquiryNo.Focus Then
            End If

            ' The Using block disposes the customer dialog once it closes, and the customer is
            ' then re-read so edits made there appear here.
            Using customerMain As New frmCustomerMain("")
                customerMain.Text = "Customer [" & dms.data("Customer", 1, 0, 0) & "]"
                customerMain.CustomerId = _customerId
                customerMain.ShowDialog()

            End Using

            Await ReadCustomerRecordAsync()
        Catch ex As Exception
            WriteDiagnostics($"frmEnquiry.vb_BtnCustomer2_ItemClick - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Async Sub TabControl2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedPageChanged

        ' This runs on every page change, before any page-specific loading.
        updateenquiryRecordFromfinance()

        If TabControl2.SelectedTabPage.Name.ToUpper = "TABPX" Then

            Await GetCustomerVehicles()

        End If

        If TabControl2.SelectedTabPage Is tabSalesProcessing Then
            If IsNothing(frmSalesProcessing) Then
                frmSalesProcessing = New frmEnquirySalesProcessing(_enquiryNo, _customerId)
                frmSalesProcessing.MakeContained(tabSalesProcessing)
            End If
        End If

        If TabControl2.SelectedTabPage Is tbpFinance Then
            If dms.hasLicence("CODEWEAVER") Then
                ' The finance form is built only once, and only when the enquiry has a non-empty
                ' reference number; until then each visit to the tab tries again.
                If IsNothing(frmFinance) And dms.data("Enquiry", EnquiryFields.CwReferenceNo, 0, 0) <> "" Then  ' just dont keep reloading this prog
                    frmFinance = New frmCodeweaver(dms.record("Enquiry"), dmsuser.BranchNo, EnquiryNo)
                    frmFinance.MakeContained(tbpFinance)
                End If
            End If
        End If

        If TabControl2.SelectedTabPage Is tbHistory Then

            Await PopulateHistoryAsync()

        End If

    End Sub

    Private Async Sub DmsLookup1_DmsChanged() Handles LkpEnquirySource.DmsChanged
        ' The sub-source list is keyed by the chosen source, so a source value of WEB reads
        ' ENQUIRY.SUB.SOURCE.WEB, and the lookup is enabled only after it is filled.
        Await LkpEnquirySubSource.PopulateLookupAsync("PROFILE.TABLES", $"ENQUIRY.SUB.SOURCE.{dms.data("Enquiry", EnquiryFields.EnquirySource, 1, 0)}")

        LkpEnquirySubSource.Enabled = True

    End Sub

    ''' <summary>
    ''' The branches are checked in order and the first match wins: an uppercase Q id opens an
    ''' order, a lowercase q id is refused, then the details and type are tested; anything else does
    ''' nothing.
    ''' </summary>
    Private Async Function ViewHistoryItem(itemId As String, itemDetails As String, itemType As String) As Task
        ' now check the type of source and I guess if the user has access

        If itemId.StartsWith("Q") Then

            QuickSave()
            Dim ProgramName As String
            ' The leading Q is dropped, so "Q12345" gives order number "12345".
            ProgramName = itemId.Remove(0, 1)

            Dim FF As DmsObjects.Functions
            FF = New DmsObjects.Functions
            Dim obj As Object
            obj = FF.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)
            obj.customerid = _customerId
            obj.enquiryno = _enquiryNo
            ' The order is made editable only for users who may raise orders and are not managers;
            ' otherwise viewonly keeps the component's own value.
            If _canRaiseSO AndAlso Not _manager Then
                obj.viewonly = False
            End If


            obj.RetrieveOrder(orderNo:=ProgramName)

            ' The form is repopulated before the part exchange and vehicle are reloaded from the
            ' order object, and history is refreshed last.
            Await PopulateAsync()
            ReloadPx(obj)
            ReloadVehicle(obj)
            Await PopulateHistoryAsync()


        ElseIf itemId.StartsWith("q") Then


            clsDmsData.DmsMsgbox("Deal is closed - unable to view order!", MsgBoxStyle.Exclamation, "View Order")
            Exit Function

        ElseIf itemDetails.StartsWith("Subject") Then

            Dim obj As Object
            obj = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            obj.ViewSalesMessage(itemId)
        ElseIf itemType.StartsWith("Proposal") Then

            ' The enquiry is saved first so the proposal dialog works on the current record, then
            ' re-read afterwards.
            WriteEnquiryRecord()
            Using f As New frmEnquiryFinanceProposal(_enquiryNo, _customerId, itemId)
                f.ShowDialog()
            End Using
            Await ReadEnquiryRecordAsync

        ElseIf itemType.StartsWith("CIS") Then

            ' itemid is the value

            WriteEnquiryRecord()

            Call LoadCIS(itemId)
            Await ReadEnquiryRecordAsync

        ElseIf itemType.StartsWith("Recommendation") Then

            WriteEnquiryRecord()
            ShowCustomerRecommandationForm(itemId)
            Await ReadEnquiryRecordAsync

        End If

    End Function

End Class
