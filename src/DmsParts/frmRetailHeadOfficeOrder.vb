''' <summary>
''' Lists the user's branch's retail orders and opens a selected one in a modal order view. Load
''' calls Populate, which fills rptOrderList asynchronously from a "tmp" record holding the branch
''' number and the negated HeadOffice flag. Selecting a row passes column 0 to ShowOrder, which
''' rewrites the reference by HeadOffice mode and shows frmRetailOrderView as a dialog. The view's
''' Closed event runs CloseTab, which drops the matching tab and repopulates, and RowSelected
''' repopulates again afterwards.
''' </summary>
Public Class frmRetailHeadOfficeOrder

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call


    End Sub

#Region " Code for frmRetailHeadOfficeOrder "

    Private Sub frmRetailHeadOfficeOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Populate()
    End Sub
    ''' <summary>
    ''' Defaults to True, so unless a caller sets it first, Populate sends False in field 2.
    ''' </summary>
    Private _HeadOffice As Boolean = True
    Public Property HeadOffice() As Boolean
        Get
            Return _HeadOffice
        End Get
        Set(ByVal Value As Boolean)
            _HeadOffice = Value
        End Set
    End Property
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call Me.Close()
    End Sub

    Public Sub Populate()
        Try
            dms.CreateRecordOnly("tmp")
            ' Field 1 carries the branch and field 2 the inverse of HeadOffice.
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            dms.datanumeric("tmp", 2, 0, 0) = Not HeadOffice
            Call rptOrderList.PopulateCallAsync("WIN.RETAIL.HO.ORDER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            Call WriteDiagnostics("frmRetailHeadOfficeOrder_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles rptOrderList.RowSelected
        Try
            Call ShowOrder(rptOrderList.Item(RowNo, 0))
            Call Populate()
        Catch ex As Exception
            Call WriteDiagnostics("frmRetailHeadOfficeOrder_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public Sub ShowOrder(ByVal OrderRef As String)
        Try
            Dim Ctl As New DevExpress.XtraTab.XtraTabPage
            Ctl.Text = "Order " & OrderRef
            If HeadOffice Then
                ' With reference "123" and branch 4 this yields "GO123.4".
                OrderRef = "GO" & OrderRef & "." & dmsuser.BranchNo.ToString
            Else
                ' "SO123" becomes "123"; references without the prefix pass unchanged.
                If OrderRef.StartsWith("SO") Then OrderRef = OrderRef.Remove(0, 2)
            End If
            Dim FRM As Form = New frmRetailOrderView(OrderRef)
            ' CloseTab reads the sender's Parent as a tab page, so the handler must be attached
            ' before ShowDialog.
            AddHandler FRM.Closed, AddressOf CloseTab
            Call FRM.ShowDialog()
            Call FRM.Dispose()
        Catch ex As Exception
            Call WriteDiagnostics("frmRetailHeadOfficeOrder_ShowOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub CloseTab(ByVal sender As Object, ByVal e As EventArgs)
        Dim Ctl As DevExpress.XtraTab.XtraTabPage
        Try
            If TypeOf sender Is frmRetailOrderView Then
                Ctl = CType(CType(sender, frmRetailOrderView).Parent, DevExpress.XtraTab.XtraTabPage)
            Else
                ' Senders of any other type fail this cast and are only logged.
                Ctl = CType(CType(sender, TalvoTia.frmDmsBase).Parent, DevExpress.XtraTab.XtraTabPage)
            End If
            Dim LContainer As New DorleVo.NavTabControl
            Dim CTL1 As DevExpress.XtraTab.XtraTabPage
            ' Every page whose text matches is dropped, duplicates included; survivors are copied
            ' aside before TabControl1 is cleared and refilled.
            For Each CTL1 In TabControl1.TabPages
                If CTL1.Text <> Ctl.Text Then
                    Call LContainer.TabPages.Add(CTL1)
                End If
            Next
            Call TabControl1.TabPages.Clear()
            For Each CTL1 In LContainer.TabPages
                Call TabControl1.TabPages.Add(CTL1)
            Next
            Call Populate()
        Catch ex As Exception
            Call WriteDiagnostics("frmRetailHeadOfficeOrder_CloseTab - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
