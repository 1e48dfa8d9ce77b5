' Shows a log of customer enquiries in the rptEnquiryLog report control and opens individual
' enquiries from it. Populate builds a temporary "tmp" record that filters by the current user's
' staff number, or by their branch number when GeneralManager is set, and passes it to an
' asynchronous report call. Selecting a row opens an Enquiry form for the id in column 0, in
' manager mode when Manager is set. Callers should set Manager and GeneralManager before calling
' Populate or letting the user pick rows. Ribbon buttons create, refresh, export, print and close,
' and every handler logs exceptions through WriteDiagnostics instead of rethrowing them.
Imports DorleVo
Imports DmsObjects
Imports TalvoTia

Public Class frmEnquiryLog
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        DmsLookup1.LookupAmc = dmsuser.StaffNo

    End Sub
#End Region

    Private Sub frmEnquiryLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region " Private Variables "
    Private _Salesman As String
    ''' <summary>
    ''' Chooses between RetrieveEnquiryAsManager and RetrieveEnquiry when a row is selected; it has
    ''' no effect on Populate.
    ''' </summary>
    Private _Manager As Boolean = False
    ''' <summary>
    ''' Chooses the Populate filter: False (the default) filters by staff number, True by branch
    ''' number.
    ''' </summary>
    Private _GeneralManager As Boolean = False
#End Region

#Region " Routines "
    Public Property Salesman() As String
        Get
            Return _Salesman
        End Get
        Set(ByVal Value As String)
            _Salesman = Value
        End Set
    End Property

    Public Property Manager() As Boolean
        Get
            Return _Manager
        End Get
        Set(ByVal Value As Boolean)
            _Manager = Value
        End Set
    End Property

    Public Property GeneralManager() As Boolean
        Get
            Return _GeneralManager
        End Get
        Set(ByVal Value As Boolean)
            _GeneralManager = Value
        End Set
    End Property

    Public Sub Populate()
        Try
            ' Only one of fields 2 and 3 is filled on the fresh record, so the report is filtered
            ' by exactly one of staff or branch.
            dms.CreateRecordOnly("tmp")
            If GeneralManager = False Then
                dms.data("tmp", 2) = dmsuser.StaffNo
            Else
                dms.data("tmp", 3) = dmsuser.BranchNo
            End If
            rptEnquiryLog.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", dms.record("tmp"), False)
        Catch ex As Exception
            ' On failure the report keeps whatever rows it already showed.
            WriteDiagnostics("JalriTo.frmEnquiryLog.Populate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired up elsewhere; tags other than "0", "1" and
    ''' "99" do nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

        Try


            Select Case e.Button.Tag

                Case "0"
                    NewEnquiry()

                Case "1"
                    Populate()

                Case "99"
                    Me.Close()

            End Select


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.ToolBar1_ButtonClick - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub rptEnquiryLog_RowSelected(ByVal RowNo As Integer) Handles rptEnquiryLog.RowSelected


        Try

            Dim frm As Enquiry

            ' A new Enquiry form is created for each selection, so picking two rows opens two
            ' separate forms.
            frm = New Enquiry
            If _Manager = True Then
                ' Column 0 holds the enquiry id; a non-numeric value makes CInt throw, and the
                ' catch below logs it.
                frm.RetrieveEnquiryAsManager(CInt(rptEnquiryLog.Item(RowNo, 0)))
            Else
                frm.RetrieveEnquiry(CInt(rptEnquiryLog.Item(RowNo, 0)))
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.rptEnquiryLog_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub NewEnquiry()
        Try

            Dim frm As Enquiry

            frm = New Enquiry
            ' Calls the manager variant of creation whatever the Manager property holds.
            frm.CreateEnquiryAsManager()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.NewEnquiry - Error: " & ex.Message)
        End Try

    End Sub
#End Region


    ''' <summary>
    ''' The ribbon handlers reuse NewEnquiry, Populate and Close, so the ribbon and the toolbar tags
    ''' behave the same.
    ''' </summary>
    Private Sub btnNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNew.ItemClick
        Try
            NewEnquiry()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.btnNew_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        Try
            Populate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.btnRefresh_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.btnClose_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnExportCsv_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportCsv.ItemClick
        Try
            rptEnquiryLog.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.btnExportCsv_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            ' The heading is assigned on every print, so it overrides any heading set on the
            ' report elsewhere.
            rptEnquiryLog.Heading = "Enquiry Log"
            rptEnquiryLog.Print("")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryLog.btnPrint_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
