' A form that lists the branch's adverts in a grid and acts on the one the user picks. Load
' creates the API client and then fills the grid. Selecting a row stores that row's four
' identifiers in fields and opens a radial menu. Each menu item closes the menu and then works
' from those stored identifiers: it opens the stock dialog or the advert dialog, opens the advert
' in a browser, or syncs that one advert through the API. The Sync button instead asks the backend
' to sync everything.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DorleVo.ControlExtensions
Imports Navigator.Core.Common
Imports Plugins.Master.AutoTrader.API

Public Class FrmAutoTraderManageAdverts

    ''' <summary>
    ''' Built once in Load from the connection and the user's branch. The single-advert sync and the
    ''' paged fetch both use it, so they need Load to have run first.
    ''' </summary>
    Private _autoTraderAPI As AutoTraderAPI
    ''' <summary>
    ''' These four fields are set together on each row selection from grid columns 0 to 3. They keep
    ''' the last selected row's values until another row is picked.
    ''' </summary>
    Private _stockId As String
    Private _regNo As String
    Private _autoTraderSearchId As String
    Private _autoTraderStockId As String
    Private _selectedSearchPageNo As Integer
    Private _totalSearchPages As Integer

    Private Sub InitializeAutoTraderScreen()

        _autoTraderAPI = New AutoTraderAPI(dms, dmsuser.BranchNo)

    End Sub

    Private Sub PopulateMyAdverts(dataview As DataView)

        With RptMyAdverts

            .DataView = dataview
            .DataMember = "Data"
            .AutoWidthColumn()
            .Visible = True

        End With

    End Sub

    Private Sub ViewStock()

        ' An empty stock id means the advert has no local stock record yet. The dialog needs that
        ' record, so the user is told to sync first.
        If Not _stockId.IsNullOrEmpty Then
            Using frm As New FrmViewVehicleStatus(_stockId)
                frm.ShowDialog()
            End Using
        Else
            XtraMessageBox.Show($"This vehicle has not been imported into Navigator yet!{Environment.NewLine}Press the sync button to import it.", "Oh no!", MessageBoxButtons.OK)
        End If

    End Sub

    Private Sub ViewAdvert()

        If Not _stockId.IsNullOrEmpty Then
            Using frm As New FrmAutoTraderStockManagement
                frm.RegistrationNumber = _regNo
                frm.StockNo = _stockId
                ' The dialog's advert id is the search id from column 2, not the AutoTrader stock
                ' id from column 3.
                frm.AdvertId = _autoTraderSearchId
                frm.ShowDialog()
            End Using
        Else
            XtraMessageBox.Show($"This vehicle has not been imported into Navigator yet!{Environment.NewLine}Press the sync button to import it.", "Oh no!", MessageBoxButtons.OK)
        End If

    End Sub

    Private Sub ViewAdvertOnline()

        Try

            ' Opens the advert through the shell's default handler, keyed by the search id. A
            ' failure is only logged, so the menu click never raises an error.
            Process.Start($"https://www.autotrader.co.uk/classified/advert/{_autoTraderSearchId}")

        Catch ex As Exception
            WriteDiagnostics($"FrmAutoTraderManageAdverts.vb_ViewAdvertOnline() - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub CollapseRadiaMenu()
        RadialMenu1.Collapse(True)
    End Sub

    Private Sub SyncAutoTraderData()

        Try
            ' The button stays disabled during the blocking backend call so the user cannot start
            ' a second sync. It is re-enabled on both the success path and the exception path.
            BtnSync.Enabled = False
            ' A scratch record is built with the staff name in field 1 and the sync routine's name
            ' in field 2. The program's reply replaces the whole record.
            dms.CreateRecordOnly("aaa")
            dms.data("aaa", 1, 0, 0) = dmsuser.StaffName
            dms.data("aaa", 2, 0, 0) = "WIN.VEHICLE.AUTOTRADER.SYNC.ALL"
            dms.record("aaa") = dms.CallProg("WIN.AUTOTRADER.SCHEDULE.SYNC", dms.record("aaa"))
            ' After the call, field 1 of the replaced record holds the backend's reply text, which
            ' is shown to the user.
            clsDmsData.DmsMsgbox(dms.data("aaa", 1, 0, 0), MsgBoxStyle.Information, "Autotrader Sync")
            BtnSync.Enabled = True
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Autotrader Sync Error")
            BtnSync.Enabled = True
        End Try

    End Sub

    Private Sub FrmAutoTraderManageAdverts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        InitializeAutoTraderScreen()
        GetMyAdverts()

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click

        Me.Close()

    End Sub

    Private Sub RptMyAdverts_RowSelected(rowNo As Integer) Handles RptMyAdverts.RowSelected

        _stockId = RptMyAdverts(rowNo, 0)
        _regNo = RptMyAdverts(rowNo, 1)
        _autoTraderSearchId = RptMyAdverts(rowNo, 2)
        _autoTraderStockId = RptMyAdverts(rowNo, 3)

        ' The popup is placed 200 pixels left of and 100 pixels above the cursor, then expanded.
        RadialMenu1.ShowPopup(New Point(MousePosition.X - 200, MousePosition.Y - 100))
        RadialMenu1.Expand()

    End Sub

    Private Sub BtnManageStock_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnManageStock.ItemClick

        CollapseRadiaMenu()
        ViewStock()

    End Sub

    Private Sub BtnManageAdvert_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnManageAdvert.ItemClick

        CollapseRadiaMenu()
        ViewAdvert()

    End Sub

    Private Sub BtnViewAdvertOnline_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnViewAdvertOnline.ItemClick

        CollapseRadiaMenu()
        ViewAdvertOnline()

    End Sub

    Private Sub BtnSync_Click(sender As Object, e As EventArgs) Handles BtnSync.Click
        SyncAutoTraderData()
    End Sub

    Private Sub BtnRefreshList_Click(sender As Object, e As EventArgs) Handles BtnRefreshList.Click

        GetMyAdverts()

    End Sub

    Private Sub BtnSingleSync_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnSingleSync.ItemClick

        CollapseRadiaMenu()
        SyncSelectedAutoTraderAdvert()

    End Sub

    Private Async Sub GetMyAdverts()

        Try

            ' The grid is filled from the backend using the current branch record. The await keeps
            ' the form responsive while rows load.
            Await RptMyAdverts.PopulateCallAsync("WIN.VEHICLE.GET.AUTOTRADER.ADS", dms.record("branch"), False)

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try

    End Sub

    Private Async Sub GetNextPageOfMyAdverts(pageNo As Integer)

        Try

            ' The panel is closed on the response path and in the catch block, so it is not left
            ' open when the call throws.
            TalvoTia.FormProgressPanel.ShowProgressPanel(Me)

            Dim response As AutoTraderGenericResponse = Await _autoTraderAPI.GetMyAdvertsFromAutoTrader(pageNo)

            With response

                If .IsSuccessfull Then
                    PopulateMyAdverts(.DataView)
                Else
                    XtraMessageBox.Show($"Looks like something went wrong...{Environment.NewLine}{.Message}", "Oh no!", MessageBoxButtons.OK)
                End If

                ' The Sync button is re-enabled whether the fetch succeeded or failed.
                BtnSync.Enabled = True
                TalvoTia.FormProgressPanel.CloseProgressPanel(Me)

            End With

        Catch ex As Exception
            WriteDiagnostics($"FrmAutoTraderStockManagement.vb_BtnSearchSimilarAdverts_Click - Error: {ex.Message}", Nothing)
            TalvoTia.FormProgressPanel.CloseProgressPanel(Me)
        End Try

    End Sub

    Private Async Sub SyncSelectedAutoTraderAdvert()

        Try

            Dim response As New AutoTraderGenericResponse

            ' Both buttons stay disabled while the API sync runs, so neither a list refresh nor a
            ' bulk sync can overlap it.
            BtnSync.Enabled = False
            BtnRefreshList.Enabled = False
            response = Await _autoTraderAPI.SyncAutoTraderData(_stockId, _autoTraderSearchId, _regNo, _autoTraderStockId, dmsuser.StaffNo, dmsuser.BranchNo)

            If response.IsSuccessfull Then

                XtraMessageBox.Show($"Advert updated successfully!", "Awesome!", MessageBoxButtons.OK)

            Else
                ' On failure the buttons are restored and the list is reloaded before the early
                ' exit. This matches the success path below.
                XtraMessageBox.Show($"Looks like something went wrong updating registration {_regNo}...{Environment.NewLine}{response.Message}", "Oh no!", MessageBoxButtons.OK)
                BtnSync.Enabled = True
                BtnRefreshList.Enabled = True
                GetMyAdverts()
                Exit Sub
            End If

            BtnRefreshList.Enabled = True
            BtnSync.Enabled = True
            GetMyAdverts()

        Catch ex As Exception
            XtraMessageBox.Show($"Looks like something went wrong...{Environment.NewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
            ' If an exception escapes, the buttons are restored but the list is not reloaded.
            BtnSync.Enabled = True
            BtnRefreshList.Enabled = True
            WriteDiagnostics($"FrmAutoTraderManageAdverts.vb_SyncSelectedAutoTraderAdvert() - Error: {ex.Message}", Nothing)
        End Try

    End Sub

End Class
