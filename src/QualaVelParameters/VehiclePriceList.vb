' A form for narrowing a "Vehicle" record one choice at a time: make, model, the six dependent
' details, and a vehicle type that changes the labels. It then lists matching model codes and
' opens an editor for a chosen code or a newly created one. All choices live in the dms "Vehicle"
' record. Slot 1,1 is cached as the make, slot 1,2 as the model and slot 1,9 as the type. Change
' handlers compare those slots with the cached copies and rebuild each lookup's item name from
' make and model. Later lookups start disabled and are enabled as earlier ones get a value.
Imports DorleVo.clsDmsData
Imports PrideRel
Imports Navigator.Core.Common
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames

Friend Class VehiclePriceList

    Public Event ModelSelected(ByVal model As String)

    Public Sub New()
        MyBase.New()

        ' The "Vehicle" record is created before InitializeComponent, so it already exists while
        ' the designer-built controls are set up.
        Me.dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ReadonMove)
        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub
    ''' <summary>
    ''' Holds the type read from slot 1,9 whenever the type control changes.
    ''' </summary>
    Private _VehicleType As String
    ''' <summary>
    ''' The make and model last seen. They are compared with the record to tell a real change from a
    ''' repeat, and set to "" to force the next comparison to count as a change.
    ''' </summary>
    Private _vehicleMake As String
    Private _vehicleModel As String
    ''' <summary>
    ''' The code handed to frmModelCode by updateModel.
    ''' </summary>
    Private _modelCode As String
    Public ReadOnly Property ModelCode() As String
        Get
            Return _modelCode
        End Get
    End Property
    ''' <summary>
    ''' Builds each lookup name as make.model.suffix from slots 1,1 and 1,2. For example, make "A"
    ''' and model "B" give "A.B.DERIVATIVES". The model lookup instead uses the cached make, so
    ''' after a type change clears the cache it reads ".MODELS" until a make is chosen.
    ''' </summary>
    Private Sub PopulateData()
        Try
            If Me.txtModel.LookupItemName <> _vehicleMake & ".MODELS" Then
                Me.txtModel.LookupItemName = _vehicleMake & ".MODELS"
            End If

            Me.txtDerivative.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".DERIVATIVES"

            Me.txtEngineSize.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE CC"

            Me.txtEngineType.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE TYPES"

            Me.txtTransmission.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".TRANSMISSIONS"

            Me.txtBodyStyle.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".BODIES"

            Me.txtModelYear.LookupItemName = Me.dms.get_data("Vehicle", 1, 1, 0) & "." & Me.dms.get_data("Vehicle", 1, 2, 0) & ".MODEL DATES"

        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub QualaVelType1_DmsChanged() Handles QualaVelType1.DmsChanged
        ' Types "2" and "3" switch to the Weight, Axles and Berths labels and differ only in the
        ' size label; any other value restores the default labels. Every branch clears the cached
        ' make, so the next make change is always treated as new.
        Select Case Me.dms.get_data("Vehicle", 1, 9, 0)
            Case "2"
                Me.lblEngineType.Text = "Weight"
                Me.lblTransmission.Text = "Axles"
                Me.lblBodyStyle.Text = "Berths"
                _VehicleType = Me.dms.get_data("Vehicle", 1, 9, 0)
                _vehicleMake = ""
                Me.lblEngineSize.Text = "Size"
                Me.PopulateData()
            Case "3"
                Me.lblEngineType.Text = "Weight"
                Me.lblTransmission.Text = "Axles"
                Me.lblBodyStyle.Text = "Berths"
                _VehicleType = Me.dms.get_data("Vehicle", 1, 9, 0)
                _vehicleMake = ""
                Me.lblEngineSize.Text = "Engine Size"
                Me.PopulateData()
            Case Else
                Me.lblEngineType.Text = "Engine Type"
                Me.lblTransmission.Text = "Transmission"
                Me.lblBodyStyle.Text = "Body Style"
                _VehicleType = Me.dms.get_data("Vehicle", 1, 9, 0)
                _vehicleMake = ""
                Me.lblEngineSize.Text = "Engine Size"
                Me.PopulateData()
        End Select
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Runs only when slot 1,1 differs from the cached make. The make is copied into slot
            ' 1,0. Slot 1,9 is read before that write and written back after it, keeping the type
            ' at its value on entry. The model cache is then cleared so the next model choice
            ' always counts as new.
            If _vehicleMake <> (Me.dms.get_data("Vehicle", 1, 1, 0)) Then
                Dim w_vehicleType As String = Me.dms.get_data("Vehicle", 1, 9, 0)
                Me.dms.set_data("Vehicle", 1, 0, 0, Me.dms.get_data("Vehicle", 1, 1, 0))
                Me.dms.set_data("Vehicle", 1, 9, 0, w_vehicleType)
                _vehicleMake = (Me.dms.get_data("Vehicle", 1, 1, 0))
                _vehicleModel = ""
                Me.txtModel.Enabled = True
                PopulateData()
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtModel_DmsChanged() Handles txtModel.DmsChanged
        Try
            ' On a real model change, slot 1,2 is rewritten and the six dependent slots 1,3 to 1,8
            ' are blanked while NoEvents is set. The cached model is updated only after NoEvents
            ' is turned off again.
            If _vehicleModel <> (Me.dms.get_data("Vehicle", 1, 2, 0)) Then

                    'Clear out relevant fields
                    Me.dms.NoEvents = True
                    Me.dms.set_data("Vehicle", 1, 2, 0, Me.dms.get_data("Vehicle", 1, 2, 0))
                    For index As Integer = 3 To 8
                        Me.dms.set_data("Vehicle", 1, index, 0, "")
                    Next
                    Me.dms.NoEvents = False

                    _vehicleModel = (Me.dms.get_data("Vehicle", 1, 2, 0))
                    Me.txtDerivative.Enabled = True
                    PopulateData()
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.txtModel_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptModelList_RowSelected(ByVal RowNo As Integer) Handles rptModelList.RowSelected
        Try
            ' Column 0 of the selected row is taken as the model code.
            updateModel(Me.rptModelList(RowNo, 0))
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.modelList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub updateModel(ByVal model As String)
        Try
            ' The code is stored before the editor is built, because the editor receives it
            ' through ModelCode. The editor opens non-modally, maximized, as an MDI child of this
            ' form's parent.
            _modelCode = model
            Dim updateForm As New frmModelCode(Me.ModelCode)
            updateForm.MdiParent = Me.ParentForm
            updateForm.WindowState = FormWindowState.Maximized
            updateForm.Show()

        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.updateModel - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Try
            ' Resets the record, empties the list and refreshes the bound controls so they show
            ' the emptied record.
            Me.dms.resetrecord("Vehicle")
            Me.rptModelList.ClearReport()
            Me.dms.RefreshControls()
            Me.dms.resetrecord("Vehicle")
            Me.rptModelList.ClearReport()
            Me.dms.RefreshControls()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.btnReset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Sub ClearReport()
        ' The call is not awaited, so this method returns before the list is filled.
        Me.rptModelList.PopulateCallAsync("WIN.MODEL.LIST", Me.dms.get_record(""), False)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The whole "Vehicle" record goes to the create program, and its reply replaces the
            ' "Result" record. Slot 1,0 equal to "1" marks success, and slot 2,0 holds the new
            ' code, which is opened for editing. Any other reply does nothing visible.
            Me.dms.CreateRecordOnly("Result")
            Me.dms.set_record("Result", Me.dms.CallProg("WIN.VEHICLES.CREATE.MODEL.CODE", Me.dms.get_record("Vehicle")))

            If Me.dms.get_data("Result", 1, 0, 0) = "1" Then
                updateModel(Me.dms.get_data("Result", 2, 0, 0))
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuPricePriceList_Click(sender As Object, e As EventArgs) Handles mnuPricePriceList.Click
        Try
            ' Modal, so the form is disposed only after the dialog closes.
            Dim frm As frmPrintPriceList = New frmPrintPriceList
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.mnuPricePriceList_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsLookup2_DmsChanged()
        Try
            If Me.dms.get_data("Vehicle", 1, 9, 0) = 2 Or Me.dms.get_data("Vehicle", 1, 9, 0) = 4 Then
                Me.lblEngineSize.Text = "Size"
                Me.lblEngineType.Text = "Weight"
                Me.lblTransmission.Text = "Axles"
                Me.lblBodyStyle.Text = "Berths"
            Else
                Me.lblEngineSize.Text = "Engine Size"
                Me.lblEngineType.Text = "Engine Type"
                Me.lblTransmission.Text = "Transmission"
                Me.lblBodyStyle.Text = "Body Style"
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.DmsLookup2_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub VehiclePriceList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Re-maximizes the form each time it is activated.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub VehiclePriceList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the make lookup starts usable. The make handler enables the model lookup, and the
        ' model handler enables the derivative lookup.
        Me.txtModel.Enabled = False
        Me.txtDerivative.Enabled = False
        Me.txtEngineSize.Enabled = False
        Me.txtEngineType.Enabled = False
        Me.txtTransmission.Enabled = False
        Me.txtBodyStyle.Enabled = False
        Me.txtModelYear.Enabled = False
    End Sub

    Private Sub txtDerivative_DmsChanged() Handles txtDerivative.DmsChanged
        ' Each handler from here enables the next lookup once its own selection is non-empty.
        ' Clearing a selection never disables a later lookup again.
        If Not StringExtensions.IsNullOrEmpty(Me.txtDerivative.SelectedText) Then
            Me.txtEngineSize.Enabled = True
        End If
    End Sub

    Private Sub txtEngineSize_DmsChanged() Handles txtEngineSize.DmsChanged
        If Not StringExtensions.IsNullOrEmpty(Me.txtEngineSize.SelectedText) Then
            Me.txtEngineType.Enabled = True
        End If
    End Sub

    Private Sub txtEngineType_DmsChanged() Handles txtEngineType.DmsChanged
        If Not StringExtensions.IsNullOrEmpty(Me.txtEngineType.SelectedText) Then
            Me.txtTransmission.Enabled = True
        End If
    End Sub

    Private Sub txtTransmission_DmsChanged() Handles txtTransmission.DmsChanged
        If Not StringExtensions.IsNullOrEmpty(Me.txtTransmission.SelectedText) Then
            Me.txtBodyStyle.Enabled = True
        End If
    End Sub

    Private Sub txtBodyStyle_DmsChanged() Handles txtBodyStyle.DmsChanged
        If Not StringExtensions.IsNullOrEmpty(Me.txtBodyStyle.SelectedText) Then
            Me.txtModelYear.Enabled = True
        End If
    End Sub


    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Add stays disabled until a finished search proves no code exists yet. The search
            ' button is disabled so it cannot start a second search while one is running.
            Me.btnAdd.Enabled = False
            Me.Button1.Enabled = False
            ' Slot 2,0 is set to "1" before the record is sent with the list call.
            Me.dms.set_data("Vehicle", 2, 0, 0, "1")

            Await Me.rptModelList.PopulateCallAsync("WIN.MODEL.LIST", Me.dms.get_record("Vehicle"), False)
            Me.Button1.Enabled = True

            ' Add is re-enabled only when the first result cell is empty and all of slots 1,1 to
            ' 1,8 are filled. For example, a full selection with no matching code allows creating
            ' one, but a match or any blank slot keeps Add off.
            If Me.rptModelList.Item(1, 1) = "" AndAlso (Me.dms.get_data("Vehicle", 1, 1, 0) <> "" And Me.dms.get_data("Vehicle", 1, 2, 0) <> "" And Me.dms.get_data("Vehicle", 1, 3, 0) <> "" And Me.dms.get_data("Vehicle", 1, 4, 0) <> "" And Me.dms.get_data("Vehicle", 1, 5, 0) <> "" And Me.dms.get_data("Vehicle", 1, 6, 0) <> "" And Me.dms.get_data("Vehicle", 1, 7, 0) <> "" And Me.dms.get_data("Vehicle", 1, 8, 0) <> "") Then
                Me.btnAdd.Enabled = True
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.VehiclePriceList.Button1_Click - Error: " & ex.Message, Nothing)
            ' On failure only the search button comes back; Add stays disabled.
            Me.Button1.Enabled = True
        End Try
    End Sub

End Class
