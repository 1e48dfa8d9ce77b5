<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerRequest
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents vosa As System.Windows.Forms.CheckBox
    Friend WithEvents chkPmi As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents chkService As System.Windows.Forms.CheckBox
    Friend WithEvents txtRequirement As DorleVo.DmsTextBox
    Friend WithEvents txtChargeableto As DorleVo.DmsLookup
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents chkMot As System.Windows.Forms.CheckBox
    Friend WithEvents chkDiagnosis As System.Windows.Forms.CheckBox
    Friend WithEvents lblDiagnosis As DorleVo.DmsLabel
    Friend WithEvents txtDiagnosisTime As DorleVo.DmsTextBox
    Friend WithEvents btnAddOperation As DorleVo.DmsButton
    Friend WithEvents txtTimeAllowed As DorleVo.DmsTextBox
    Friend WithEvents chkAsCustomerRequest As System.Windows.Forms.CheckBox
    Friend WithEvents lblTimeAllowed As DorleVo.DmsLabel
    Friend WithEvents tblInstructions As DorleVo.DmsTable
    Friend WithEvents txtOrderParts As DorleVo.DmsCheckBox
    Friend WithEvents btnDiagnosticNotes As DorleVo.DmsButton
    Friend WithEvents btnServiceHistory As DorleVo.DmsButton
    Friend WithEvents btnFranchiseSpecific As DorleVo.DmsButton
    Friend WithEvents chkBodyShop As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerRequest))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.vosa = New System.Windows.Forms.CheckBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.chkPmi = New System.Windows.Forms.CheckBox()
        Me.chkBodyShop = New System.Windows.Forms.CheckBox()
        Me.btnServiceHistory = New DorleVo.DmsButton()
        Me.chkMot = New System.Windows.Forms.CheckBox()
        Me.chkService = New System.Windows.Forms.CheckBox()
        Me.txtRequirement = New DorleVo.DmsTextBox()
        Me.txtChargeableto = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.btnFranchiseSpecific = New DorleVo.DmsButton()
        Me.btnDiagnosticNotes = New DorleVo.DmsButton()
        Me.txtTimeAllowed = New DorleVo.DmsTextBox()
        Me.lblTimeAllowed = New DorleVo.DmsLabel()
        Me.chkAsCustomerRequest = New System.Windows.Forms.CheckBox()
        Me.tblInstructions = New DorleVo.DmsTable()
        Me.btnAddOperation = New DorleVo.DmsButton()
        Me.txtDiagnosisTime = New DorleVo.DmsTextBox()
        Me.lblDiagnosis = New DorleVo.DmsLabel()
        Me.chkDiagnosis = New System.Windows.Forms.CheckBox()
        Me.skill_combo1 = New System.Windows.Forms.ComboBox()
        Me.txtOrderParts = New DorleVo.DmsCheckBox()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtOrderParts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.vosa)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkPmi)
        Me.GroupBox1.Controls.Add(Me.chkBodyShop)
        Me.GroupBox1.Controls.Add(Me.btnServiceHistory)
        Me.GroupBox1.Controls.Add(Me.chkMot)
        Me.GroupBox1.Controls.Add(Me.chkService)
        Me.GroupBox1.Controls.Add(Me.txtRequirement)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 174)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.Text = "Customer Request"
        '
        'vosa
        '
        Me.vosa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vosa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vosa.Location = New System.Drawing.Point(347, 119)
        Me.vosa.Name = "vosa"
        Me.vosa.Size = New System.Drawing.Size(269, 19)
        Me.vosa.TabIndex = 12
        Me.vosa.Text = "VOSA Safety Inspection"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(12, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Requirement"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'chkPmi
        '
        Me.chkPmi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPmi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPmi.Location = New System.Drawing.Point(178, 119)
        Me.chkPmi.Name = "chkPmi"
        Me.chkPmi.Size = New System.Drawing.Size(284, 19)
        Me.chkPmi.TabIndex = 10
        Me.chkPmi.Text = "PMI Required"
        '
        'chkBodyShop
        '
        Me.chkBodyShop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBodyShop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBodyShop.Location = New System.Drawing.Point(178, 141)
        Me.chkBodyShop.Name = "chkBodyShop"
        Me.chkBodyShop.Size = New System.Drawing.Size(284, 19)
        Me.chkBodyShop.TabIndex = 9
        Me.chkBodyShop.Text = "Bodyshop Work"
        Me.chkBodyShop.Visible = False
        '
        'btnServiceHistory
        '
        Me.btnServiceHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServiceHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServiceHistory.Appearance.Options.UseFont = True
        Me.btnServiceHistory.DefaultButton = False
        Me.btnServiceHistory.DmsDataControl = Nothing
        Me.btnServiceHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServiceHistory.Location = New System.Drawing.Point(537, 41)
        Me.btnServiceHistory.Name = "btnServiceHistory"
        Me.btnServiceHistory.Size = New System.Drawing.Size(88, 23)
        Me.btnServiceHistory.TabIndex = 8
        Me.btnServiceHistory.Text = "Service History"
        Me.btnServiceHistory.UseVisualStyleBackColor = False
        '
        'chkMot
        '
        Me.chkMot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMot.Location = New System.Drawing.Point(15, 140)
        Me.chkMot.Name = "chkMot"
        Me.chkMot.Size = New System.Drawing.Size(273, 20)
        Me.chkMot.TabIndex = 7
        Me.chkMot.Text = "or MOT Required"
        '
        'chkService
        '
        Me.chkService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkService.Location = New System.Drawing.Point(15, 119)
        Me.chkService.Name = "chkService"
        Me.chkService.Size = New System.Drawing.Size(273, 18)
        Me.chkService.TabIndex = 6
        Me.chkService.Text = "or Service Required"
        '
        'txtRequirement
        '
        Me.txtRequirement.AIPrompt = "Can you rewrite the following in a professional manner"
        Me.txtRequirement.Amc = 5
        Me.txtRequirement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRequirement.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRequirement.Appearance.Options.UseFont = True
        Me.txtRequirement.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRequirement.DmsDataControl = Nothing
        Me.txtRequirement.IsModified = False
        Me.txtRequirement.IsSage = False
        Me.txtRequirement.Location = New System.Drawing.Point(9, 41)
        Me.txtRequirement.MultiLine = True
        Me.txtRequirement.MultiLineSeperator = "ü"
        Me.txtRequirement.Name = "txtRequirement"
        Me.txtRequirement.Password = False
        Me.txtRequirement.RecordName = "JobCard"
        Me.txtRequirement.SelectionStart = CType(0, Object)
        Me.txtRequirement.Size = New System.Drawing.Size(514, 72)
        Me.txtRequirement.Svmc = 0
        Me.txtRequirement.TabIndex = 4
        Me.txtRequirement.Type = DorleVo.DmsTextBox.DataType.Txt
        Me.txtRequirement.Vmc = 0
        Me.txtRequirement.WordWrap = False
        '
        'txtChargeableto
        '
        Me.txtChargeableto.AllowCreate = False
        Me.txtChargeableto.Amc = 101
        Me.txtChargeableto.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeableto.Appearance.Options.UseFont = True
        Me.txtChargeableto.DefaultValue = "1"
        Me.txtChargeableto.Description = New String() {"Customer", "Warranty", "Internal", "Sales Dept", "Insurance", "Lease Co"}
        Me.txtChargeableto.DmsDataControl = Nothing
        Me.txtChargeableto.DmsRecordName = "JobCard"
        Me.txtChargeableto.IsCompany = False
        Me.txtChargeableto.Location = New System.Drawing.Point(94, 381)
        Me.txtChargeableto.LookupAmc = "0"
        Me.txtChargeableto.LookupData = ""
        Me.txtChargeableto.LookupFileName = "PROFILE.TABLES"
        Me.txtChargeableto.LookupItemName = Nothing
        Me.txtChargeableto.Name = "txtChargeableto"
        Me.txtChargeableto.Size = New System.Drawing.Size(176, 24)
        Me.txtChargeableto.Svmc = 0
        Me.txtChargeableto.TabIndex = 5
        Me.txtChargeableto.Value = New String() {"1", "2", "3", "4", "5", "6"}
        Me.txtChargeableto.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 385)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Chargeable to "
        Me.Label1.TextAlign = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = True
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(492, 412)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Confirm"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(575, 412)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Exit"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsLabel2)
        Me.GroupBox2.Controls.Add(Me.btnFranchiseSpecific)
        Me.GroupBox2.Controls.Add(Me.btnDiagnosticNotes)
        Me.GroupBox2.Controls.Add(Me.txtTimeAllowed)
        Me.GroupBox2.Controls.Add(Me.lblTimeAllowed)
        Me.GroupBox2.Controls.Add(Me.chkAsCustomerRequest)
        Me.GroupBox2.Controls.Add(Me.tblInstructions)
        Me.GroupBox2.Controls.Add(Me.btnAddOperation)
        Me.GroupBox2.Controls.Add(Me.txtDiagnosisTime)
        Me.GroupBox2.Controls.Add(Me.lblDiagnosis)
        Me.GroupBox2.Controls.Add(Me.chkDiagnosis)
        Me.GroupBox2.Controls.Add(Me.skill_combo1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 189)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(643, 181)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.Text = "Job Card Instructions"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(326, 58)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(17, 13)
        Me.DmsLabel2.TabIndex = 12
        Me.DmsLabel2.Text = "Skill"
        Me.DmsLabel2.TextAlign = Nothing
        Me.DmsLabel2.Visible = False
        '
        'btnFranchiseSpecific
        '
        Me.btnFranchiseSpecific.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFranchiseSpecific.Appearance.Options.UseFont = True
        Me.btnFranchiseSpecific.DefaultButton = False
        Me.btnFranchiseSpecific.DmsDataControl = Nothing
        Me.btnFranchiseSpecific.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFranchiseSpecific.Location = New System.Drawing.Point(554, 55)
        Me.btnFranchiseSpecific.Name = "btnFranchiseSpecific"
        Me.btnFranchiseSpecific.Size = New System.Drawing.Size(71, 23)
        Me.btnFranchiseSpecific.TabIndex = 9
        Me.btnFranchiseSpecific.Text = "Franchise"
        Me.btnFranchiseSpecific.UseVisualStyleBackColor = False
        Me.btnFranchiseSpecific.Visible = False
        '
        'btnDiagnosticNotes
        '
        Me.btnDiagnosticNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiagnosticNotes.Appearance.Options.UseFont = True
        Me.btnDiagnosticNotes.DefaultButton = False
        Me.btnDiagnosticNotes.DmsDataControl = Nothing
        Me.btnDiagnosticNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiagnosticNotes.Location = New System.Drawing.Point(554, 26)
        Me.btnDiagnosticNotes.Name = "btnDiagnosticNotes"
        Me.btnDiagnosticNotes.Size = New System.Drawing.Size(71, 23)
        Me.btnDiagnosticNotes.TabIndex = 8
        Me.btnDiagnosticNotes.Text = "Notes"
        Me.btnDiagnosticNotes.UseVisualStyleBackColor = False
        Me.btnDiagnosticNotes.Visible = False
        '
        'txtTimeAllowed
        '
        Me.txtTimeAllowed.AIPrompt = ""
        Me.txtTimeAllowed.Amc = 9
        Me.txtTimeAllowed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeAllowed.Appearance.Options.UseFont = True
        Me.txtTimeAllowed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTimeAllowed.DmsDataControl = Nothing
        Me.txtTimeAllowed.IsModified = False
        Me.txtTimeAllowed.IsSage = False
        Me.txtTimeAllowed.Location = New System.Drawing.Point(248, 53)
        Me.txtTimeAllowed.MultiLine = False
        Me.txtTimeAllowed.MultiLineSeperator = "ü"
        Me.txtTimeAllowed.Name = "txtTimeAllowed"
        Me.txtTimeAllowed.Password = False
        Me.txtTimeAllowed.RecordName = "JobCard"
        Me.txtTimeAllowed.SelectionStart = CType(0, Object)
        Me.txtTimeAllowed.Size = New System.Drawing.Size(72, 24)
        Me.txtTimeAllowed.Svmc = 0
        Me.txtTimeAllowed.TabIndex = 7
        Me.txtTimeAllowed.Type = DorleVo.DmsTextBox.DataType.Num
        Me.txtTimeAllowed.Visible = False
        Me.txtTimeAllowed.Vmc = 0
        Me.txtTimeAllowed.WordWrap = False
        '
        'lblTimeAllowed
        '
        Me.lblTimeAllowed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTimeAllowed.ImageAlign = Nothing
        Me.lblTimeAllowed.Location = New System.Drawing.Point(147, 51)
        Me.lblTimeAllowed.Name = "lblTimeAllowed"
        Me.lblTimeAllowed.Size = New System.Drawing.Size(62, 13)
        Me.lblTimeAllowed.TabIndex = 6
        Me.lblTimeAllowed.Text = "Time Allowed"
        Me.lblTimeAllowed.TextAlign = "MiddleRight"
        Me.lblTimeAllowed.Visible = False
        '
        'chkAsCustomerRequest
        '
        Me.chkAsCustomerRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAsCustomerRequest.Location = New System.Drawing.Point(9, 50)
        Me.chkAsCustomerRequest.Name = "chkAsCustomerRequest"
        Me.chkAsCustomerRequest.Size = New System.Drawing.Size(144, 21)
        Me.chkAsCustomerRequest.TabIndex = 5
        Me.chkAsCustomerRequest.Text = "As Customer Request"
        '
        'tblInstructions
        '
        Me.tblInstructions.AllowManualSort = False
        Me.tblInstructions.AllowMultiSelect = False
        Me.tblInstructions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblInstructions.Appearance.Options.UseFont = True
        Me.tblInstructions.Backcolor = System.Drawing.Color.Empty
        Me.tblInstructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblInstructions.Checked = False
        Me.tblInstructions.Cols = 0
        Me.tblInstructions.ColumnAutoSize = True
        Me.tblInstructions.DmsDataControl = Nothing
        Me.tblInstructions.Location = New System.Drawing.Point(9, 89)
        Me.tblInstructions.Name = "tblInstructions"
        Me.tblInstructions.NoRefresh = False
        Me.tblInstructions.Size = New System.Drawing.Size(332, 79)
        Me.tblInstructions.TabIndex = 4
        Me.tblInstructions.TableStyle = DorleVo.DmsTable.Style.CustomerRequests
        '
        'btnAddOperation
        '
        Me.btnAddOperation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddOperation.Appearance.Options.UseFont = True
        Me.btnAddOperation.DefaultButton = False
        Me.btnAddOperation.DmsDataControl = Nothing
        Me.btnAddOperation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddOperation.Location = New System.Drawing.Point(347, 89)
        Me.btnAddOperation.Name = "btnAddOperation"
        Me.btnAddOperation.Size = New System.Drawing.Size(46, 23)
        Me.btnAddOperation.TabIndex = 3
        Me.btnAddOperation.Text = "Add"
        Me.btnAddOperation.UseVisualStyleBackColor = False
        '
        'txtDiagnosisTime
        '
        Me.txtDiagnosisTime.AIPrompt = ""
        Me.txtDiagnosisTime.Amc = 9
        Me.txtDiagnosisTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiagnosisTime.Appearance.Options.UseFont = True
        Me.txtDiagnosisTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDiagnosisTime.DmsDataControl = Nothing
        Me.txtDiagnosisTime.IsModified = False
        Me.txtDiagnosisTime.IsSage = False
        Me.txtDiagnosisTime.Location = New System.Drawing.Point(248, 23)
        Me.txtDiagnosisTime.MultiLine = False
        Me.txtDiagnosisTime.MultiLineSeperator = "ü"
        Me.txtDiagnosisTime.Name = "txtDiagnosisTime"
        Me.txtDiagnosisTime.Password = False
        Me.txtDiagnosisTime.RecordName = "JobCard"
        Me.txtDiagnosisTime.SelectionStart = CType(0, Object)
        Me.txtDiagnosisTime.Size = New System.Drawing.Size(72, 24)
        Me.txtDiagnosisTime.Svmc = 0
        Me.txtDiagnosisTime.TabIndex = 2
        Me.txtDiagnosisTime.Type = DorleVo.DmsTextBox.DataType.Num
        Me.txtDiagnosisTime.Visible = False
        Me.txtDiagnosisTime.Vmc = 0
        Me.txtDiagnosisTime.WordWrap = False
        '
        'lblDiagnosis
        '
        Me.lblDiagnosis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDiagnosis.ImageAlign = Nothing
        Me.lblDiagnosis.Location = New System.Drawing.Point(147, 26)
        Me.lblDiagnosis.Name = "lblDiagnosis"
        Me.lblDiagnosis.Size = New System.Drawing.Size(70, 13)
        Me.lblDiagnosis.TabIndex = 1
        Me.lblDiagnosis.Text = "Diagnosis Time"
        Me.lblDiagnosis.TextAlign = Nothing
        Me.lblDiagnosis.Visible = False
        '
        'chkDiagnosis
        '
        Me.chkDiagnosis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDiagnosis.Location = New System.Drawing.Point(9, 25)
        Me.chkDiagnosis.Name = "chkDiagnosis"
        Me.chkDiagnosis.Size = New System.Drawing.Size(104, 22)
        Me.chkDiagnosis.TabIndex = 0
        Me.chkDiagnosis.Text = "Diagnosis Only"
        '
        'skill_combo1
        '
        Me.skill_combo1.FormattingEnabled = True
        Me.skill_combo1.Location = New System.Drawing.Point(349, 54)
        Me.skill_combo1.Name = "skill_combo1"
        Me.skill_combo1.Size = New System.Drawing.Size(96, 21)
        Me.skill_combo1.TabIndex = 10
        Me.skill_combo1.Visible = False
        '
        'txtOrderParts
        '
        Me.txtOrderParts.Amc = 40
        Me.txtOrderParts.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, Global.DevExpress.Utils.HorzAlignment)
        Me.txtOrderParts.DmsDataControl = Nothing
        Me.txtOrderParts.enabled = True
        Me.txtOrderParts.FlatStyle = "Flat"
        Me.txtOrderParts.Location = New System.Drawing.Point(11, 411)
        Me.txtOrderParts.Name = "txtOrderParts"
        '
        '
        '
        Me.txtOrderParts.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderParts.Properties.Appearance.Options.UseFont = True
        Me.txtOrderParts.Properties.Caption = "Parts Order Required?"
        Me.txtOrderParts.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, Global.DevExpress.Utils.HorzAlignment)
        Me.txtOrderParts.RecordName = "Jobcard"
        Me.txtOrderParts.Size = New System.Drawing.Size(128, 20)
        Me.txtOrderParts.Svmc = 0
        Me.txtOrderParts.TabIndex = 10
        Me.txtOrderParts.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], Global.DevExpress.Utils.HorzAlignment)
        Me.txtOrderParts.TextImageRelation = Nothing
        Me.txtOrderParts.UseVisualStyleBackColor = False
        Me.txtOrderParts.Vmc = 0
        '
        'frmCustomerRequest
        '
        Me.AcceptButton = Me.btnAdd
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(661, 449)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtOrderParts)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtChargeableto)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerRequest.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomerRequest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Customer Request"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.txtChargeableto, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.txtOrderParts, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtOrderParts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents skill_combo1 As System.Windows.Forms.ComboBox
End Class
