' Finds and resolves duplicate customers. A server report lists the duplicate groups, and
' selecting a row shows its master customer as one checked tile and each similar customer as an
' unchecked tile, each cloned from designer template tiles. Data moves through named dms records:
' server programs fill "Master" and "Similar", their fields replace placeholder texts on the
' tiles, and each tile's Tag keeps its customer id. Double-clicking toggles similar tiles, and the
' merge, delete and quick-merge actions put the master id, staff number and chosen ids into a
' "tmp" record for a server program. Reload runs on load and after destructive actions, and it
' recreates the Master and Similar records that the retrieve helpers write into.
Imports PrideRel
Imports DorleVo
Imports DmsObjects
Imports DmsKeys
Imports DevExpress.XtraEditors

Public Class frmDeDuplication : Inherits TalvoTia.frmDmsBase

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Clears both groups inside one BeginUpdate/EndUpdate pair so the tile control redraws once.
    ''' The Finally makes EndUpdate run even if a Clear throws; otherwise the control would stay in
    ''' update mode.
    ''' </summary>
    Sub ClearCustCards(ByVal tc As DevExpress.XtraEditors.TileControl, ByVal grpMaster As DevExpress.XtraEditors.TileGroup, ByVal grpSimilar As DevExpress.XtraEditors.TileGroup)
        tc.BeginUpdate()
        Try
            grpMaster.Items.Clear()
            grpSimilar.Items.Clear()
        Finally
            tc.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new tile from a template by copying its size, HTML flag, normal and selected
    ''' appearance, and the text and styling of each element. The template's element texts act as
    ''' markers that SetDetails later swaps for real values on the copy, so the template keeps its
    ''' markers for the next card.
    ''' </summary>
    Private Function CloneFromTemplate(template As DevExpress.XtraEditors.TileItem) As DevExpress.XtraEditors.TileItem
        Dim newItem As New DevExpress.XtraEditors.TileItem()

        ' Clone main properties
        newItem.ItemSize = template.ItemSize
        newItem.AllowHtmlText = template.AllowHtmlText

        ' Clone item appearance
        newItem.AppearanceItem.Normal.BackColor = template.AppearanceItem.Normal.BackColor
        newItem.AppearanceItem.Normal.BorderColor = template.AppearanceItem.Normal.BorderColor
        newItem.AppearanceItem.Normal.ForeColor = template.AppearanceItem.Normal.ForeColor
        newItem.AppearanceItem.Normal.Font = template.AppearanceItem.Normal.Font
        newItem.AppearanceItem.Normal.Options.UseBackColor = template.AppearanceItem.Normal.Options.UseBackColor
        newItem.AppearanceItem.Normal.Options.UseBorderColor = template.AppearanceItem.Normal.Options.UseBorderColor
        newItem.AppearanceItem.Normal.Options.UseFont = template.AppearanceItem.Normal.Options.UseFont
        newItem.AppearanceItem.Normal.Options.UseForeColor = template.AppearanceItem.Normal.Options.UseForeColor

        newItem.AppearanceItem.Selected.BackColor = template.AppearanceItem.Selected.BackColor
        newItem.AppearanceItem.Selected.BorderColor = template.AppearanceItem.Selected.BorderColor
        newItem.AppearanceItem.Selected.Options.UseBackColor = template.AppearanceItem.Selected.Options.UseBackColor
        newItem.AppearanceItem.Selected.Options.UseBorderColor = template.AppearanceItem.Selected.Options.UseBorderColor

        ' Clone elements
        For Each element In template.Elements
            Dim newElem As New DevExpress.XtraEditors.TileItemElement
            newElem.Text = element.Text
            newElem.TextLocation = element.TextLocation
            newElem.TextAlignment = element.TextAlignment
            newElem.Appearance.Normal.Font = element.Appearance.Normal.Font
            newElem.Appearance.Normal.ForeColor = element.Appearance.Normal.ForeColor
            newElem.Appearance.Normal.Options.UseFont = element.Appearance.Normal.Options.UseFont
            newElem.Appearance.Normal.Options.UseForeColor = element.Appearance.Normal.Options.UseForeColor
            newItem.Elements.Add(newElem)
        Next

        Return newItem
    End Function

    ''' <summary>
    ''' Replaces only the first element whose text exactly equals the marker. If nothing matches,
    ''' for example because the marker was already replaced, the call does nothing, so each marker
    ''' can be filled at most once per tile.
    ''' </summary>
    Private Sub SetDetails(item As TileItem, marker As String, newValue As String)
        For Each element In item.Elements
            If element.Text = marker Then
                element.Text = newValue
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fetches the master record for Id, then fills a template copy from the Master record: field 1
    ''' is the name, fields 2-3 the emails, 4-6 the address lines, 7 the postcode and 8-9 the
    ''' numbers. The card is checked, and its Tag holds Id, which btnMergSelected_Click reads from
    ''' the first master item.
    ''' </summary>
    Function CreateMasterCard(ByVal grpMaster As DevExpress.XtraEditors.TileGroup, ByVal Id As String) As DevExpress.XtraEditors.TileItem
        Dim item As TileItem
        RetrieveMaster(Id)
        item = CloneFromTemplate(itmMasterCard)
        item.Tag = Id
        SetDetails(item, "CustomerName", dms.get_data("Master", 1))
        SetDetails(item, "CustomerEmail1", dms.get_data("Master", 2))
        SetDetails(item, "CustomerEmail2", dms.get_data("Master", 3))
        SetDetails(item, "CustomerAddressline1", dms.get_data("Master", 4))
        SetDetails(item, "CustomerAddressline2", dms.get_data("Master", 5))
        SetDetails(item, "CustomerAddressline3", dms.get_data("Master", 6))
        SetDetails(item, "CustomerPostcode", dms.get_data("Master", 7))
        SetDetails(item, "CustomerNumber1", dms.get_data("Master", 8))
        SetDetails(item, "CustomerNumber2", dms.get_data("Master", 9))
        item.Checked = True
        grpMaster.Items.Add(item)
        Return item
    End Function

    ''' <summary>
    ''' Similar is multivalued, so value i of each field belongs to the i-th similar customer. Field
    ''' 1 holds that customer's id, so every display field sits one position later than on the
    ''' master card (name is field 2 here, field 1 there). Cards start unchecked, so only cards the
    ''' user double-clicks are selected.
    ''' </summary>
    Function CreateSimilarCard(ByVal grpSimilar As DevExpress.XtraEditors.TileGroup, ByVal i As Integer) As DevExpress.XtraEditors.TileItem
        Dim item As DevExpress.XtraEditors.TileItem
        item = CloneFromTemplate(itmSimilarCard)
        item.Tag = dms.get_data("Similar", 1, i)
        SetDetails(item, "CustomerName", dms.get_data("Similar", 2, i))
        SetDetails(item, "CustomerEmail1", dms.get_data("Similar", 3, i))
        SetDetails(item, "CustomerEmail2", dms.get_data("Similar", 4, i))
        SetDetails(item, "CustomerAddressline1", dms.get_data("Similar", 5, i))
        SetDetails(item, "CustomerAddressline2", dms.get_data("Similar", 6, i))
        SetDetails(item, "CustomerAddressline3", dms.get_data("Similar", 7, i))
        SetDetails(item, "CustomerPostcode", dms.get_data("Similar", 8, i))
        SetDetails(item, "CustomerNumber1", dms.get_data("Similar", 9, i))
        SetDetails(item, "CustomerNumber2", dms.get_data("Similar", 10, i))
        item.Checked = False
        grpSimilar.Items.Add(item)
        Return item
    End Function

    ''' <summary>
    ''' RowNo is zero-based. With 3 visible rows, RowNo 2 passes the check (2 + 1 &lt;= 3) but RowNo
    ''' 3 does not, and the card area is then left empty.
    ''' </summary>
    Sub PopulateCustCards(ByVal RowNo As Integer)
        Dim Id, Ids As String
        Dim i, c As Integer
        Dim item As TileItem

        ClearCustCards(tcCustTCards, tcgMaster, tcgSimilar)
        If rptDupeList.VisibleRowCount > 0 Then
            If RowNo + 1 <= rptDupeList.VisibleRowCount Then
                Id = Convert.ToString(rptDupeList.Columns("Customer ID", RowNo).Value)
                item = CreateMasterCard(tcgMaster, Id)
                ' The raw Similar IDs cell goes unchanged into field 1 of the Similar record for
                ' the server program to expand.
                Ids = rptDupeList.Columns("Similar IDs", RowNo).Value
                RetrieveSimilars(Ids)
                ' Counts the values in field 1 of Similar, which gives one per returned similar
                ' customer. A count of 0 skips the loop, leaving only the master card.
                c = dms.Dcount("Similar", 1, 0)
                For i = 1 To c
                    item = CreateSimilarCard(tcgSimilar, i)
                Next
            End If
        End If
    End Sub

    Private Sub frmDeDuplication_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Reload()
    End Sub

    ''' <summary>
    ''' Recreates the working records, restarts the report and empties the cards. The RemoveHandler
    ''' before AddHandler keeps this handler subscribed only once however often Reload runs; two
    ''' subscriptions would toggle a card twice per double-click and cancel out.
    ''' </summary>
    Private Sub Reload()
        dms.DeleteRecord("Master")
        dms.DeleteRecord("Similar")
        dms.CreateRecordOnly("Master")
        dms.CreateRecordOnly("Similar")
        tcCustTCards.DragSize = System.Drawing.Size.Empty
        ' PopulateReport is an Async Sub, so it is not awaited, and the lines below run while the
        ' report may still be loading.
        PopulateReport()
        ClearCustCards(tcCustTCards, tcgMaster, tcgSimilar)
        RemoveHandler tcCustTCards.ItemDoubleClick, AddressOf tcCustTCards_ItemDoubleClick
        AddHandler tcCustTCards.ItemDoubleClick, AddressOf tcCustTCards_ItemDoubleClick

    End Sub
    Private Sub tcCustTCards_ItemDoubleClick(sender As Object, e As TileItemEventArgs)
        Dim item As TileItem = e.Item
        ' Master cards are ignored, so the master tile always stays checked.
        If Not ReferenceEquals(item.Group, tcgSimilar) Then Exit Sub

        ' Double-click toggles the current state
        item.Checked = Not item.Checked
    End Sub
    ''' <summary>
    ''' Puts Id in field 1 of Master, then replaces the whole record with what the server program
    ''' returns. CreateMasterCard reads that result.
    ''' </summary>
    Private Sub RetrieveMaster(ByVal Id As String)
        dms.set_data("Master", 1, 0, 0, Id)
        dms.set_record("Master", dms.CallProg("DUPLICATE.CUSTOMERS.RETRIEVE.MASTER", dms.get_record("Master")))
    End Sub

    ''' <summary>
    ''' Same pattern as RetrieveMaster. The returned Similar record carries one value per similar
    ''' customer, and PopulateCustCards counts and reads those values.
    ''' </summary>
    Private Sub RetrieveSimilars(ByVal Ids As String)
        dms.set_data("Similar", 1, 0, 0, Ids)
        dms.set_record("Similar", dms.CallProg("DUPLICATE.CUSTOMERS.RETRIEVE.SIMILARS", dms.get_record("Similar")))
    End Sub

    Private Sub rptDupeList_RowSelected2(RowNo As Integer) Handles rptDupeList.RowSelected2

        PopulateCustCards(RowNo)

    End Sub

    Private Sub btnMergSelected_Click(sender As Object, e As EventArgs) Handles btnMergSelected.Click
        ' Baseline context
        ' -----------------
        ' The master CustomerID is stored in tcgMaster.Items(0).Tag.
        ' The selected similar CustomerIDs are checked items in tcgSimilar.Items, stored in each item tag.

        Try
            ' Guard: must have a master
            If tcgMaster.Items.Count = 0 Then Exit Sub
            ' The master id is taken from the card, not from the report row, so it matches the
            ' customer shown.
            Dim masterId As String = CStr(tcgMaster.Items(0).Tag)

            ' Collect checked similar ids
            Dim selectedSimilarIds As List(Of String) = GetSelectedSimilarIds()
            If selectedSimilarIds.Count = 0 Then
                XtraMessageBox.Show("Select at least one similar customer to merge.", "No similars selected")
                Exit Sub
            End If

            ' Open merge screen (interactive)
            Using frmMergScr As New frmMergCustomers(masterId, selectedSimilarIds)
                frmMergScr.ShowDialog(Me)
            End Using

            ' After the merge wizard, prompt for deletion of merged similar customers
            If clsDmsData.DmsMsgbox("Do you want to delete all similar customers that were merged? This action cannot be undone.", MsgBoxStyle.YesNo, "Delete Merged Similar Customers") = MsgBoxResult.Yes Then
                ' The checked ids are joined with the VM separator into one multivalued field 3,
                ' so only customers the user checked are deleted.
                Dim similarIdsMv = String.Join(clsDmsData.VM, selectedSimilarIds)
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, masterId)
                dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
                dms.set_data("tmp", 3, 0, 0, similarIdsMv)
                dms.set_record("tmp", dms.CallProg("DUPLICATE.DELETE.SIMILARS", dms.get_record("tmp")))

                ' Reload discards the Master and Similar records, so the cards must be chosen
                ' again from the report.
                Reload()
                clsDmsData.DmsMsgbox("Selected similar customers have been deleted. Any customers with active workshop jobs will still exist!", MsgBoxStyle.Information, "Delete Similar Customers")
            Else
                ' Refresh cards so the next merge uses fresh data
                tcCustTCards.DragSize = System.Drawing.Size.Empty
                PopulateReport()
                ClearCustCards(tcCustTCards, tcgMaster, tcgSimilar)
            End If


        Catch ex As Exception
            ' Errors here are only written to diagnostics; the user sees no message, unlike in the
            ' quick merge.
            WriteDiagnostics("frmDeDuplication.btnMergSelected_Click - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Tags of checked similar tiles in display order. An empty list means nothing is
    ''' selected, and both callers stop on it.
    ''' </summary>
    Private Function GetSelectedSimilarIds() As List(Of String)
        Dim ids As New List(Of String)
        For Each it As DevExpress.XtraEditors.TileItem In tcgSimilar.Items
            If it.Checked Then
                ids.Add(CStr(it.Tag))
            End If
        Next
        Return ids
    End Function
    ''' <summary>
    ''' Ignores check state. It is used only to test whether any similar cards are displayed.
    ''' </summary>
    Private Function GetSimilarIds() As List(Of String)
        Dim ids As New List(Of String)
        For Each it As DevExpress.XtraEditors.TileItem In tcgSimilar.Items
            ids.Add(CStr(it.Tag))
        Next
        Return ids
    End Function

    ''' <summary>
    ''' "Junk" is a freshly created record passed as the report's request. As an Async Sub, this
    ''' method cannot be awaited by its callers.
    ''' </summary>
    Private Async Sub PopulateReport()
        dms.CreateRecordOnly("Junk")
        Await rptDupeList.PopulateCallAsync("DUPLICATE.CUSTOMERS.REPORT", dms.get_record("Junk"), False)
    End Sub

    ''' <summary>
    ''' Uses the row highlighted in the report grid rather than the master card, and sends only the
    ''' master id and staff number, with no list of similar ids.
    ''' </summary>
    Private Async Sub btnQuickMerg_Click(sender As Object, e As EventArgs) Handles btnQuickMerg.Click
        Try
            clsDmsData.DmsMsgbox("This will merge all similar customers into the master customer without giving you the chance to review.", MsgBoxStyle.Information, "Quick Merge")
            If clsDmsData.DmsMsgbox("All similar customer vehicles will also be merged with the master record. Are you sure you want to proceed?", MsgBoxStyle.YesNo, "Quick Merge") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, Convert.ToString(rptDupeList.Columns("Customer ID", rptDupeList.SelectedRowIndex).Value))
                dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo) 'User that initiated the merge
                ' The record is awaited, so the confirmation and Reload below run only after the
                ' server program returns.
                dms.set_record("tmp", Await dms.CallProgAsync("DUPLICATE.QUICK.MERGE.CUSTOMERS", dms.get_record("tmp")))
                clsDmsData.DmsMsgbox("Similar customers have been merged and deleted. Any customers with active workshop jobs will still exist!", MsgBoxStyle.Information, "Merge Customers")
                Reload()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDeDuplication.btnQuickMerg_Click - " & ex.Message)
            clsDmsData.DmsMsgbox("Quick merge could not be completed: " & ex.Message, MsgBoxStyle.Critical, "Quick Merge")
        End Try
    End Sub
    ''' <summary>
    ''' Sends no field 3, unlike the selected-delete and merge paths, so the request names only the
    ''' master. The guard checks only that some similar cards are displayed, not whether any are
    ''' checked.
    ''' </summary>
    Private Async Sub btnDeleteSimilars_Click(sender As Object, e As EventArgs) Handles btnDeleteSimilars.Click
        If GetSimilarIds.Count = 0 Then Exit Sub

        If clsDmsData.DmsMsgbox("Are you sure you want to delete all the similar customers? This action cannot be undone.", MsgBoxStyle.YesNo, "Delete Similar Customers") = MsgBoxResult.No Then Exit Sub
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, Convert.ToString(rptDupeList.Columns("Customer ID", rptDupeList.SelectedRowIndex).Value))
        dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo) 'User that initiated the merge
        dms.set_record("tmp", Await dms.CallProgAsync("DUPLICATE.DELETE.SIMILARS", dms.get_record("tmp")))
        clsDmsData.DmsMsgbox("Selected similar customers have been deleted. Any customers with active workshop jobs will still exist!", MsgBoxStyle.Information, "Delete Similar Customers")
        Reload()
        ClearCustCards(tcCustTCards, tcgMaster, tcgSimilar)

    End Sub

    ''' <summary>
    ''' Deletes only the checked similar cards. Field 1 comes from the grid's selected row, and
    ''' field 3 holds the checked ids joined with VM.
    ''' </summary>
    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Dim selectedSimilarIds As List(Of String) = GetSelectedSimilarIds()
        If selectedSimilarIds.Count = 0 Then Exit Sub
        Dim similarIdsMv = String.Join(clsDmsData.VM, selectedSimilarIds)
        If clsDmsData.DmsMsgbox("Are you sure you want to delete the selected similar customers? This action cannot be undone.", MsgBoxStyle.YesNo, "Delete Similar Customers") = MsgBoxResult.No Then Exit Sub
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, Convert.ToString(rptDupeList.Columns("Customer ID", rptDupeList.SelectedRowIndex).Value))
        dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo) 'User that initiated the merge
        dms.set_data("tmp", 3, 0, 0, similarIdsMv)
        dms.set_record("tmp", Await dms.CallProgAsync("DUPLICATE.DELETE.SIMILARS", dms.get_record("tmp")))
        clsDmsData.DmsMsgbox("Selected similar customers have been deleted. Any customers with active workshop jobs will still exist!", MsgBoxStyle.Information, "Delete Similar Customers")
        Reload()
        ClearCustCards(tcCustTCards, tcgMaster, tcgSimilar)


    End Sub

    ''' <summary>
    ''' Asks the server to rerun the duplicate search using an empty "crap" record and ignores the
    ''' returned record. Reload then rebuilds the report from the new results.
    ''' </summary>
    Private Async Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            dms.CreateRecordOnly("crap")
            Await dms.CallProgAsync("SEARCH.DUPLICATE.CUSTOMERS", dms.get_record("crap"))
            Reload()
        Catch ex As Exception
            WriteDiagnostics("frmDeDuplication.BtnRefresh_Click - " & ex.Message)
        End Try
    End Sub

End Class
