Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo

''' <summary>
''' Class for Create New Vehicle window
''' </summary>
Public Class frmAddNewVehicle
    Inherits TalvoTia.frmDmsBase

    Private _allowSelect As Boolean = False
    Private _fromSalesOrder As Boolean
    Private _vehicle As Vehicle
    Private _noUpdate As Boolean = False

#Region "Constructors"

    ''' <summary>
    ''' Default Constructor, instantiates a new instance of an empty vehicle for Create New Vehicle .NET screen. 
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        _vehicle = New Vehicle

        ' Closing other than through Create reports Cancel. The quantity defaults to 1.
        Me.DialogResult = DialogResult.Cancel
        dms.data("tmpVehicle", 8, 0, 0) = "1"

    End Sub


    ''' <summary>
    ''' Instantiates a new instance of the Create Vehicle .NET screen with prepopulated Vehicle details.
    ''' </summary>
    ''' <param name="xVehicle">The Vehicle object the Screen will be populated from</param>
    ''' <param name="fromSalesOrder">Flag to let screen know if it's been launched from Sales Order screen</param>
    Public Sub New(ByVal xVehicle As Vehicle, ByVal fromSalesOrder As Boolean)
        MyBase.New()

        InitializeComponent()

        _vehicle = New Vehicle
        _vehicle = xVehicle

        _fromSalesOrder = fromSalesOrder

        ' tmpVehicle must exist before SetScreen writes to it.
        dms.CreateRecordOnly("tmpVehicle")

        'Call method to format screen based on how it's been launched
        SetScreen()
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Contains the currently selected Model Code
    ''' </summary>
    ''' <value>The Model Code</value>
    Public ReadOnly Property ModelCode() As String
        Get
            ' The tmpVehicle attributes match the Amc of the bound controls: 1 model, 2 factory
            ' options, 3 colour, 4 trim, 5 supplier, 6 supplier ref, 7 date due, 8 qty, 9 our
            ' order no, 10 purchase order flag, 14 boat name. Attribute 15 (chassis no) has no
            ' control and is only filled by the order lookup.
            Return dms.data("tmpVehicle", 1, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the currently selected Factory Options, when they exist
    ''' </summary>
    ''' <value>The Factory Options codes, if any</value>
    Public ReadOnly Property FactoryOptions() As String
        Get
            Return dms.data("tmpVehicle", 2, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the currently selected Colour
    ''' </summary>
    ''' <value>The Paint Code</value>
    Public Property Colour() As String
        Get
            Return dms.data("tmpVehicle", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("tmpVehicle", 3, 0, 0) = Value
        End Set
    End Property

    ''' <summary>
    ''' Contains the currently selected Trim
    ''' </summary>
    ''' <value>The Trim Code</value>
    Public ReadOnly Property Trim() As String
        Get
            Return dms.data("tmpVehicle", 4, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the currently selected Supplier Code
    ''' </summary>
    ''' <value>The supplier Code</value>
    Public ReadOnly Property Supplier() As String
        Get
            Return dms.data("tmpVehicle", 5, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the inputted Boat Name
    ''' </summary>
    ''' <value>The Boat Name</value>
    Public ReadOnly Property BoatName() As String
        Get
            Return dms.data("tmpVehicle", 14, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the inputted Chassis No
    ''' </summary>
    ''' <value>The Chassis No</value>
    Public ReadOnly Property ChassisNo() As String
        Get
            Return dms.data("tmpVehicle", 15, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the currently selected Supplier Name
    ''' </summary>
    ''' <value>The supplier Name</value>
    Public ReadOnly Property SupplierName() As String
        Get
            ' Read from the control, not from tmpVehicle.
            Return txtSupplier.Description
        End Get
    End Property

    ''' <summary>
    ''' Contains the Supplier's Order No
    ''' </summary>
    ''' <value>The supplier's Order No</value>
    Public ReadOnly Property OrderNo() As String
        Get
            Return dms.data("tmpVehicle", 6, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Contains the Estimated Date due in stock
    ''' </summary>
    ''' <value>The Estimated Date due</value>
    Public ReadOnly Property DateIn() As String
        Get
            Return dms.data("tmpVehicle", 7, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' The Batch Qty inputted by the user
    ''' </summary>
    ''' <value>The qty to be added as Integer</value>
    Public ReadOnly Property BatchQty() As Integer
        Get
            ' A quantity of zero is reported as 1.
            If dms.datanumeric("tmpVehicle", 8, 0, 0) = "0" Then
                Return 1
            Else
                Return CInt(dms.datanumeric("tmpVehicle", 8, 0, 0))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Contains the inputted Our Order No
    ''' </summary>
    ''' <value>Our Order No</value>
    Public ReadOnly Property OurOrderNo() As String
        Get
            Return dms.data("tmpVehicle", 9, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Flag to set if Purchase Order document should be generated
    ''' </summary>
    ''' <value>Purchase Order Creation Flag as Boolean</value>
    Public ReadOnly Property CreateOrder() As Boolean
        Get
            ' True only when the check box value is exactly 1.
            If dms.datanumeric("tmpVehicle", 10, 0, 0) = 1 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property


    Public Property VehicleType() As Object
        Get
            Return txtVehicle.VehicleType
        End Get
        Set(ByVal value As Object)
            ' The value is stored as text whatever type is passed.
            txtVehicle.VehicleType = CStr(value)
        End Set
    End Property

#End Region

#Region "Methods"
    ''' <summary>
    ''' Initialize Set if licensed product or not
    ''' </summary>
    Private Sub InitializeLicencedProducts()
        ' The build button starts disabled in the designer and is only enabled here.
        If dms.hasLicence("CAP_HPI_NVD") Then
            BtnBuildVehicleWithCapService.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Set screen to match prepopulation, if any, when created from another screen
    ''' </summary>
    Private Sub SetScreen()
        ' A prepopulated model cannot be changed on this screen. _noUpdate makes PopulateFields
        ' keep its factory options rather than the model defaults.
        If _vehicle.ModelCode <> "" Then
            dms.data("tmpVehicle", 1, 0, 0) = _vehicle.ModelCode
            dms.data("tmpVehicle", 2, 0, 0) = _vehicle.FactoryOptionList
            txtVehicle.ViewOnly = True
            _noUpdate = True
        Else
            _noUpdate = False
            txtVehicle.ViewOnly = False
        End If

        ' From a sales order only model details are wanted, so the order fields are disabled and
        ' OkToClose skips the supplier, date and boat name checks. Colour and trim start disabled
        ' in the designer and must be enabled here.
        If _fromSalesOrder Then
            lblSupplier.Enabled = False
            lblDateDue.Enabled = False
            lblOrderNo.Enabled = False
            lblOurOrderNo.Enabled = False
            lblQty.Enabled = False
            txtSupplier.Enabled = False
            txtDate.Enabled = False
            txtOrderNo.Enabled = False
            txtOurOrderNo.Enabled = False
            txtQty.Enabled = False
            lookupColour.Enabled = True
            ComboTrim.Enabled = True

            ' The sales order path fills the screen now, as does a prepopulated model. Otherwise
            ' it fills once a model is picked.
            PopulateFields()

        Else
            lblSupplier.Enabled = True
            lblDateDue.Enabled = True
            lblOrderNo.Enabled = True
            lblOurOrderNo.Enabled = True
            lblQty.Enabled = True
            txtSupplier.Enabled = True
            txtDate.Enabled = True
            txtOrderNo.Enabled = True
            txtOurOrderNo.Enabled = True
            txtQty.Enabled = True
            If _vehicle.ModelCode <> "" Then
                lookupColour.Enabled = True
                ComboTrim.Enabled = True
                PopulateFields()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Populate Screen with Model details
    ''' </summary>
    Private Sub PopulateFields()
        Try
            Dim trimcount As Integer

            Try
                dms.createrecord("Model", "VEHICLE.MODELS", _vehicle.ModelCode, clsDmsData.ReadAction.Read)
                ' Trims and colours are keyed on the first two dot-separated parts of the model
                ' code, e.g. "AB.CD.123" reads "AB.CD.TRIMS". A code with fewer than two parts
                ' fails here, and the user sees the error instead of a half-filled screen.
                dms.createrecord("TrimList", "MODEL.DATA", _vehicle.ModelCode.Split("."c)(0) & "." & _vehicle.ModelCode.Split("."c)(1) & ".TRIMS", clsDmsData.ReadAction.Read)
            Catch ex As Exception
                WriteDiagnostics(String.Format("frmAddNewVehicle.vb_PopulateFields - Error: {0}", ex.Message), Nothing)

                XtraMessageBox.Show(String.Format("Error while populating vehicle options!{0}{1}", vbNewLine, ex.Message), "Oh no!", MessageBoxButtons.OK)
                Exit Sub
            End Try

            lookupColour.LookupItemName = _vehicle.ModelCode.Split("."c)(0) & "." & _vehicle.ModelCode.Split("."c)(1) & ".COLOURS"

            ' The refresh comes after LookupItemName so the colour lookup uses the new model's
            ' colour list.
            dms.RefreshControls()

            ' An empty trim list means the model has no selectable trims. Selecting the
            ' placeholder fires SelectedIndexChanged, which stores a trim of "1".
            If dms.data("TrimList", 1, 0, 0) = "" Then
                ComboTrim.Items.Clear()
                ComboTrim.Items.Add("Trim not selectable")
                ComboTrim.SelectedIndex = 0
            Else
                ComboTrim.Items.Clear()
                For trimcount = 1 To dms.Dcount("TrimList", 1, 0)
                    ComboTrim.Items.Add(dms.data("TrimList", 1, trimcount, 0))
                Next
            End If

            ' With a prepopulated vehicle, the grid starts from that vehicle's own factory option
            ' list. Otherwise it starts from the model's defaults in attribute 23.
            If _noUpdate Then
                dms.CreateRecordOnly("FactoryOptions")
                dms.CreateRecordOnly("tmpFOpt")
                dms.data("tmpFOpt", 1, 0, 0) = _vehicle.ModelCode
                dms.data("tmpFOpt", 2, 0, 0) = dms.data("tmpVehicle", 2, 0, 0)
                ' The report loads asynchronously, so its rows may not exist yet when this method
                ' returns.
                rptFactOpts.PopulateCallAsync("WIN.VEHICLE.FACT.OPT.REPORT", dms.record("tmpFOpt"), False)
                ' Column 0, the tick box, is made editable.
                rptFactOpts.EditColumn(0, True)
            Else
                dms.CreateRecordOnly("FactoryOptions")
                dms.CreateRecordOnly("tmpFOpt")
                dms.data("tmpFOpt", 1, 0, 0) = _vehicle.ModelCode
                dms.data("tmpFOpt", 2, 0, 0) = dms.data("Model", 23, 0, 0)
                rptFactOpts.PopulateCallAsync("WIN.VEHICLE.FACT.OPT.REPORT", dms.record("tmpFOpt"), False)
                rptFactOpts.EditColumn(0, True)
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.PopulateFields - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up details of Supplier Order No based on Supplier Code and Order No
    ''' </summary>
    ''' <param name="orderNo">The supplier's Order No</param>
    Public Sub GetOrderNo(ByVal orderNo As String)
        Try
            ' An empty order number is ignored. A given one is stored first so LookupOrder does
            ' not prompt for it.
            If orderNo = "" Then Exit Sub

            dms.data("tmpVehicle", 6, 0, 0) = orderNo

            LookupOrder()

            'Update Screen data
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.getOrderNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Supplier Order No. Lookup routine
    ''' </summary>
    Private Sub LookupOrder()
        Try

            Dim vehOrderNo As String

            vehOrderNo = dms.data("tmpVehicle", 6, 0, 0)

            ' A blank order number is prompted for, so the Lookup button works with an empty
            ' field.
            If vehOrderNo = "" Then
                vehOrderNo = dms.InputBox("Order No", "Supplier Order No", "")
            End If

            dms.CreateRecordOnly("SupplierVehicle")

            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1, 0, 0) = vehOrderNo

            ' The lookup is scoped to the user's branch.
            dms.data("tmp", 2, 0, 0) = CStr(dmsuser.BranchNo)

            dms.PleaseWait("Downloading Vehicle from SLI - this may take several minutes")

            Try
                dms.record("SupplierVehicle") = dms.CallProg("WIN.IMPORT.NEW.VEHICLE", dms.record("tmp"))
            Finally
                dms.PleaseWaitClear()
            End Try

            dms.record("SupplierVehicle").StringVal.Split(CChar(clsDmsData.AM))

            ' The import routine returns "1" in attribute 1 on success. Attributes 2, 3, 4, 5, 8,
            ' 9 and 10 then hold supplier, model, factory options, chassis no, colour, trim and
            ' date due. On failure, attribute 2 holds the message to show.
            If dms.data("SupplierVehicle", 1, 0, 0) = "1" Then
                dms.data("tmpVehicle", 6, 0, 0) = vehOrderNo
                dms.data("tmpVehicle", 5, 0, 0) = dms.data("SupplierVehicle", 2, 0, 0)
                dms.data("tmpVehicle", 1, 0, 0) = dms.data("SupplierVehicle", 3, 0, 0)
                dms.data("tmpVehicle", 2, 0, 0) = dms.data("SupplierVehicle", 4, 0, 0)
                dms.data("tmpVehicle", 15, 0, 0) = dms.data("SupplierVehicle", 5, 0, 0)
                dms.data("tmpVehicle", 3, 0, 0) = dms.data("SupplierVehicle", 8, 0, 0)
                dms.data("tmpVehicle", 4, 0, 0) = dms.data("SupplierVehicle", 9, 0, 0)
                dms.data("tmpVehicle", 7, 0, 0) = dms.data("SupplierVehicle", 10, 0, 0)
                ' Reloading Model here keeps the trim check in OkToClose in step with the imported
                ' model.
                dms.createrecord("Model", "VEHICLE.MODELS", dms.data("tmpVehicle", 1, 0, 0), clsDmsData.ReadAction.Read)
                dms.CreateRecordOnly("FactoryOptions")
                dms.CreateRecordOnly("tmpFOpt")
                dms.data("tmpFOpt", 1, 0, 0) = dms.data("tmpVehicle", 1, 0, 0)
                dms.data("tmpFOpt", 2, 0, 0) = dms.data("tmpVehicle", 2, 0, 0)

                rptFactOpts.PopulateCallAsync("WIN.VEHICLE.FACT.OPT.REPORT", dms.record("tmpFOpt"), False)
                rptFactOpts.EditColumn(0, True)
            Else
                If dms.data("SupplierVehicle", 2, 0, 0) = "" Then
                    dms.data("SupplierVehicle", 2, 0, 0) = "Invalid Supplier Order Ref"
                End If
                clsDmsData.DmsMsgbox(dms.data("SupplierVehicle", 2, 0, 0), MsgBoxStyle.Exclamation, "Add New Vehicle")
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.LookupOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Data integrity check before allowing screen to be closed when 'Create' button is pressed
    ''' </summary>
    ''' <returns>True/False</returns>
    Private Function OkToClose() As Boolean

        Try
            ' Checks run in order and stop at the first failure, so the user sees one message at a
            ' time.
            If dms.data("tmpVehicle", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("No Vehicle Selected!", MsgBoxStyle.OkOnly, Nothing)
                OkToClose = False
                Exit Function
            End If

            If dms.data("tmpVehicle", 3, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("No Colour Selected!", MsgBoxStyle.OkOnly, Nothing)
                OkToClose = False
                Exit Function
            End If

            ' Trim is required only when the model's attribute 25 is neither empty nor "0".
            If dms.data("tmpVehicle", 4, 0, 0) = "" And dms.data("Model", 25, 0, 0) <> "" And dms.data("Model", 25, 0, 0) <> "0" Then
                clsDmsData.DmsMsgbox("No Trim Selected!", MsgBoxStyle.OkOnly, Nothing)
                OkToClose = False
                Exit Function
            End If

            If dms.data("tmpVehicle", 5, 0, 0) = "" And _fromSalesOrder = False Then
                clsDmsData.DmsMsgbox("No Supplier Selected!", MsgBoxStyle.OkOnly, Nothing)
                OkToClose = False
                Exit Function
            End If

            If dms.data("tmpVehicle", 7, 0, 0) = "" And _fromSalesOrder = False Then
                clsDmsData.DmsMsgbox("No Estimated Date in Stock!", MsgBoxStyle.OkOnly, Nothing)
                OkToClose = False
                Exit Function
            End If

            ' Vehicle type "6" is the type that shows the boat name fields in txtVehicle_Changed,
            ' and the name is then required.
            If txtVehicle.VehicleType = "6" Then

                If dms.data("tmpVehicle", 14, 0, 0) = "" And _fromSalesOrder = False Then
                    clsDmsData.DmsMsgbox("No Boat name Date in Stock!", MsgBoxStyle.OkOnly, Nothing)
                    OkToClose = False
                    Exit Function
                End If
            End If

            OkToClose = True

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.OkToClose - Error: " & ex.Message, Nothing)

            ' Any error keeps the screen open.
            OkToClose = False
        End Try
    End Function

#End Region

#Region "GUI Handling"

    ''' <summary>
    ''' Changes dialogresult to 'OK' and closes the screen
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The EventArgs</param>
    Private Sub TxtCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtCreate.Click
        Try
            If OkToClose() = True Then
                ' Setting DialogResult to OK is what tells the caller to read the properties.
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.txtCreate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Trim based on selected index
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The EventArgs</param>
    Private Sub ComboTrim_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboTrim.SelectedIndexChanged
        Try
            ' The trim code is the 1-based position in the TrimList values, so picking the third
            ' entry stores "3". The "Trim not selectable" placeholder at index 0 therefore stores
            ' "1".
            dms.data("tmpVehicle", 4, 0, 0) = CStr(ComboTrim.SelectedIndex + 1)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.ComboTrim_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Called when value in 'Vehicle' lookup is changed. If change is valid, populates screen data accordingly
    ''' </summary>
    Private Sub txtVehicle_Changed() Handles txtVehicle.Changed
        Try
            ' The handler acts only on a new, non-empty code. Writing the same model back does not
            ' reload the screen.
            If dms.data("tmpVehicle", 1, 0, 0) <> "" And Not _vehicle.ModelCode = dms.data("tmpVehicle", 1, 0, 0) Then

                If txtVehicle.VehicleType = "6" Then
                    lblBoatName.Visible = True
                    dmsTxtBoatName.Visible = True
                Else
                    lblBoatName.Visible = False
                    dmsTxtBoatName.Visible = False
                End If
                ' PopulateFields reads the model code from _vehicle, so it must be updated before
                ' that call.
                _vehicle.ModelCode = dms.data("tmpVehicle", 1, 0, 0)
                PopulateFields()
                lookupColour.Enabled = True
                ComboTrim.Enabled = True

            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.txtVehicle_Changed - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Set Initialization Values
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The EventArgs</param>
    Private Sub FrmAddNewVehicle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The quantity is reset to 1 on load for both constructors.
            dms.data("tmpVehicle", 8, 0, 0) = "1"
            If OrderNo <> "" Then
                ' With a supplier reference already set, focus goes straight to Create.
                txtCreate.Focus()
            End If

            InitializeLicencedProducts()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.frmAddNewVehicle_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lookup Button press
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The EventArgs</param>
    Private Sub BtnLookup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLookup.Click
        Try
            LookupOrder()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.btnLookup_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Dispose vehicle once screen is closed
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The CancelEventArgs</param>
    Private Sub FrmAddNewVehicle_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            ' This also disposes the vehicle passed to the constructor, so the caller must not use
            ' it after the screen closes.
            If Not IsNothing(_vehicle) Then
                _vehicle.Dispose()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAddNewVehicle.frmAddNewVehicle_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Opens frmBuildNewVehicleFormCapService Form that is used to get the DMS Model Code based on vehicle model description
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">The EventArgs</param>
    Private Sub BtnBuildVehicleWithCapService_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles BtnBuildVehicleWithCapService.Click
        Try

            Using frmBuildNewVehicleFormCapservice As New FrmBuildNewVehicleFormCapService()
                frmBuildNewVehicleFormCapservice.ShowDialog()

                If frmBuildNewVehicleFormCapservice.DialogResult = DialogResult.OK Then

                    ' _vehicle is updated before the model field. If txtVehicle_Changed fires for
                    ' this write, it then sees the code as already handled and does not load it
                    ' twice.
                    _vehicle.ModelCode = frmBuildNewVehicleFormCapservice.DmsModelCode

                    dms.data("tmpVehicle", 1, 0, 0) = _vehicle.ModelCode

                    PopulateFields()
                    lookupColour.Enabled = True
                    ComboTrim.Enabled = True

                End If

            End Using

        Catch ex As Exception
            WriteDiagnostics($"QualaVel.frmAddNewVehicle.BtnBuildVehicleWithCapService_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub rptFactOpts_Rowselected(rowno As Integer) Handles rptFactOpts.RowSelected2
        ' Special handling for toggled or un-toggled factory option (first check box column)
        Dim rowId As Integer = rptFactOpts.GridView1.GetRowHandle(rowno)

        If rowId < 0 Then
            clsDmsData.DmsMsgbox("Row handle not valid in the current filtered view.", MsgBoxStyle.OkOnly, Nothing)
            Return
        End If

        ' Column 0 is the tick box and column 1 the option code. Unticking removes the code from
        ' attribute 2 of tmpVehicle, and ticking appends it.
        If CBool(rptFactOpts.Item(rowno, 0)) Then ' Remove factory option
            rptFactOpts.Item(rowno, 0) = CStr(False)
            ' locate returns 0 when the code is not in the list, and then nothing is deleted.
            Dim lineNumber As Integer = dms.locate("tmpVehicle", rptFactOpts.Item(rowno, 1), 2, 0)
            If lineNumber <> 0 Then dms.Delete("tmpVehicle", 2, lineNumber, 0)
        Else ' Add factory option
            rptFactOpts.Item(rowno, 0) = CStr(True)
            ' Value position -1 appends a new value to the factory options list.
            dms.data("tmpVehicle", 2, -1, 0) = rptFactOpts.Item(rowno, 1)
        End If
    End Sub

#End Region


End Class
