' Lists the stock orders for the signed-in user's branch and opens orders and settings as tabs
' inside this window. The list is filled by an asynchronous server report call keyed on the branch
' number, and it is filled again after an order is created, VOR orders are generated or any tab
' closes. Order views and the parameters form are set as non-top-level forms and hosted in tab
' pages, and each one's Closed event is wired to CloseTab, which removes that form's page. Every
' handler catches its own exceptions and only logs them through WriteDiagnostics, so a failure
' leaves the window as it was.
Imports Navigator.Core.Common 'Added for LookupItem
Imports System.Linq
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TalvoTia.frmDmsBase

Partial Public Class frmStockOrderMain
    Inherits TalvoTia.frmDmsBase

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

#Region "Variables"

#End Region

#Region "Procedures"
    ''' <summary>
    ''' Because this is Shadows rather than Overrides, a call made through a frmDmsBase-typed
    ''' reference runs the base member, not this modal show.
    ''' </summary>
    Public Shadows Sub DmsShowDialog()
        Me.ShowDialog()

    End Sub
#End Region

#Region "Functions"
    Private Sub FrmCreateStockOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Populate Existing Orders
        PopulateStockOrderList()
    End Sub

    Private Sub CreateStockOrder()
        'Purpose : Creates a new Blank Stock Order
        Try
            Using frm As New frmCreateStockOrder()
                frm.ShowDialog()
                ' An empty OrderNo after the dialog closes means no order was created, so no tab
                ' opens; the list is refreshed either way.
                If frm.OrderNo <> String.Empty Then
                    ShowOrder(frm.OrderNo)
                End If
            End Using
            PopulateStockOrderList()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_CreateStockOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub CreateVorOrder()
        'Purpose : Creates Daily VOR Orders based on VOR Defintions
        Try
            Using frm As New frmCreateVorOrder()
                frm.ShowDialog()

            End Using
            PopulateStockOrderList()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_CreateVorOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub PopulateStockOrderList()
        'Purpose : Populates the DevExpress report with outstanding and completed Stock Orders
        Try
            ' The report routine takes a record whose first field holds the branch number, so only
            ' that branch's orders are listed; because the call is asynchronous, the grid fills
            ' after this method returns.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.PARTS.STOCK.ORDER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        'Purpose : Displays the Stock Order of the selected row
        Try
            ' Column 0 of the selected row holds the order reference that the order view is opened
            ' with.
            ShowOrder(DmsReport1.Item(RowNo, 0))

        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ShowOrder(orderRef As String)
        'Purpose : Displays the existing Stock Order form
        Try
            Dim frm As New frmStockOrderView(orderRef)
            Dim tbPage As New DevExpress.XtraTab.XtraTabPage

            ' A form must stop being top-level before it can be added to a page's Controls, or
            ' WinForms throws; docking makes it fill the tab.
            frm.TopLevel = False
            frm.Dock = DockStyle.Fill
            tbPage.Text = "Order " & orderRef
            tbPage.Controls.Add(frm)
            ' The form's Parent becomes the tab page, which is how CloseTab later finds the page
            ' to remove.
            AddHandler frm.Closed, AddressOf Me.CloseTab
            frm.Show()
            TabControl1.TabPages.Add(tbPage)
            TabControl1.SelectedTabPage = tbPage

        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_ShowOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub UpdateParameters()
        'Method Purpose : Display the Parameters for Stock Ordering Form
        Try
            Dim frm As New frmStockOrderParameters
            Dim tbPage As New DevExpress.XtraTab.XtraTabPage

            frm.TopLevel = False
            frm.Dock = DockStyle.Fill
            tbPage.Text = "Parameters"
            tbPage.Controls.Add(frm)
            AddHandler frm.Closed, AddressOf Me.CloseTab
            frm.Show()
            TabControl1.TabPages.Add(tbPage)
            TabControl1.SelectedTabPage = tbPage

        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_UpdateParameters - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub CloseTab(sender As Object, e As EventArgs)
        'Purpose : Closes the tab that called the closed event
        Try
            Dim tbCurPage As DevExpress.XtraTab.XtraTabPage
            ' A sender that is neither type fails the cast and is only logged, so no tab is
            ' removed.
            If TypeOf (sender) Is frmStockOrderView Then
                tbCurPage = CType(sender, frmStockOrderView).Parent
            Else
                tbCurPage = CType(sender, TalvoTia.frmDmsBase).Parent
            End If
            Dim tbRemaining As New NavTabControl
            Dim tbp As DevExpress.XtraTab.XtraTabPage

            ' Pages are copied with ToList so the collection is not changed while it is being
            ' enumerated; for tabs A, B and C, closing B's form keeps A and C, which are re-added
            ' in that order.
            For Each tbp In TabControl1.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage)().ToList()
                ' Tabs are matched by reference, so only the sender's page is removed.
                If tbp IsNot tbCurPage Then
                    tbRemaining.TabPages.Add(tbp)
                End If
            Next
            TabControl1.TabPages.Clear()
            For Each tbp In tbRemaining.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage)().ToList()
                TabControl1.TabPages.Add(tbp)
            Next
            'Refresh report from DB database
            PopulateStockOrderList()

        Catch ex As Exception
            WriteDiagnostics("frmStockOrderMain_CloseTab - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Ribbon Functions"
    Private Sub BtnNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNew.ItemClick
        CreateStockOrder()
    End Sub

    ''' <summary>
    ''' The Customer Orders button runs VOR order creation.
    ''' </summary>
    Private Sub BtnCustomerOrders_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCustomerOrders.ItemClick
        CreateVorOrder()
    End Sub

    Private Sub BtnParameters_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnParameters.ItemClick
        UpdateParameters()
    End Sub

    Private Sub BtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
#End Region
End Class
