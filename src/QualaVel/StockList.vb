' A search form for vehicle stock that also lets the caller pick a model code. The constructor
' seeds a "StockData" record in the shared dms object. Lookup and checkbox controls edit that
' record, and btnSearch_Click adds the list-type, branch and short-details parameters before
' sending the whole record to the stock report call. A selected stock row either returns its stock
' number or opens a status window. The price list tab is filled on first view and filled again
' only after the vehicle type changes; the other model-picking dialogs end this form with a
' ModelCode.
Imports DorleVo

Public Class StockList
    Inherits TalvoTia.frmDmsBase
    Public Enum LstListType
        Sales_Manager
        Sales_Man
        Vehicle_Administrator
    End Enum
    Private _allowModelSelection As Boolean = False
    Private _shortStockDetailsOnly As Boolean = False
    ''' <summary>
    ''' Sent to the search as the enum's integer value (Sales_Manager 0, Sales_Man 1,
    ''' Vehicle_Administrator 2).
    ''' </summary>
    Private _listType As LstListType = LstListType.Sales_Man
    ''' <summary>
    ''' Stops populatePriceList from calling the server again; QualaVelType1_DmsChanged clears it so
    ''' the next tab visit reloads.
    ''' </summary>
    Private _priceListPopulated As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        MyBase.SuspendLayout()
        InitializeComponent()
        MyBase.ResumeLayout()

        ' Add any initialization after the InitializeComponent() call.
        Me.dms.createrecord("StockData", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.CREATE_ALL_FIELDS)
        Me.dms.set_data("StockData", 4, 0, 0, "1")
        Me.dms.set_data("StockData", 5, 0, 0, "1")
        ' Group value "0" makes btnSearch_Click limit non-administrator searches to the user's own
        ' branch.
        Me.dms.set_data("Group", 1, 0, 0, "0")
    End Sub

    Public Property ListType As LstListType
        Get
            Return _listType
        End Get
        Set(value As LstListType)
            _listType = value
            ' Administrators get the uninvoiced filter and branch list instead of the group
            ' checkbox.
            If value = LstListType.Vehicle_Administrator Then
                txtUnsoldOnly.Visible = True
                txtUninvoicedOnly.Visible = True
                GroupSearch.Visible = False
                lblBranchList.Visible = True
                DmsBranchList1.Visible = True
            Else
                txtUnsoldOnly.Visible = True
                txtUninvoicedOnly.Visible = False
                GroupSearch.Visible = True
                lblBranchList.Visible = False
                DmsBranchList1.Visible = False
            End If
        End Set
    End Property

    Private _ReturnStockNoOnly As Boolean
    Public Property ReturnStockNoOnly() As Boolean
        Get
            Return _ReturnStockNoOnly
        End Get
        Set(value As Boolean)
            _ReturnStockNoOnly = value
        End Set
    End Property


    Public Property ShortStockDetailsOnly As Boolean
        Get
            Return _shortStockDetailsOnly
        End Get
        Set(value As Boolean)
            _shortStockDetailsOnly = value
            If value = True Then
                GroupSearch.Checked = True
                DmsCheckBox1.Checked = False
                txtUnsoldOnly.Checked = False
            Else
                ' Nothing converts to False for a Boolean, so this clears the checkbox.
                GroupSearch.Checked = Nothing
                DmsCheckBox1.Checked = True
                txtUnsoldOnly.Checked = True
            End If
        End Set
    End Property
    Public Property AllowModelSelection As Boolean
        Get
            AllowModelSelection = _allowModelSelection
        End Get
        Set(value As Boolean)
            _allowModelSelection = value
            ' Tabs are rebuilt in a fixed order so the price list tab, when allowed, is always
            ' last.
            With TabControl1.TabPages
                .Clear()
                .Add(tabSearch)
                .Add(tabStockList)
                If value Then .Add(tabPriceList)
            End With
        End Set
    End Property



#Region "Properties"

    Private _StockNo As String
    Public Property StockNo() As String
        Get
            Return _StockNo
        End Get
        Set(ByVal Value As String)
            _StockNo = Value
        End Set
    End Property

    Public ReadOnly Property BranchNo() As String
        Get
            ' Read from the shared user on the base form, not stored per instance.
            Return TalvoTia.frmDmsBase.dmsuser.BranchNo
        End Get
    End Property

    Private _ModelCode As String
    Public Property ModelCode() As String
        Get
            Return _ModelCode
        End Get
        Set(ByVal Value As String)
            _ModelCode = Value
        End Set
    End Property

    Private Sub InitializeLicencedProducts()
        ' The button's enabled state is left unchanged when the licence is absent.
        If dms.hasLicence("CAP_HPI_NVD") Then
            Me.BtnBuildVehicleWithCapService.Enabled = True
        End If
    End Sub

#End Region

#Region "Form Events"

    Private Sub StockList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reloaded on every Load, so branch data reflects the state when the form opens.
        dms.createrecord("Branch", "PARAMETERS", "BRANCHES.ALL", DorleVo.clsDmsData.ReadAction.READ_ALL_FIELDS)
        CheckForIllegalCrossThreadCalls = False
        setDoorsText()
        InitializeLicencedProducts()
    End Sub

#End Region

#Region "rptStockList events"

    Private Sub rptStockList_RowSelected(ByVal RowNo As Integer) Handles rptStockList.RowSelected
        If Me.ReturnStockNoOnly Then
            ' The caller reads StockNo after the dialog closes, so it is set before Close.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.StockNo = rptStockList.Item(RowNo, "STOCK")
            Me.Close()
        Else
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Opened non-modally with this form as owner, so the stock list stays usable.
            Dim FrmViewVehicleStatus As New FrmViewVehicleStatus(rptStockList.Item(RowNo, "STOCK"))
            FrmViewVehicleStatus.Show(Me)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

    Private Sub btnSelectModel_Click(sender As Object, e As EventArgs) Handles btnSelectModel.Click
        Using selectModel As New VehiclePriceList()
            ' Without an OK result only the form is closed, and ModelCode keeps its old value.
            If selectModel.ShowDialog() = DialogResult.OK Then
                Me.ModelCode = selectModel.ModelCode
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End Using
        Me.Close()
    End Sub

