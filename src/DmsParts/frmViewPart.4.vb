' Event handlers and helpers for part-record actions: barcode label printing, deleting links,
' opening kits, listing and adding alternate part numbers, lazily loading the audit and kit tabs,
' and sending product or stock data to server programs. Most handlers read and write fields of the
' shared "Part" record through dms, then rebuild a grid or refresh controls so the screen matches
' the record. A link row must be clicked before deleting, because the click stores _SelectedLink
' and enables the delete button. The audit and kit tabs load only once _PartLoaded is set, and the
' _isAuditPopulated and _isKitPopulated flags keep each from loading twice.
Imports System.Diagnostics.Eventing
Imports Dms.Parts
Imports TalvoTia
Imports DorleVo
Imports JalriTo
Imports PrideRel.PickGlobals
Imports PrideRel
Imports Microsoft.VisualBasic.Logging


Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase


    Private Sub btnPrintBarCodes_Click(sender As Object, e As EventArgs) Handles btnPrintBarCodes.Click


        Try

            Dim sOEMPartNo As String
            ' Field 83 is used as the second part number when it is filled, otherwise field 2 is
            ' used, so the label always gets a value.
            If dms("Part", 83) <> "" Then
                sOEMPartNo = dms("Part", 83)
            Else
                sOEMPartNo = dms("Part", 2)
            End If
            Dim sQty As String
            sQty = dms.datanumeric("Part", 50)

            ' Field 50 is only the default shown in the prompt; the user's answer replaces it.
            sQty = dms.InputBox("Qty of Labels", "Label Print", sQty)
            ' OrElse keeps the numeric comparison from running on non-numeric text; a count below
            ' one returns without printing.
            If IsNumeric(sQty) = False OrElse sQty < 1 Then Return

            ' With more than one value from GetBarcodePars, those values are passed to
            ' PrintBarCode, plus User.Diag when it is set; otherwise the shorter overload runs.
            Dim Split() As String = GetBarcodePars(dmsuser.BranchNo)
            If Split.Length > 1 Then
                If IsNothing(User.Diag) Then
                    PrintBarCode(dms("Part", 2), sOEMPartNo, dms("Part", 34, 1), dms.datamr2("Part", 85), sQty, dms("Part", 3), Split)
                Else
                    PrintBarCode(dms("Part", 2), sOEMPartNo, dms("Part", 34, 1), dms.datamr2("Part", 85), sQty, dms("Part", 3), Split, User.Diag)
                End If
            Else
                PrintBarCode(dms("Part", 2), sOEMPartNo, dms("Part", 34, 1), dms.datamr2("Part", 85), sQty, dms("Part", 3))
            End If
        Catch ex As Exception
            ' As in the other handlers here, an error is written to the diagnostics log and not
            ' shown to the user.
            WriteDiagnostics("frmViewPart_btnPrintBarCodes_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub rptLinks_RowClicked(rowno As Integer) Handles rptLinks.RowClicked
        Try
            ' The grid row is offset by one to match the 1-based value positions read elsewhere
            ' with dms, so clicking row 0 selects value 1.
            _SelectedLink = rowno + 1
            btnDeleteLink.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_rptLinks_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteLink_Click(sender As Object, e As EventArgs) Handles btnDeleteLink.Click
        Try
            ' Fields 72, 73 and 74 are deleted at the same position so the three lists stay
            ' aligned for each link. The list is then rebuilt, and the button is disabled because
            ' the stored position no longer points at the deleted link.
            dms.Delete("Part", 72, _SelectedLink)
            dms.Delete("Part", 73, _SelectedLink)
            dms.Delete("Part", 74, _SelectedLink)
            PopulateLinks()
            btnDeleteLink.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnDeleteLink_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tabLinks_Click(sender As Object, e As EventArgs) Handles tabLinks.Click
    End Sub

    Private Sub BarHistory_Load(sender As Object, e As EventArgs) Handles BarHistory.Load

    End Sub

    Private Sub tbDealer_Click(sender As Object, e As EventArgs) Handles tbDealer.Click

    End Sub

    Private Sub rptKits_RowSelected(RowNo As Integer) Handles rptKits.RowSelected
        Try
            ' The first column of the clicked kit row is passed to the maintenance form, which is
            ' shown modally and disposed when it closes.
            Dim frm As New frmPartsKitsMaintenance(rptKits(RowNo, 0))
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_rptKits_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a one-column grid from every value of field 38, in order; when the field has no
    ''' values the loop adds no rows.
    ''' </summary>
    Private Sub PopulateAlternates()
        Try
            With tblAlternates
                .Cols = 1
                .ColHeaderDesc(1) = "Part No"

                .ColWidth(1) = 100

                .resizeTable()
                Dim count As Integer
                count = dms.Dcount("Part", 38)
                Dim i As Integer
                For i = 1 To count
                    .AddRow(New String() {dms.data("Part", 38, i)}, False)
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_PopulateAlternates - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddAlternate_Click(sender As Object, e As EventArgs) Handles btnAddAlternate.Click
        Try
            Dim sAlternate As String = dms.InputBox("Part No", "Add Alternative Part No", "")
            If String.IsNullOrWhiteSpace(sAlternate) Then Return
            ' The new part number is written to field 38 at position -1, and the table is then
            ' rebuilt so it shows.
            dms.data("Part", 38, -1) = sAlternate
            PopulateAlternates()

        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnAddAlternate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        SearchPart()
    End Sub
    ''' <summary>
    ''' When the search dialog returns OK, the chosen number becomes the PartNo key and the update
    ''' button is clicked to load that part. The dialog is disposed on either result.
    ''' </summary>
    Private Sub SearchPart()
        Try
            Dim frm As New frmSearchPart
            frm.FromPartRecord = True
            If frm.ShowDialog = DialogResult.OK Then
                dms.data("PartNo") = frm.PartNo
                btnUpdate.PerformClick()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_SearchPart - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnPrintAudit_Click(sender As Object, e As EventArgs) Handles btnPrintAudit.Click
        Try
            rptAudit.Print()
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnPrintAudit_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportAudit_Click(sender As Object, e As EventArgs) Handles btnExportAudit.Click
        Try
            rptAudit.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmViewPart_btnExportAudit_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub ckbShowOnline_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox10.CheckedChanged
        ' A value in field 23 marks the part as superseded, so the online flag is unchecked again.
        If dms("Part", 23) <> "" And DmsCheckBox10.Checked = True Then
            MsgBox("Cannot advertise as this Part is Superceded", MsgBoxStyle.Exclamation, "Connot Advertise Online")
            DmsCheckBox10.Checked = False
        End If
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles BtnClearDiscount.Click

        ' Clearing field 7 alone would leave the combo showing its old choice, so both are cleared
        ' before the controls are refreshed from the record.
        dms("Part", 7) = ""
        txtDiscountCode.ClearSelectedItem()
        dms.RefreshControls()

    End Sub

    Private Sub txtPartNo_Leave(sender As Object, e As EventArgs) Handles txtPartNo.Leave

    End Sub

    Private Sub txtPartNo_Validated(sender As Object, e As EventArgs) Handles txtPartNo.Validated

    End Sub




    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean

        ' Tab inside the part number box copies the editor's text into the PartNo key and runs the
        ' update before normal key handling, so focus still moves on.
        If keyData = Keys.Tab AndAlso txtPartNo.ContainsFocus Then
            Dim textEditor = txtPartNo.Controls.OfType(Of DevExpress.XtraEditors.BaseEdit).FirstOrDefault()
            If textEditor IsNot Nothing Then

                dms.data("PartNo") = textEditor.Text

            End If
            Call btnUpdateclick()
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function




    ''' <summary>
    ''' Fills positions 1 to 12 of a new "params" record from the product fields, leaving position 6
    ''' unset, then calls the create program and stores its reply in the "Shopify" record. Being
    ''' Async Sub, callers cannot await it, so the reply arrives after they continue.
    ''' </summary>
    Private Async Sub CreateProduct()

        dms.CreateRecordOnly("result")
        dms.CreateRecordOnly("params") 'This is the record that will be passed to the server
        dms.data("params", 1) = txtPartNo.Text
        dms.data("params", 2) = txtProductTitle.Text
        dms.data("params", 3) = txtCategory.Text
        dms.data("params", 4) = txtVendor.Text
        dms.data("params", 5) = DmstxtmDescription.Text
        dms.data("params", 7) = dms.data("Part", 110, 6) ' Price
        dms.data("params", 8) = dmstxtProductTags.Text
        dms.data("params", 9) = DmsTxtPrice.Text
        dms.data("params", 10) = dmstxtImageUrl.Text
        dms.data("params", 11) = DmsTextBox28.Text

        dms.data("params", 12) = dmsuser.BranchNo
        dms.record("Shopify") = Await dms.CallProgAsync("WIN.RETAIL.ONLINE.CREATE.PRODUCT", dms.record("params"))


    End Sub




    ''' <summary>
    ''' Uses the same parameter layout as CreateProduct and calls the edit program instead, so a
    ''' change to one layout needs the same change in the other.
    ''' </summary>
    Private Async Sub UpdateProduct()

        dms.CreateRecordOnly("result")
        dms.CreateRecordOnly("params") 'This is the record that will be passed to the server
        dms.data("params", 1) = txtPartNo.Text
        dms.data("params", 2) = txtProductTitle.Text
        dms.data("params", 3) = txtCategory.Text
        dms.data("params", 4) = txtVendor.Text
        dms.data("params", 5) = DmstxtmDescription.Text
        dms.data("params", 7) = dms.data("Part", 110, 6) ' Price
        dms.data("params", 8) = dmstxtProductTags.Text
        dms.data("params", 9) = DmsTxtPrice.Text
        dms.data("params", 10) = dmstxtImageUrl.Text
        dms.data("params", 11) = DmsTextBox28.Text

        dms.data("params", 12) = dmsuser.BranchNo
        dms.record("Shopify") = Await dms.CallProgAsync("WIN.RETAIL.ONLINE.EDIT.PRODUCT", dms.record("params"))


    End Sub


    Private Async Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged


        ' The flag is set before the await, so selecting the tab again while the load is running
        ' does not start a second load. A failure clears the flag so the next visit tries again.
        If TabControl1.SelectedTabPage.Name = "tbAudit" And Not _isAuditPopulated And _PartLoaded Then
            _isAuditPopulated = True
            Try
                dms.CreateRecordOnly("tmpAudit")
                dms.data("tmpAudit", 1) = dms.data("PartNo")
                dms.data("tmpAudit", 2) = dmsuser.BranchNo
                ' The third parameter is clsDmsData.Date() less 365.
                dms.data("tmpAudit", 3) = clsDmsData.Date() - 365
                Await rptAudit.PopulateCallAsync("WIN.PARTS.AUDIT.REPORT", dms.record("tmpAudit"))
                ' Column 10 exists only after the report is populated, so it is hidden after the
                ' await.
                rptAudit.Splits(0).DisplayColumns(10).Visible = False
            Catch ex As Exception
                _isAuditPopulated = False
                WriteDiagnostics("frmViewPart_TabControl1_SelectedIndexChanged - Error: " & ex.Message)
            End Try

        End If
        ' Unlike the audit load, this has no Try, so _isKitPopulated stays True even if the search
        ' fails.
        If TabControl1.SelectedTabPage.Name = "tabLinks" And Not _isKitPopulated And _PartLoaded Then
            _isKitPopulated = True
            dms.CreateRecordOnly("tmpKits")
            ' Only position 3 of the search record is filled, with the current part number.
            dms.data("tmpKits", 3) = dms.data("PartNo")

            Await rptKits.PopulateCallAsync("WIN.PARTS.KIT.SEARCH", dms.record("tmpKits"))

        End If

    End Sub

    ''' <summary>
    ''' Sends the part number from field 23, with the user's branch, to the stock update program. No
    ''' reply is stored.
    ''' </summary>
    Private Async Sub updateSupercededStock()

        dms.CreateRecordOnly("newPart")
        dms.data("newPart", 1) = dms.data("Part", 23) 'partno
        dms.data("newPart", 2) = dmsuser.BranchNo


        Await dms.CallProgAsync("WIN.RETAIL.ONLINE.STOCK.UPDATE", dms.record("newPart"))

    End Sub


End Class
