' Shows vehicle stock as kanban tiles, one column per entry in field 1 of the "dashSettings"
' record, and lets the user drag tiles between columns or open a preparation-status panel for one
' vehicle. populdateData fetches settings, picks the branch, loads stock rows, rebuilds the groups
' and then calls scaleitems to fit tiles to the form. Dropping a tile sends its status to the
' server through updateData. Clicking a tile opens, switches or closes the hosted
' frmPDIPrepvehiclestatus panel, whose pressed event reloads the board.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports DorleVo

Public Class frmVehicleStatusDashboard

    ''' <summary>
    ''' Stock id of the last tile clicked; clicking the same id again while the panel is open closes
    ''' the panel.
    ''' </summary>
    Dim stockNo As String = ""

    Private Sub frmVehicleStatusDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized
        ' The settings record must exist before populdateData sends and overwrites it.
        dms.CreateRecordOnly("dashSettings")


        populdateData()

        TileView1.OptionsKanban.ShowGroupBackground = DefaultBoolean.True

        scaleitems()


    End Sub

    Private Sub scaleitems()
        ' With no groups in the settings, sizes are left as they are.
        If dms.Dcount("dashSettings", 1, 0) <> 0 Then

            ' With the panel open, the grid gives up the height of grpPrepStatus plus a 5 pixel
            ' gap.
            If Not IsNothing(pdiform) Then
                gridEnquiries.Size = New Size(GroupControl1.Width, GroupControl1.Height - grpPrepStatus.Height - 5)
            Else
                gridEnquiries.Size = New Size(GroupControl1.Width, GroupControl1.Height - 10)
            End If
            ' Width is split into one more share than there are groups: 1300 pixels with 4 groups
            ' gives 1300 / 5 = 260 pixel tiles, while 500 pixels gives 100, which is raised to the
            ' 130 minimum.
            Dim newsize As Size = New Size(GroupControl1.Width / (dms.Dcount("dashSettings", 1, 0) + 1), TileView1.OptionsTiles.ItemSize.Height)
            If newsize.Width < 130 Then newsize = New Size(130, TileView1.OptionsTiles.ItemSize.Height)
            TileView1.OptionsTiles.ItemSize = newsize
        End If
    End Sub

    Private Sub populdateData()

        ' The whole settings record is replaced here, so the branch in field 6 has to be set after
        ' this call.
        dms.record("dashSettings") = dms.CallProg("WIN.VEHICLES.STOCK.DASHBOARD.SETTINGS", dms.record("dashSettings"))

        ' The user's branch is the default; a non-empty field 1 of the "branch" record overrides
        ' it before the stock query runs.
        dms.data("dashSettings", 6, 0, 0) = dmsuser.BranchNo

        If dms.data("branch", 1, 0, 0) <> "" Then dms.data("dashSettings", 6, 0, 0) = dms.data("branch", 1, 0, 0)
        dms.record("gridEnquiries") = dms.CallProg("WIN.VEHICLES.STOCK.DASHBOARD", dms.record("dashSettings"))

        Dim ds = dms.BuildDataSet("gridEnquiries")
        Dim dv As DataView = ds.Tables(0).DefaultView
        gridEnquiries.DataSource = dv
        Dim tileColumns = TileView1.Columns

        Dim numberOfYears As Integer = dms.Dcount("dashSettings", 1, 0)

        ' Groups are rebuilt from scratch with GroupValue "1", "2", and so on in settings order,
        ' so rows are matched to columns by these index strings.
        TileView1.OptionsKanban.Groups.Clear()

        For i As Integer = 1 To numberOfYears


            TileView1.OptionsKanban.Groups.Add(New KanbanGroup() With {.GroupValue = i.ToString, .Caption = dms.data("dashSettings", 1, i, 0)})
        Next
        scaleitems()

    End Sub

    Private Sub gridEnquiries_DragDrop(sender As Object, e As DragEventArgs) Handles gridEnquiries.DragDrop
    End Sub

    Private Sub TileView1_ItemDrop(ByVal sender As Object, ByVal e As ItemDropEventArgs) Handles TileView1.ItemDrop

        ' The dropped row's status and stockId are sent to the server; the grid is not reloaded
        ' here.
        updateData(TileView1.GetRowCellValue(e.RowHandle, "status"), TileView1.GetRowCellValue(e.RowHandle, "stockId"))

    End Sub

    Private Sub TileView1_ItemCustomize(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs) Handles TileView1.ItemCustomize
        Dim tileView As TileView = TryCast(sender, TileView)

        ' Only the text before the first space is used, so "45 days" gives 45.
        Dim fullText As String = tileView.GetRowCellValue(e.RowHandle, daysInStock).ToString()
        Dim parts As String() = fullText.Split(" "c)
        Dim testint As Integer = CInt(parts(0))
        ' The three thresholds in field 4 are checked in order, and a later match repaints element
        ' 6. With thresholds 10, 30 and 60, a tile at 5 days turns yellow, 45 turns orange and 75
        ' turns red.
        If testint < dms.datanumeric("dashSettings", 4, 1, 0) Then
            e.Item.Elements(6).Appearance.Normal.BackColor = Color.Yellow
            e.Item.Elements(6).Appearance.Normal.BackColor2 = Color.Yellow

            e.Item.Elements(6).Appearance.Normal.ForeColor = Color.Yellow
        End If
        If testint > dms.datanumeric("dashSettings", 4, 2, 0) Then

            e.Item.Elements(6).Appearance.Normal.BackColor = Color.Orange
            e.Item.Elements(6).Appearance.Normal.ForeColor = Color.Orange
        End If
        If testint > dms.datanumeric("dashSettings", 4, 3, 0) Then
            e.Item.Elements(6).Appearance.Normal.BackColor = Color.Red
            e.Item.Elements(6).Appearance.Normal.ForeColor = Color.Red
        End If
        ' A "0" in the row's tenth column turns the element gray, overriding any day colour.
        If tileView.GetDataRow(e.RowHandle)(9).ToString() = "0" Then
            e.Item.Elements(6).Appearance.Normal.BackColor = Color.Gray
            e.Item.Elements(6).Appearance.Normal.ForeColor = Color.Gray

        End If
    End Sub
    ''' <summary>
    ''' Nothing while no panel is shown; scaleitems checks this to reserve room. WithEvents lets
    ''' button handle the panel's pressed event.
    ''' </summary>
    Private WithEvents pdiform As frmPDIPrepvehiclestatus
    Private Sub frmVehicleStatusDashboard_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        scaleitems()

    End Sub
    Private tabcontrol As DevExpress.XtraTab.XtraTabControl
    Private tablePannelRow As DevExpress.Utils.Layout.TablePanelRow
    Private tabpage As DevExpress.XtraTab.XtraTabPage
    Private Sub DmsLookup1_DmsChanged()


        populdateData()

    End Sub


    Private Sub TileView1_ItemClick(sender As Object, e As TileViewItemClickEventArgs) Handles TileView1.ItemClick

        Try
            Dim tView As TileView = TryCast(sender, TileView)
            Dim tileGrid As GridControl = tView.GridControl

            ' The mouse position is converted to grid coordinates to find the tile under the
            ' pointer.
            Dim p As Point = tileGrid.PointToClient(Control.MousePosition)

            Dim hi As TileViewHitInfo = tView.CalcHitInfo(p)
            Dim _newStockNo As String = ""
            Dim sameStockNo As Boolean = False
            If Not (hi Is Nothing) Then
                _newStockNo = TileView1.GetRowCellValue(hi.RowHandle, "stockId").ToString
                If _newStockNo = stockNo Then sameStockNo = True
                stockNo = _newStockNo
            End If

            ' A repeated click on the same tile closes the panel; DmsButton1 is visible only while
            ' a panel exists.
            If sameStockNo And Not IsNothing(pdiform) Then

                pdiform.Close()
                pdiform.Dispose()
                pdiform = Nothing
                DmsButton1.Visible = False
            Else
                ' The first click creates the panel inside grpPrepStatus; later clicks on other
                ' tiles reuse it with the new stock id.
                If IsNothing(pdiform) Then
                    pdiform = New frmPDIPrepvehiclestatus(stockNo)
                    pdiform.MakeContained(grpPrepStatus)
                    pdiform.Show()
                    DmsButton1.Visible = True
                Else
                    If Not IsNothing(pdiform) And Not IsNothing(hi.ItemInfo) Then
                        pdiform.populate(stockNo)
                    End If
                End If
            End If

            scaleitems()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub button() Handles pdiform.pressed
        populdateData()
    End Sub

    ''' <summary>
    ''' Same teardown as a repeated click, then a resize so the grid takes back the panel's height.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        If Not IsNothing(pdiform) Then
            pdiform.Close()
            pdiform.Dispose()
            pdiform = Nothing
            DmsButton1.Visible = False
            scaleitems()
        End If

    End Sub

    Private Sub DmsComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

        populdateData()

    End Sub
    Private Sub DmsButton2_Click(sender As Object, e As EventArgs)

        populdateData()

    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        populdateData()
    End Sub

    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub gridEnquiries_Click(sender As Object, e As EventArgs) Handles gridEnquiries.Click

    End Sub

    Private Sub frmVehicleStatusDashboard_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub TablePanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Async Sub updateData(newStatus As String, stockId As String)
        ' The stock id goes in field 1 and the new status in field 2 of the "tmp" record sent to
        ' the update program, and its reply is kept in "res".
        dms.data("tmp", 1, 0, 0) = stockId
        dms.data("tmp", 2, 0, 0) = newStatus
        dms.record("res") = Await dms.CallProgAsync("WIN.VEHICLES.STOCK.DASHBOARD.UPDATE", dms.record("tmp"))
    End Sub

End Class