#Region "LookUp Events"

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            ' Model lookups depend on the value at StockData 1,1, and any chosen derivative no
            ' longer matches, so its lookup is cleared.
            txtModel.LookupItemName = dms.get_data("StockData", 1, 1, 0) & ".MODELS"
            txtDerivative.LookupItemName = ""
        Catch ex As Exception
            WriteDiagnostics("QualaVel.StickList.DmsLookup2_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtModel_DmsChanged() Handles txtModel.DmsChanged
        Try
            ' Joins two StockData values; with "A" and "B" the name becomes "A.B.DERIVATIVES".
            txtDerivative.LookupItemName = dms.get_data("StockData", 1, 1, 0) & "." & dms.get_data("StockData", 1, 2, 0) & ".DERIVATIVES"
        Catch ex As Exception
            WriteDiagnostics("QualaVel.StickList.txtModel_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub QualaVelType1_DmsChanged() Handles QualaVelType1.DmsChanged
        Try
            setDoorsText()
            ' The price list depends on the vehicle type, so it must be fetched again.
            _priceListPopulated = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.StickList.QualaVelType1_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub setDoorsText()
        Try
            ' A value of "2" or "4" shows "No of Berths"; any other value, including empty, shows
            ' "No of Doors".
            If dms.get_data("StockData", 23, 0, 0) = "2" Or dms.get_data("StockData", 23, 0, 0) = "4" Then
                lblDoorsBerths.Text = "No of Berths"
            Else
                lblDoorsBerths.Text = "No of Doors"
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.StickList.setDoorsText() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' The price list loads lazily, only when its tab is shown.
            If TabControl1.SelectedTabPage Is tabPriceList Then
                populatePriceList()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.StickList.TabControl1_SelectedIndexChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptPriceList_RowSelected(RowNo As Integer) Handles rptPriceList.RowSelected
        ' Column 0 of the price list holds the model code handed back to the caller.
        Me.ModelCode = rptPriceList.Item(RowNo, 0)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

#End Region

    Private Sub BtnBuildVehicleWithCapService_Click(sender As Object, e As EventArgs) Handles BtnBuildVehicleWithCapService.Click
        Try
            Using buildVehicleForm As New FrmBuildNewVehicleFormCapService
                buildVehicleForm.ShowDialog()

                ' The form stays open if the build dialog is cancelled.
                If buildVehicleForm.DialogResult = DialogResult.OK Then
                    Me.ModelCode = buildVehicleForm.DmsModelCode
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics($"QualaVel.StockList.BtnBuildVehicleWithCapService_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub tabSearch_Paint(sender As Object, e As PaintEventArgs) Handles tabSearch.Paint

    End Sub

    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click

    End Sub

    Private Async Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        ' Disabled for the duration of the awaited call so a second click cannot start an
        ' overlapping search.
        btnSearch.Enabled = False

        ' Set up parameters
        If Me.dms.get_datanumeric("Group", 1, 0, 0) = 0 Then
            ' With group 0, non-administrators are limited to their branch, while administrators
            ' keep whatever branch value is already in the record.
            If ListType <> LstListType.Vehicle_Administrator Then
                Me.dms.set_data("StockData", 2, 0, 0, dmsuser.BranchNo())
            End If
        Else
            ' A non-zero group clears the branch filter.
            Me.dms.set_data("StockData", 2, 0, 0, "")
        End If

        Me.dms.set_data("StockData", 6, 0, 0, _listType)

        If ShortStockDetailsOnly Then
            ' Field 22 carries ShortStockDetailsOnly as "1" or "0".
            Me.dms.set_data("StockData", 22, 0, 0, "1")
        Else
            Me.dms.set_data("StockData", 22, 0, 0, "0")
        End If

        ' Select the stock list tab and show the report
        TabControl1.SelectedTabPage = tabStockList
        Me.Cursor = Cursors.WaitCursor

        If Not IsNothing(dmsuser) AndAlso Not IsNothing(DmsObjects.User.Diag) Then
            Me.dms.NavDiag = DmsObjects.User.Diag
        End If

        rptStockList.TotalCols = {999999}

        ' Populate the report data
        Await rptStockList.PopulateCallAsync("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", dms.get_record("StockData"), False)

        ' Setup column and sort
        rptStockList.AnchorColumn(0, True)
        rptStockList.AutoWidthColumn()
        ' Sorting after population orders the rows by the anchored first column.
        rptStockList.SortAscending(0)
        Me.Cursor = Cursors.Default
        btnSearch.Enabled = True
    End Sub

    Private Async Sub populatePriceList()
        If _priceListPopulated Then Return

        ' Set before the await so switching back to the tab during loading does not start a second
        ' call.
        _priceListPopulated = True
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 10, 0, 0, "1")

        ' Copies the same StockData value that setDoorsText tests into the Vehicle record sent
        ' with the model list call.
        dms.set_data("Vehicle", 1, 9, 0, dms.get_data("StockData", 23, 0, 0))

        Await rptPriceList.PopulateCallAsync("WIN.MODEL.LIST", dms.get_record("Vehicle"), False)
        ' Rows are ordered by column 4 once loaded.
        rptPriceList.SortAscending(4)
        rptPriceList.AutoWidthColumn()
    End Sub

End Class
