' Merges duplicate customer records into one master customer. On load it sends the similar
' customer ids to the back end and builds one tile per returned record by cloning a template tile
' and filling in its marker texts. It then reads the master customer into the "Master" record with
' its address and vehicles, and shows the first similar tile's details. Clicking a similar tile
' loads that customer into the "Similar" record and vehicle table. Finish writes the master and
' then runs one merge update for each checked tile before closing.
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Linq

Partial Public Class frmMergCustomers
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Copies the ids into a new list, so later changes to the caller's sequence do not affect this
    ''' form.
    ''' </summary>
    Public Sub New(masterId As String, similarIds As IEnumerable(Of String))
        Me.New()
        _masterId = masterId
        _similarIds = New List(Of String)(similarIds)
    End Sub

    ''' <summary>
    ''' Copies the template's size, HTML flag, normal and selected looks, and each element's text,
    ''' location, alignment and look. The copied texts are the marker strings that SetDetails later
    ''' replaces.
    ''' </summary>
    Private Function CloneFromTemplate(template As TileItem) As TileItem
        Dim cloned As New TileItem() With {
            .ItemSize = template.ItemSize,
            .AllowHtmlText = template.AllowHtmlText
        }
        cloned.AppearanceItem.Normal.Assign(template.AppearanceItem.Normal)
        cloned.AppearanceItem.Selected.Assign(template.AppearanceItem.Selected)
        For Each sourceElement In template.Elements
            Dim element As New TileItemElement() With {
                .Text = sourceElement.Text,
                .TextLocation = If(sourceElement.TextLocation, New Point()),
                .TextAlignment = CType(sourceElement.TextAlignment, TileItemContentAlignment)
            }
            element.Appearance.Normal.Assign(sourceElement.Appearance.Normal)
            cloned.Elements.Add(element)
        Next
        Return cloned
    End Function

    ''' <summary>
    ''' Only the first element whose text equals the marker is replaced. If no element matches, the
    ''' tile is left unchanged. A Nothing value shows as empty text.
    ''' </summary>
    Private Sub SetDetails(item As TileItem, marker As String, newValue As String)
        If newValue Is Nothing Then newValue = ""

        For Each element In item.Elements
            If element.Text = marker Then
                element.Text = newValue
                Exit Sub
            End If
        Next
    End Sub

    Private Sub frmMergCustomers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'do first
        tcCustTCards.AllowDrag = False
        tcCustTCards.AllowDragTilesBetweenGroups = False
        tcCustTCards.DragSize = Size.Empty
        tcCustTCards.ItemCheckMode = TileItemCheckMode.Single

        ' This must run before PopulateSimilarTiles, which writes each similar id into attribute 2
        ' of this record.
        dms.CreateRecordOnly("BuildMergedMaster")

        ' Fill similar tiles
        PopulateSimilarTiles()

        ' Populate for master
        PopulateMaster()

        ' Default select first similar record
        If tcgSimilar.Items.Count > 0 Then
            ' ShowSimilarDetail is called directly so the Similar panel matches the tile checked
            ' by default.
            tcgSimilar.Items(0).Checked = True
            ShowSimilarDetail(CStr(tcgSimilar.Items(0).Tag))
        End If
    End Sub

    Private Sub PopulateMaster()
        If Not String.IsNullOrWhiteSpace(_masterId) Then
            dms.createrecord("Master", "CUSTOMERS", _masterId, clsDmsData.ReadAction.Read)
            addrMaster.GetAddress()

            ' NoEvents stays on only while RefreshControls pushes the record into the bound
            ' controls.
            dms.NoEvents = True
            dms.RefreshControls()
            dms.NoEvents = False

            ' This is an Async Sub that is not awaited, so the vehicle table may fill after this
            ' method returns.
            populateMasterVehTable()

        End If
    End Sub

    Private Sub PopulateSimilarTiles()
        tcgSimilar.Items.Clear()
        If _similarIds Is Nothing OrElse _similarIds.Count = 0 Then Return

        ' For example, ids "A1" and "B2" are sent as "A1,B2" in attribute 1.
        Dim ids = String.Join(",", _similarIds)
        dms.CreateRecordOnly("MergeSimilars")
        dms.data("MergeSimilars", 1, 0, 0) = ids
        ' The reply replaces the record. Each attribute from 1 to 10 then holds one value per
        ' customer, at matching positions.
        dms.record("MergeSimilars") = dms.CallProg("DUPLICATE.CUSTOMERS.RETRIEVE.SIMILARS", dms.record("MergeSimilars"))
        ' For example, three ids in attribute 1 give numRecs = 3, and nCntr 2 reads the second
        ' value of attributes 2 to 10.
        Dim numRecs As Integer = dms.Dcount("MergeSimilars", 1, 0) '1st mv holds the comp keys
        If numRecs <= 0 Then Return
        For nCntr = 1 To numRecs
            Dim item As TileItem = CloneFromTemplate(itmSimilarCard) 'holds the company_ids

            item.Tag = dms.data("MergeSimilars", 1, nCntr, 0)
            SetDetails(item, "CustomerName", dms.data("MergeSimilars", 2, nCntr, 0))
            SetDetails(item, "CustomerEmail1", dms.data("MergeSimilars", 3, nCntr, 0))
            SetDetails(item, "CustomerEmail2", dms.data("MergeSimilars", 4, nCntr, 0))
            SetDetails(item, "CustomerAddressline1", dms.data("MergeSimilars", 5, nCntr, 0))
            SetDetails(item, "CustomerAddressline2", dms.data("MergeSimilars", 6, nCntr, 0))
            SetDetails(item, "CustomerAddressline3", dms.data("MergeSimilars", 7, nCntr, 0))
            SetDetails(item, "CustomerPostcode", dms.data("MergeSimilars", 8, nCntr, 0))
            SetDetails(item, "CustomerNumber1", dms.data("MergeSimilars", 9, nCntr, 0))
            SetDetails(item, "CustomerNumber2", dms.data("MergeSimilars", 10, nCntr, 0))

            ' Keeps each similar id at the same position as its tile.
            dms.data("BuildMergedMaster", 2, nCntr, 0) = CStr(item.Tag)

            If nCntr = 1 Then item.Checked = True

            tcgSimilar.Items.Add(item)

        Next nCntr
    End Sub

    Private Sub ShowSimilarDetail(similarId As String)
        If Not String.IsNullOrWhiteSpace(similarId) Then
            populateSimilarVehTable(similarId)
            dms.createrecord("Similar", "CUSTOMERS", similarId, clsDmsData.ReadAction.Read)
            addrSimilar.GetAddress()

            dms.NoEvents = True
            dms.RefreshControls()
            dms.NoEvents = False
        End If
    End Sub

    Private Sub tcCustTCards_ItemClick(sender As Object, e As TileItemEventArgs) Handles tcCustTCards.ItemClick
        ' Handle both groups
        If ReferenceEquals(e.Item.Group, tcgSimilar) Then
            Dim similarId As String = CStr(e.Item.Tag)
            ShowSimilarDetail(similarId)
        End If
    End Sub
    Private Sub tcCustTCards_MouseDoubleClick(sender As Object, e As TileItemEventArgs) Handles tcCustTCards.ItemDoubleClick
        With e.Item
            .Checked = Not .Checked
        End With
    End Sub

    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        ' save master
        addrMaster.SaveAddress()

        dms.CreateRecordOnly("tmp2")
        ' The record sent is the master id, then an attribute mark, then the whole Master record.
        dms.record("tmp2").StringVal = _masterId & clsDmsData.AM & dms.record("Master").StringVal
        dms.CallProg("WIN.CUSTOMER.WRITE", dms.record("tmp2"))


        ' get duplicate ids
        Dim duplicateIds As New List(Of String)
        For Each item As TileItem In tcgSimilar.Items
            ' Only checked tiles with a non-empty string Tag are merged.
            If item.Checked Then
                Dim xid = TryCast(item.Tag, String)
                If Not String.IsNullOrEmpty(xid) Then duplicateIds.Add(xid)
            End If
        Next

        ' Update
        For Each duplicateId As String In duplicateIds
            ' The record is created again for each duplicate, so values from the previous call are
            ' cleared.
            dms.CreateRecordOnly("MergeUpdate") 'holds the company_ids
            dms.data("MergeUpdate", 1, 0, 0) = _masterId
            dms.data("MergeUpdate", 2, 0, 0) = duplicateId
            ' The flags in attributes 5 and 6 ask the merge to include vehicles, and estimates and
            ' sales.
            dms.data("MergeUpdate", 5, 0, 0) = "1" 'vehicles
            dms.data("MergeUpdate", 6, 0, 0) = "1" 'estimates and sales
            dms.data("MergeUpdate", 7, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo  ' UserId
            dms.data("MergeUpdate", 8, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo ' BranchId
            dms.CallProg("WIN.CUSTOMER.MERGE.UPDATE", dms.record("MergeUpdate"))
        Next
        'close screen
        Close()
    End Sub

    Private Async Sub populateMasterVehTable()
        Try
            ' The master and similar vehicle loads use separate records, "tmp" and "tmp1", so a
            ' load that is still running is not overwritten by the other.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _masterId
            ' Any exception from the call is caught here, and the table is left as the call left
            ' it.
            Await (tableMasterVehicle.PopulateCallAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", dms.record("tmp"), False))
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub populateSimilarVehTable(CustId As String)
        Try
            dms.CreateRecordOnly("tmp1")
            dms.data("tmp1", 1, 0, 0) = CustId
            ' This fills the similar vehicle table for whichever tile was shown last.
            Await (tableSimilarVehicle.PopulateCallAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", dms.record("tmp1"), False))
        Catch ex As Exception

        End Try
    End Sub

End Class
