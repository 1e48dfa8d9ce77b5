''' <summary>
''' Lets the user build a dotted vehicle model code of up to eight parts, make first, using combos
''' bound to the scratch dms record tmpModel2, where field 1 holds one value per part. Choosing a
''' make or a model clears the later parts and repoints the dependent combos' lookup item names. The
''' Updating flag keeps those handlers quiet while Populate runs on load. On OK the code is
''' completed, and the matching VEHICLE.MODELS record is read or created and then written, after
''' which callers read modelcode and modelDescription.
''' </summary>
Friend Class frmVehicle
  Inherits DorleVo.frmDmsBase


  Dim m_ModelCode As String = ""
  ''' <summary>
  ''' True only while frmVehicle_Load runs Populate, so the change handlers do not wipe the parts
  ''' just loaded from a model code.
  ''' </summary>
  Dim Updating As [Boolean] = False
  Dim m_Caravan As [Boolean] = False

  Public Sub New()
    MyBase.New()
    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
    Me.dms.createrecord("tmpModel2", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
  End Sub

  Public Sub New(ModelCode As String)
    MyBase.New()
    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
    Me.dms.createrecord("tmpModel2", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
    Try
      ' A code such as FORD.FOCUS becomes FORD and FOCUS as values 1 and 2 of field 1 once dots
      ' turn into value marks; a Nothing code throws here and is ignored, leaving the record
      ' empty.
      Me.dms.record("tmpModel2").StringVal = ModelCode.Replace(".", clsDmsData.VM)
    Catch
    End Try
  End Sub

  Private Sub frmVehicle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Updating = True
      Populate()
      Updating = False
      ' Refreshing after Updating is cleared lets the controls show the loaded parts.
      Me.dms.RefreshControls()
    Catch ex As Exception
      LogError("frmVehicle_frmVehicle_Load - Error: " & ex.Message)
    End Try
  End Sub

  Public Property Caravan As [Boolean]
    Get
      Return m_Caravan
    End Get
    Set(value As [Boolean])
      m_Caravan = value
      If value Then
        VehicleType = CStr(VehicleTypes.Caravan)
      Else
        VehicleType = CStr(VehicleTypes.Car)
      End If
    End Set
  End Property


  Public Property VehicleType As String
    Set(value As String)
      _VehicleType = value

      Try
        ' Any value other than "2" or "3" gets the car captions.
        Select Case _VehicleType
          Case "2"
            labelEngineSize.Text = "Size"
            LabelEngineType.Text = "Weight"
            LabelTransmission.Text = "Axles"
            LabelBodyStyle.Text = "Berths"
          Case "3"
            labelEngineSize.Text = "Engine Size"
            LabelEngineType.Text = "Weight"
            LabelTransmission.Text = "Axles"
            LabelBodyStyle.Text = "Berths"
          Case Else
            labelEngineSize.Text = "Engine Size"
            LabelEngineType.Text = "Engine Type"
            LabelTransmission.Text = "Transmission"
            LabelBodyStyle.Text = "Body Style"
        End Select
      Catch ex As Exception
        LogError("frmVehicle_VehicleType - Error: " & ex.Message)
      End Try
    End Set
    Get
      Return _VehicleType
    End Get
  End Property

  Private _VehicleType As String
  Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
    Try
      ' Value 1 is the make, the only part the code cannot do without.
      If Me.dms.data("tmpModel2", 1, 1) = "" Then
        clsDmsData.DmsMsgbox("You must fill in at least the make", MsgBoxStyle.OkOnly, Nothing)
        Exit Sub
      End If
      Dim p As Integer

      ' Blank parts 2 to 8 become 99 so the code always has eight parts: make FORD and model FOCUS
      ' alone give FORD.FOCUS.99.99.99.99.99.99.
      For p = 2 To 8
        If Me.dms.data("tmpModel2", 1, p) = "" Then Me.dms.data("tmpModel2", 1, p) = "99"
      Next
      m_ModelCode = Me.dms.data("tmpModel2", 1, 0).Replace(clsDmsData.VM, ".")
      ' The model record is keyed by the full dotted code, so each distinct combination gets its
      ' own record.
      Me.dms.createrecord("Model", "VEHICLE.MODELS", m_ModelCode, clsDmsData.ReadAction.ReaduCreateRecord)
      ' Fields 1 to 8 are filled from the combos only when field 1 is empty, as in a newly created
      ' record; otherwise the stored description is kept and written back unchanged.
      If Me.dms.data("Model", 1, 0) = "" Then
        Me.dms.data("Model", 1, 0) = comboMake.SelectedItem
        ' Placeholders such as ? MODELS stand for parts left unpicked, whose code part is 99.
        If comboModel.SelectedItem = "" Then
          Me.dms.data("Model", 2, 0) = "? MODELS"
        Else
          Me.dms.data("Model", 2, 0) = comboModel.SelectedItem
        End If
        If comboDerivative.SelectedItem = "" Then
          Me.dms.data("Model", 3, 0) = "? DERIVATIVES"
        Else
          Me.dms.data("Model", 3, 0) = comboDerivative.SelectedItem
        End If
        If comboEngineSize.SelectedItem = "" Then
          Me.dms.data("Model", 4, 0) = "? ENGINE SIZE"
        Else
          Me.dms.data("Model", 4, 0) = comboEngineSize.SelectedItem
        End If
        If comboEngineType.SelectedItem = "" Then
          Me.dms.data("Model", 5, 0) = "? ENGINE TYPE"
        Else
          Me.dms.data("Model", 5, 0) = comboEngineType.SelectedItem
        End If
        If comboTransmission.SelectedItem = "" Then
          Me.dms.data("Model", 6, 0) = "? TRANSMISSION"
        Else
          Me.dms.data("Model", 6, 0) = comboTransmission.SelectedItem
        End If
        If comboBodyStyle.SelectedItem = "" Then
          Me.dms.data("Model", 7, 0) = "? BODY"
        Else
          Me.dms.data("Model", 7, 0) = comboBodyStyle.SelectedItem
        End If
        If comboModelYear.SelectedItem = "" Then
          Me.dms.data("Model", 8, 0) = "? MODEL YEAR"
        Else
          Me.dms.data("Model", 8, 0) = comboModelYear.SelectedItem
        End If
      End If

      Me.dms.WriteRecord("Model")
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()

    Catch ex As Exception
      LogError("frmVehicle_btnOk_Click - Error: " & ex.Message)
    End Try
  End Sub

  ReadOnly Property modelcode() As String
    Get
      Try
        ' The code is rebuilt from the scratch record each time, so it includes the 99 fillers
        ' only after OK has run.
        Return Me.dms.data("tmpModel2", 1, 0).Replace(clsDmsData.VM, ".")
      Catch ex As Exception
        LogError("frmVehicle_modelcode - Error: " & ex.Message)
        Return ""
      End Try
    End Get
  End Property

  ReadOnly Property modelDescription() As String
    Get
      Try
        Dim s As String = ""
        Dim p As Integer

        ' Joins fields 1 to 8 of the Model record loaded in btnOk_Click, each followed by a space,
        ' so the result ends in a space and reflects a model only after OK.
        For p = 1 To 8
          s = s & Me.dms.data("Model", p) & " "
        Next
        Return s
      Catch ex As Exception
        LogError("frmVehicle_modelDescription - Error: " & ex.Message)
        Return ""
      End Try
    End Get
  End Property

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Try
      ' Cancel leaves the VEHICLE.MODELS file untouched.
      Me.DialogResult = Windows.Forms.DialogResult.Cancel
      Me.Close()
    Catch ex As Exception
      LogError("frmVehicle_Button1_Click - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub comboMake_Changed() Handles comboMake.Changed
    Try
      If Updating Then Exit Sub
      comboModel.LookupItemName = Me.dms.data("tmpModel2", 1, 1) & ".MODELS"
      ' Overwriting the whole of field 1 with just the make drops every later part.
      Me.dms.data("tmpModel2", 1, 0) = Me.dms.data("tmpModel2", 1, 1)
      ' The other combos lose their lookups until a model is picked and Populate sets them again.
      comboDerivative.LookupItemName = ""
      comboEngineSize.LookupItemName = ""
      comboEngineType.LookupItemName = ""
      comboTransmission.LookupItemName = ""
      comboBodyStyle.LookupItemName = ""
      comboModelYear.LookupItemName = ""
    Catch ex As Exception
      LogError("frmVehicle_comboMake_Changed - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub Populate()
    Try
      comboModel.LookupItemName = Me.dms.data("tmpModel2", 1, 1) & ".MODELS"
      ' With no model chosen only the model combo gets a lookup and the rest keep theirs.
      If Me.dms.data("tmpModel2", 1, 2) = "" Then Exit Sub
      ' Lookup names are make.model. plus a list name, for example FORD.FOCUS.DERIVATIVES.
      Dim itemname As String = Me.dms.data("tmpModel2", 1, 1) & "." & Me.dms.data("tmpModel2", 1, 2) & "."
      comboDerivative.LookupItemName = itemname & "DERIVATIVES"
      comboEngineSize.LookupItemName = itemname & "ENGINE CC"
      comboEngineType.LookupItemName = itemname & "ENGINE TYPES"
      comboTransmission.LookupItemName = itemname & "TRANSMISSIONS"
      comboBodyStyle.LookupItemName = itemname & "BODIES"
      comboModelYear.LookupItemName = itemname & "MODEL DATES"
      Me.dms.RefreshControls()
    Catch ex As Exception
      LogError("frmVehicle_Populate - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub comboModel_DmsChanged() Handles comboModel.DmsChanged
    Try
      If Updating Then Exit Sub
      Dim p As Integer
      ' Keeps make and model and clears parts 3 to 8, which belonged to the previous model.
      For p = 3 To 8
        Me.dms.data("tmpModel2", 1, p) = ""
      Next
      Populate()
    Catch ex As Exception
      LogError("frmVehicle_comboModel_DmsChanged - Error: " & ex.Message)
    End Try
  End Sub
End Class
