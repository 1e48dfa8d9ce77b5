<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRenaultWarrantyCostJobLine
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtClaimType As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtExpenseCode As DorleVo.DmsLookup
    Friend WithEvents txtCausalPart As DorleVo.DmsLookup
    Friend WithEvents btnOtherPart As DorleVo.DmsButton
    Friend WithEvents txtCFCode As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents txtCausalLabour As DorleVo.DmsTextBox
    Friend WithEvents txtFunctionCode As DorleVo.DmsTextBox
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents txtFaultCode As DorleVo.DmsLookup
    Friend WithEvents txtApprovalNo As DorleVo.DmsTextBox
    Friend WithEvents txtDiagnosis As DorleVo.DmsTextBox
    Friend WithEvents txtComment3 As DorleVo.DmsTextBox
    Friend WithEvents txtComment2 As DorleVo.DmsTextBox
    Friend WithEvents txtComment1 As DorleVo.DmsTextBox
    Friend WithEvents txtRequest As DorleVo.DmsTextBox
    Friend WithEvents txtEngineNo As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents txtGearBox As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents txtOtsCode As DorleVo.DmsTextBox
    Friend WithEvents lblOtsCode As DorleVo.DmsLabel
    Friend WithEvents txtDiversCode As DorleVo.DmsLookup
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents txtResubmit As DorleVo.DmsCheckBox
    Friend WithEvents txtSymptomCode As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnMCS As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRenaultWarrantyCostJobLine))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtClaimType = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.txtExpenseCode = New DorleVo.DmsLookup()
        Me.txtCausalPart = New DorleVo.DmsLookup()
        Me.btnOtherPart = New DorleVo.DmsButton()
        Me.txtCFCode = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.txtCausalLabour = New DorleVo.DmsTextBox()
        Me.txtFunctionCode = New DorleVo.DmsTextBox()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.txtFaultCode = New DorleVo.DmsLookup()
        Me.txtApprovalNo = New DorleVo.DmsTextBox()
        Me.txtDiagnosis = New DorleVo.DmsTextBox()
        Me.txtRequest = New DorleVo.DmsTextBox()
        Me.txtComment3 = New DorleVo.DmsTextBox()
        Me.txtComment2 = New DorleVo.DmsTextBox()
        Me.txtComment1 = New DorleVo.DmsTextBox()
        Me.txtEngineNo = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.txtGearBox = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.txtOtsCode = New DorleVo.DmsTextBox()
        Me.lblOtsCode = New DorleVo.DmsLabel()
        Me.txtDiversCode = New DorleVo.DmsLookup()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.txtResubmit = New DorleVo.DmsCheckBox()
        Me.txtSymptomCode = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnMCS = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.txtResubmit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 573)
        Me.StatusBar1.Size = New System.Drawing.Size(784, 8)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Claim Type"
        Me.Label1.TextAlign = Nothing
        '
        'txtClaimType
        '
        Me.txtClaimType.AllowCreate = False
        Me.txtClaimType.Amc = 101
        Me.txtClaimType.DefaultValue = "2"
        Me.txtClaimType.Description = New String() {"Warranty", "Customer Services Claim", "DREU Service Plan"}
        Me.txtClaimType.DmsDataControl = Nothing
        Me.txtClaimType.DmsRecordName = "JobCard"
        Me.txtClaimType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaimType.IsCompany = False
        Me.txtClaimType.Location = New System.Drawing.Point(136, 16)
        Me.txtClaimType.LookupAmc = "0"
        Me.txtClaimType.LookupFileName = "PROFILE.TABLES"
        Me.txtClaimType.LookupItemName = Nothing
        Me.txtClaimType.Name = "txtClaimType"
        Me.txtClaimType.Size = New System.Drawing.Size(312, 24)
        Me.txtClaimType.Svmc = 1
        Me.txtClaimType.TabIndex = 1
        Me.txtClaimType.Value = New String() {"2", "14", "15"}
        Me.txtClaimType.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Expense Code"
        Me.Label2.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Causal Part"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Function  Code"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Fault Code"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Approval No"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Diagnosis"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 368)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Comment 1"
        Me.Label10.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 400)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Comment 2"
        Me.Label11.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 432)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Comment 3"
        Me.Label12.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 464)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Request Description"
        Me.Label13.TextAlign = Nothing
        '
        'txtExpenseCode
        '
        Me.txtExpenseCode.AllowCreate = False
        Me.txtExpenseCode.Amc = 138
        Me.txtExpenseCode.DefaultValue = Nothing
        Me.txtExpenseCode.Description = Nothing
        Me.txtExpenseCode.DmsDataControl = Nothing
        Me.txtExpenseCode.DmsRecordName = "JobCard"
        Me.txtExpenseCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseCode.IsCompany = False
        Me.txtExpenseCode.Location = New System.Drawing.Point(136, 48)
        Me.txtExpenseCode.LookupAmc = "0"
        Me.txtExpenseCode.LookupFileName = "PROFILE.TABLES"
        Me.txtExpenseCode.LookupItemName = Nothing
        Me.txtExpenseCode.Name = "txtExpenseCode"
        Me.txtExpenseCode.Size = New System.Drawing.Size(312, 24)
        Me.txtExpenseCode.Svmc = 1
        Me.txtExpenseCode.TabIndex = 2
        Me.txtExpenseCode.Value = Nothing
        Me.txtExpenseCode.Vmc = 1
        '
        'txtCausalPart
        '
        Me.txtCausalPart.AllowCreate = False
        Me.txtCausalPart.Amc = 138
        Me.txtCausalPart.DefaultValue = Nothing
        Me.txtCausalPart.Description = Nothing
        Me.txtCausalPart.DmsDataControl = Nothing
        Me.txtCausalPart.DmsRecordName = "JobCard"
        Me.txtCausalPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausalPart.IsCompany = False
        Me.txtCausalPart.Location = New System.Drawing.Point(136, 112)
        Me.txtCausalPart.LookupAmc = "0"
        Me.txtCausalPart.LookupFileName = "PROFILE.TABLES"
        Me.txtCausalPart.LookupItemName = Nothing
        Me.txtCausalPart.Name = "txtCausalPart"
        Me.txtCausalPart.Size = New System.Drawing.Size(312, 24)
        Me.txtCausalPart.Svmc = 4
        Me.txtCausalPart.TabIndex = 4
        Me.txtCausalPart.Value = Nothing
        Me.txtCausalPart.Vmc = 1
        '
        'btnOtherPart
        '
        Me.btnOtherPart.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtherPart.Appearance.Options.UseFont = True
        Me.btnOtherPart.DefaultButton = False
        Me.btnOtherPart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOtherPart.Location = New System.Drawing.Point(456, 112)
        Me.btnOtherPart.Name = "btnOtherPart"
        Me.btnOtherPart.Size = New System.Drawing.Size(75, 23)
        Me.btnOtherPart.TabIndex = 19
        Me.btnOtherPart.Text = "Other Part"
        Me.btnOtherPart.UseVisualStyleBackColor = False
        '
        'txtCFCode
        '
        Me.txtCFCode.Amc = 138
        Me.txtCFCode.DmsDataControl = Nothing
        Me.txtCFCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCFCode.IsSage = False
        Me.txtCFCode.Location = New System.Drawing.Point(656, 112)
        Me.txtCFCode.MultiLine = False
        Me.txtCFCode.MultiLineSeperator = "ü"
        Me.txtCFCode.Name = "txtCFCode"
        Me.txtCFCode.Password = False
        Me.txtCFCode.RecordName = "JobCard"
        Me.txtCFCode.SelectionStart = CType(0, Object)
        Me.txtCFCode.Size = New System.Drawing.Size(48, 24)
        Me.txtCFCode.Svmc = 5
        Me.txtCFCode.TabIndex = 20
        Me.txtCFCode.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtCFCode.Vmc = 1
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(584, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "CF Code"
        Me.Label14.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(8, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "or Causal Labour Code"
        Me.Label15.TextAlign = Nothing
        '
        'txtCausalLabour
        '
        Me.txtCausalLabour.Amc = 138
        Me.txtCausalLabour.DmsDataControl = Nothing
        Me.txtCausalLabour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausalLabour.IsSage = False
        Me.txtCausalLabour.Location = New System.Drawing.Point(136, 144)
        Me.txtCausalLabour.MultiLine = False
        Me.txtCausalLabour.MultiLineSeperator = "ü"
        Me.txtCausalLabour.Name = "txtCausalLabour"
        Me.txtCausalLabour.Password = False
        Me.txtCausalLabour.RecordName = "JobCard"
        Me.txtCausalLabour.SelectionStart = CType(0, Object)
        Me.txtCausalLabour.Size = New System.Drawing.Size(96, 24)
        Me.txtCausalLabour.Svmc = 6
        Me.txtCausalLabour.TabIndex = 5
        Me.txtCausalLabour.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtCausalLabour.Vmc = 1
        '
        'txtFunctionCode
        '
        Me.txtFunctionCode.Amc = 138
        Me.txtFunctionCode.DmsDataControl = Nothing
        Me.txtFunctionCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunctionCode.IsSage = False
        Me.txtFunctionCode.Location = New System.Drawing.Point(136, 176)
        Me.txtFunctionCode.MultiLine = False
        Me.txtFunctionCode.MultiLineSeperator = "ü"
        Me.txtFunctionCode.Name = "txtFunctionCode"
        Me.txtFunctionCode.Password = False
        Me.txtFunctionCode.RecordName = "JobCard"
        Me.txtFunctionCode.SelectionStart = CType(0, Object)
        Me.txtFunctionCode.Size = New System.Drawing.Size(56, 24)
        Me.txtFunctionCode.Svmc = 7
        Me.txtFunctionCode.TabIndex = 7
        Me.txtFunctionCode.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtFunctionCode.Vmc = 1
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 1
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.Enabled = False
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(344, 176)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "Temp"
        Me.txtDescription.SelectionStart = CType(0, Object)
        Me.txtDescription.Size = New System.Drawing.Size(312, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 8
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtDescription.Vmc = 0
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(240, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Description"
        Me.Label16.TextAlign = Nothing
        '
        'txtFaultCode
        '
        Me.txtFaultCode.AllowCreate = False
        Me.txtFaultCode.Amc = 138
        Me.txtFaultCode.DefaultValue = "3"
        Me.txtFaultCode.Description = Nothing
        Me.txtFaultCode.DmsDataControl = Nothing
        Me.txtFaultCode.DmsRecordName = "JobCard"
        Me.txtFaultCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaultCode.IsCompany = False
        Me.txtFaultCode.Location = New System.Drawing.Point(136, 240)
        Me.txtFaultCode.LookupAmc = "2"
        Me.txtFaultCode.LookupFileName = "PROFILE.TABLES"
        Me.txtFaultCode.LookupItemName = "RENAULT.FAULT.MODE"
        Me.txtFaultCode.Name = "txtFaultCode"
        Me.txtFaultCode.Size = New System.Drawing.Size(312, 24)
        Me.txtFaultCode.Svmc = 8
        Me.txtFaultCode.TabIndex = 10
        Me.txtFaultCode.Value = Nothing
        Me.txtFaultCode.Vmc = 1
        '
        'txtApprovalNo
        '
        Me.txtApprovalNo.Amc = 138
        Me.txtApprovalNo.DmsDataControl = Nothing
        Me.txtApprovalNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApprovalNo.IsSage = False
        Me.txtApprovalNo.Location = New System.Drawing.Point(136, 272)
        Me.txtApprovalNo.MultiLine = False
        Me.txtApprovalNo.MultiLineSeperator = "ü"
        Me.txtApprovalNo.Name = "txtApprovalNo"
        Me.txtApprovalNo.Password = False
        Me.txtApprovalNo.RecordName = "JobCard"
        Me.txtApprovalNo.SelectionStart = CType(0, Object)
        Me.txtApprovalNo.Size = New System.Drawing.Size(160, 24)
        Me.txtApprovalNo.Svmc = 9
        Me.txtApprovalNo.TabIndex = 11
        Me.txtApprovalNo.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtApprovalNo.Vmc = 1
        '
        'txtDiagnosis
        '
        Me.txtDiagnosis.Amc = 138
        Me.txtDiagnosis.DmsDataControl = Nothing
        Me.txtDiagnosis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiagnosis.IsSage = False
        Me.txtDiagnosis.Location = New System.Drawing.Point(136, 336)
        Me.txtDiagnosis.MultiLine = False
        Me.txtDiagnosis.MultiLineSeperator = "ü"
        Me.txtDiagnosis.Name = "txtDiagnosis"
        Me.txtDiagnosis.Password = False
        Me.txtDiagnosis.RecordName = "JobCard"
        Me.txtDiagnosis.SelectionStart = CType(0, Object)
        Me.txtDiagnosis.Size = New System.Drawing.Size(584, 24)
        Me.txtDiagnosis.Svmc = 10
        Me.txtDiagnosis.TabIndex = 14
        Me.txtDiagnosis.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtDiagnosis.Vmc = 1
        '
        'txtRequest
        '
        Me.txtRequest.Amc = 5
        Me.txtRequest.DmsDataControl = Nothing
        Me.txtRequest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRequest.IsSage = False
        Me.txtRequest.Location = New System.Drawing.Point(136, 464)
        Me.txtRequest.MultiLine = True
        Me.txtRequest.MultiLineSeperator = "ü"
        Me.txtRequest.Name = "txtRequest"
        Me.txtRequest.Password = False
        Me.txtRequest.RecordName = "JobCard"
        Me.txtRequest.SelectionStart = CType(0, Object)
        Me.txtRequest.Size = New System.Drawing.Size(584, 32)
        Me.txtRequest.Svmc = 0
        Me.txtRequest.TabIndex = 18
        Me.txtRequest.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtRequest.Vmc = 1
        '
        'txtComment3
        '
        Me.txtComment3.Amc = 138
        Me.txtComment3.DmsDataControl = Nothing
        Me.txtComment3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment3.IsSage = False
        Me.txtComment3.Location = New System.Drawing.Point(136, 432)
        Me.txtComment3.MultiLine = False
        Me.txtComment3.MultiLineSeperator = "ü"
        Me.txtComment3.Name = "txtComment3"
        Me.txtComment3.Password = False
        Me.txtComment3.RecordName = "JobCard"
        Me.txtComment3.SelectionStart = CType(0, Object)
        Me.txtComment3.Size = New System.Drawing.Size(584, 24)
        Me.txtComment3.Svmc = 13
        Me.txtComment3.TabIndex = 17
        Me.txtComment3.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtComment3.Vmc = 1
        '
        'txtComment2
        '
        Me.txtComment2.Amc = 138
        Me.txtComment2.DmsDataControl = Nothing
        Me.txtComment2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment2.IsSage = False
        Me.txtComment2.Location = New System.Drawing.Point(136, 400)
        Me.txtComment2.MultiLine = False
        Me.txtComment2.MultiLineSeperator = "ü"
        Me.txtComment2.Name = "txtComment2"
        Me.txtComment2.Password = False
        Me.txtComment2.RecordName = "JobCard"
        Me.txtComment2.SelectionStart = CType(0, Object)
        Me.txtComment2.Size = New System.Drawing.Size(584, 24)
        Me.txtComment2.Svmc = 12
        Me.txtComment2.TabIndex = 16
        Me.txtComment2.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtComment2.Vmc = 1
        '
        'txtComment1
        '
        Me.txtComment1.Amc = 138
        Me.txtComment1.DmsDataControl = Nothing
        Me.txtComment1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment1.IsSage = False
        Me.txtComment1.Location = New System.Drawing.Point(136, 368)
        Me.txtComment1.MultiLine = False
        Me.txtComment1.MultiLineSeperator = "ü"
        Me.txtComment1.Name = "txtComment1"
        Me.txtComment1.Password = False
        Me.txtComment1.RecordName = "JobCard"
        Me.txtComment1.SelectionStart = CType(0, Object)
        Me.txtComment1.Size = New System.Drawing.Size(584, 24)
        Me.txtComment1.Svmc = 11
        Me.txtComment1.TabIndex = 15
        Me.txtComment1.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtComment1.Vmc = 1
        '
        'txtEngineNo
        '
        Me.txtEngineNo.Amc = 138
        Me.txtEngineNo.DmsDataControl = Nothing
        Me.txtEngineNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngineNo.IsSage = False
        Me.txtEngineNo.Location = New System.Drawing.Point(136, 304)
        Me.txtEngineNo.MultiLine = False
        Me.txtEngineNo.MultiLineSeperator = "ü"
        Me.txtEngineNo.Name = "txtEngineNo"
        Me.txtEngineNo.Password = False
        Me.txtEngineNo.RecordName = "JobCard"
        Me.txtEngineNo.SelectionStart = CType(0, Object)
        Me.txtEngineNo.Size = New System.Drawing.Size(160, 24)
        Me.txtEngineNo.Svmc = 14
        Me.txtEngineNo.TabIndex = 12
        Me.txtEngineNo.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtEngineNo.Vmc = 1
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(8, 304)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "New Engine No"
        Me.Label17.TextAlign = Nothing
        '
        'txtGearBox
        '
        Me.txtGearBox.Amc = 138
        Me.txtGearBox.DmsDataControl = Nothing
        Me.txtGearBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGearBox.IsSage = False
        Me.txtGearBox.Location = New System.Drawing.Point(448, 304)
        Me.txtGearBox.MultiLine = False
        Me.txtGearBox.MultiLineSeperator = "ü"
        Me.txtGearBox.Name = "txtGearBox"
        Me.txtGearBox.Password = False
        Me.txtGearBox.RecordName = "JobCard"
        Me.txtGearBox.SelectionStart = CType(0, Object)
        Me.txtGearBox.Size = New System.Drawing.Size(160, 24)
        Me.txtGearBox.Svmc = 15
        Me.txtGearBox.TabIndex = 13
        Me.txtGearBox.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtGearBox.Vmc = 1
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(328, 304)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "New Gear Box No"
        Me.Label18.TextAlign = Nothing
        '
        'btnConfirm
        '
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.DefaultButton = True
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(696, 16)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 38
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'txtOtsCode
        '
        Me.txtOtsCode.Amc = 138
        Me.txtOtsCode.DmsDataControl = Nothing
        Me.txtOtsCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtsCode.IsSage = False
        Me.txtOtsCode.Location = New System.Drawing.Point(344, 208)
        Me.txtOtsCode.MultiLine = False
        Me.txtOtsCode.MultiLineSeperator = "ü"
        Me.txtOtsCode.Name = "txtOtsCode"
        Me.txtOtsCode.Password = False
        Me.txtOtsCode.RecordName = "JobCard"
        Me.txtOtsCode.SelectionStart = CType(0, Object)
        Me.txtOtsCode.Size = New System.Drawing.Size(168, 24)
        Me.txtOtsCode.Svmc = 19
        Me.txtOtsCode.TabIndex = 9
        Me.txtOtsCode.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtOtsCode.Vmc = 1
        '
        'lblOtsCode
        '
        Me.lblOtsCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOtsCode.ImageAlign = Nothing
        Me.lblOtsCode.Location = New System.Drawing.Point(240, 208)
        Me.lblOtsCode.Name = "lblOtsCode"
        Me.lblOtsCode.Size = New System.Drawing.Size(61, 13)
        Me.lblOtsCode.TabIndex = 39
        Me.lblOtsCode.Text = "or OTS Code"
        Me.lblOtsCode.TextAlign = Nothing
        '
        'txtDiversCode
        '
        Me.txtDiversCode.AllowCreate = False
        Me.txtDiversCode.Amc = 138
        Me.txtDiversCode.DefaultValue = Nothing
        Me.txtDiversCode.Description = Nothing
        Me.txtDiversCode.DmsDataControl = Nothing
        Me.txtDiversCode.DmsRecordName = "JobCard"
        Me.txtDiversCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiversCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDiversCode.IsCompany = False
        Me.txtDiversCode.Location = New System.Drawing.Point(344, 144)
        Me.txtDiversCode.LookupAmc = "1"
        Me.txtDiversCode.LookupFileName = "FUNCTIONS"
        Me.txtDiversCode.LookupItemName = "WIN.GET.RENAULT.DIVERS.CODES"
        Me.txtDiversCode.Name = "txtDiversCode"
        Me.txtDiversCode.Size = New System.Drawing.Size(312, 24)
        Me.txtDiversCode.Svmc = 20
        Me.txtDiversCode.TabIndex = 6
        Me.txtDiversCode.Value = Nothing
        Me.txtDiversCode.Vmc = 1
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(241, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Divers Code"
        Me.Label19.TextAlign = Nothing
        '
        'txtResubmit
        '
        Me.txtResubmit.Amc = 138
        Me.txtResubmit.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtResubmit.DmsDataControl = Nothing
        Me.txtResubmit.enabled = True
        Me.txtResubmit.FlatStyle = "Flat"
        Me.txtResubmit.Location = New System.Drawing.Point(8, 504)
        Me.txtResubmit.Name = "txtResubmit"
        Me.txtResubmit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResubmit.Properties.Appearance.Options.UseFont = True
        Me.txtResubmit.Properties.Caption = "Resubmit ?"
        Me.txtResubmit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtResubmit.RecordName = "Jobcard"
        Me.txtResubmit.Size = New System.Drawing.Size(144, 19)
        Me.txtResubmit.Svmc = 22
        Me.txtResubmit.TabIndex = 43
        Me.txtResubmit.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtResubmit.TextImageRelation = Nothing
        Me.txtResubmit.UseVisualStyleBackColor = False
        Me.txtResubmit.Vmc = 1
        '
        'txtSymptomCode
        '
        Me.txtSymptomCode.Amc = 138
        Me.txtSymptomCode.DmsDataControl = Nothing
        Me.txtSymptomCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSymptomCode.IsSage = False
        Me.txtSymptomCode.Location = New System.Drawing.Point(136, 80)
        Me.txtSymptomCode.MultiLine = False
        Me.txtSymptomCode.MultiLineSeperator = "ü"
        Me.txtSymptomCode.Name = "txtSymptomCode"
        Me.txtSymptomCode.Password = False
        Me.txtSymptomCode.RecordName = "JobCard"
        Me.txtSymptomCode.SelectionStart = CType(0, Object)
        Me.txtSymptomCode.Size = New System.Drawing.Size(72, 24)
        Me.txtSymptomCode.Svmc = 25
        Me.txtSymptomCode.TabIndex = 3
        Me.txtSymptomCode.Type = DorleVo.DmsTextBox.DataType.alpha
        Me.txtSymptomCode.Vmc = 1
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Symptom Code"
        Me.Label3.TextAlign = Nothing
        '
        'btnMCS
        '
        Me.btnMCS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMCS.Appearance.Options.UseFont = True
        Me.btnMCS.DefaultButton = False
        Me.btnMCS.Enabled = False
        Me.btnMCS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMCS.Location = New System.Drawing.Point(224, 80)
        Me.btnMCS.Name = "btnMCS"
        Me.btnMCS.Size = New System.Drawing.Size(75, 23)
        Me.btnMCS.TabIndex = 46
        Me.btnMCS.Text = "MCS"
        Me.btnMCS.UseVisualStyleBackColor = False
        Me.btnMCS.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(472, 16)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 47
        Me.DmsButton1.Text = "Parts Claim"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmRenaultWarrantyCostJobLine
        '
        Me.AcceptButton = Me.btnConfirm
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(784, 582)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnMCS)
        Me.Controls.Add(Me.txtSymptomCode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtResubmit)
        Me.Controls.Add(Me.txtDiversCode)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtOtsCode)
        Me.Controls.Add(Me.lblOtsCode)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.txtGearBox)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtEngineNo)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtComment1)
        Me.Controls.Add(Me.txtComment2)
        Me.Controls.Add(Me.txtComment3)
        Me.Controls.Add(Me.txtRequest)
        Me.Controls.Add(Me.txtDiagnosis)
        Me.Controls.Add(Me.txtApprovalNo)
        Me.Controls.Add(Me.txtFaultCode)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtFunctionCode)
        Me.Controls.Add(Me.txtCausalLabour)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtCFCode)
        Me.Controls.Add(Me.btnOtherPart)
        Me.Controls.Add(Me.txtCausalPart)
        Me.Controls.Add(Me.txtExpenseCode)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtClaimType)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRenaultWarrantyCostJobLine"
        Me.Text = "Renault Warranty Costing"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtClaimType, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.txtExpenseCode, 0)
        Me.Controls.SetChildIndex(Me.txtCausalPart, 0)
        Me.Controls.SetChildIndex(Me.btnOtherPart, 0)
        Me.Controls.SetChildIndex(Me.txtCFCode, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.txtCausalLabour, 0)
        Me.Controls.SetChildIndex(Me.txtFunctionCode, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.txtFaultCode, 0)
        Me.Controls.SetChildIndex(Me.txtApprovalNo, 0)
        Me.Controls.SetChildIndex(Me.txtDiagnosis, 0)
        Me.Controls.SetChildIndex(Me.txtRequest, 0)
        Me.Controls.SetChildIndex(Me.txtComment3, 0)
        Me.Controls.SetChildIndex(Me.txtComment2, 0)
        Me.Controls.SetChildIndex(Me.txtComment1, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.txtEngineNo, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.txtGearBox, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.lblOtsCode, 0)
        Me.Controls.SetChildIndex(Me.txtOtsCode, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.txtDiversCode, 0)
        Me.Controls.SetChildIndex(Me.txtResubmit, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtSymptomCode, 0)
        Me.Controls.SetChildIndex(Me.btnMCS, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.txtResubmit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
