<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDIPrepvehiclestatus
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPDIPrepvehiclestatus))
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnCreateSubContract = New DorleVo.DmsButton()
        Me.GroupBox8 = New DorleVo.DmsGroupControl()
        Me.frmMotUpdate = New DorleVo.DmsButton()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.Label98 = New DorleVo.DmsLabel()
        Me.Label97 = New DorleVo.DmsLabel()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.btnNonMechComplete = New DorleVo.DmsButton()
        Me.btnAddMech = New DorleVo.DmsButton()
        Me.tableNonMechPrep = New DorleVo.DmsTable()
        Me.Label85 = New DorleVo.DmsLabel()
        Me.Label84 = New DorleVo.DmsLabel()
        Me.btnNonMechRequest = New DorleVo.DmsButton()
        Me.txtEstPrepCost = New DorleVo.DmsTextBox()
        Me.tableMechRequirements = New DorleVo.DmsTable()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.tableJobs = New DorleVo.DmsTable()
        Me.Label63 = New DorleVo.DmsLabel()
        Me.btnCreateJob = New DorleVo.DmsButton()
        Me.btnAssignCosts = New DorleVo.DmsButton()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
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
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(13, 6)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(90, 13)
        Me.DmsLabel5.TabIndex = 30
        Me.DmsLabel5.Text = "Preparation Status"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = True
        Me.DmsLookup3.Amc = 185
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = True
        Me.DmsLookup3.DefaultValue = ""
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Vehicle"
        Me.DmsLookup3.Enabled = False
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(125, 2)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "VEHICLE.PREP.STATUS"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(222, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 29
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'btnCreateSubContract
        '
        Me.btnCreateSubContract.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateSubContract.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateSubContract.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreateSubContract.Appearance.Options.UseBackColor = True
        Me.btnCreateSubContract.Appearance.Options.UseFont = True
        Me.btnCreateSubContract.Appearance.Options.UseForeColor = True
        Me.btnCreateSubContract.DefaultButton = False
        Me.btnCreateSubContract.DmsDataControl = Nothing
        Me.btnCreateSubContract.Enabled = False
        Me.btnCreateSubContract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateSubContract.Location = New System.Drawing.Point(557, 32)
        Me.btnCreateSubContract.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateSubContract.Name = "btnCreateSubContract"
        Me.btnCreateSubContract.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateSubContract.TabIndex = 25
        Me.btnCreateSubContract.Text = "Create P/O"
        Me.btnCreateSubContract.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox8.Appearance.Options.UseBackColor = True
        Me.GroupBox8.Controls.Add(Me.frmMotUpdate)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox63)
        Me.GroupBox8.Controls.Add(Me.DmsTextBox62)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Location = New System.Drawing.Point(735, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(709, 66)
        Me.GroupBox8.TabIndex = 28
        Me.GroupBox8.Text = "Service Dates"
        '
        'frmMotUpdate
        '
        Me.frmMotUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.frmMotUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmMotUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.frmMotUpdate.Appearance.Options.UseBackColor = True
        Me.frmMotUpdate.Appearance.Options.UseFont = True
        Me.frmMotUpdate.Appearance.Options.UseForeColor = True
        Me.frmMotUpdate.DefaultButton = False
        Me.frmMotUpdate.DmsDataControl = Nothing
        Me.frmMotUpdate.Enabled = False
        Me.frmMotUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frmMotUpdate.Location = New System.Drawing.Point(471, 32)
        Me.frmMotUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.frmMotUpdate.Name = "frmMotUpdate"
        Me.frmMotUpdate.Size = New System.Drawing.Size(51, 23)
        Me.frmMotUpdate.TabIndex = 10
        Me.frmMotUpdate.Text = "Update"
        Me.frmMotUpdate.UseVisualStyleBackColor = False
        '
        'DmsTextBox63
        '
        Me.DmsTextBox63.AIPrompt = ""
        Me.DmsTextBox63.Amc = 142
        Me.DmsTextBox63.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox63.Appearance.Options.UseFont = True
        Me.DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox63.DmsDataControl = Nothing
        Me.DmsTextBox63.Enabled = False
        Me.DmsTextBox63.HintText = ""
        Me.DmsTextBox63.IsModified = False
        Me.DmsTextBox63.IsSage = False
        Me.DmsTextBox63.Location = New System.Drawing.Point(350, 32)
        Me.DmsTextBox63.MultiLine = False
        Me.DmsTextBox63.MultiLineSeperator = "ü"
        Me.DmsTextBox63.Name = "DmsTextBox63"
        Me.DmsTextBox63.Password = False
        Me.DmsTextBox63.ReadOnly = False
        Me.DmsTextBox63.RecordName = "Vehicle"
        Me.DmsTextBox63.SelectionStart = 0
        Me.DmsTextBox63.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox63.Svmc = 0
        Me.DmsTextBox63.TabIndex = 6
        Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox63.Vmc = 2
        Me.DmsTextBox63.WordWrap = False
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.AIPrompt = ""
        Me.DmsTextBox62.Amc = 142
        Me.DmsTextBox62.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox62.Appearance.Options.UseFont = True
        Me.DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox62.DmsDataControl = Nothing
        Me.DmsTextBox62.Enabled = False
        Me.DmsTextBox62.HintText = ""
        Me.DmsTextBox62.IsModified = False
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(103, 31)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.ReadOnly = False
        Me.DmsTextBox62.RecordName = "Vehicle"
        Me.DmsTextBox62.SelectionStart = 0
        Me.DmsTextBox62.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 5
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox62.Vmc = 1
        Me.DmsTextBox62.WordWrap = False
        '
        'Label98
        '
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label98.ImageAlign = Nothing
        Me.Label98.Location = New System.Drawing.Point(261, 31)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(70, 13)
        Me.Label98.TabIndex = 1
        Me.Label98.Text = "Next MOT Due"
        Me.Label98.TextAlign = Nothing
        '
        'Label97
        '
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label97.ImageAlign = Nothing
        Me.Label97.Location = New System.Drawing.Point(14, 31)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(83, 13)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Next Service Due"
        Me.Label97.TextAlign = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox6.Appearance.Options.UseBackColor = True
        Me.GroupBox6.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox6.Controls.Add(Me.btnNonMechComplete)
        Me.GroupBox6.Controls.Add(Me.btnAddMech)
        Me.GroupBox6.Controls.Add(Me.tableNonMechPrep)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.btnNonMechRequest)
        Me.GroupBox6.Controls.Add(Me.txtEstPrepCost)
        Me.GroupBox6.Controls.Add(Me.tableMechRequirements)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Location = New System.Drawing.Point(735, 74)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(880, 168)
        Me.GroupBox6.TabIndex = 27
        Me.GroupBox6.Text = "Sale Preparation"
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 115
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = False
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(697, 142)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Prepared for Sale ?"
        Me.DmsCheckBox4.RecordName = "Vehicle"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(176, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 11
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'btnNonMechComplete
        '
        Me.btnNonMechComplete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNonMechComplete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonMechComplete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNonMechComplete.Appearance.Options.UseBackColor = True
        Me.btnNonMechComplete.Appearance.Options.UseFont = True
        Me.btnNonMechComplete.Appearance.Options.UseForeColor = True
        Me.btnNonMechComplete.DefaultButton = False
        Me.btnNonMechComplete.DmsDataControl = Nothing
        Me.btnNonMechComplete.Enabled = False
        Me.btnNonMechComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonMechComplete.Location = New System.Drawing.Point(787, 67)
        Me.btnNonMechComplete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNonMechComplete.Name = "btnNonMechComplete"
        Me.btnNonMechComplete.Size = New System.Drawing.Size(75, 23)
        Me.btnNonMechComplete.TabIndex = 9
        Me.btnNonMechComplete.Text = "Complete"
        Me.btnNonMechComplete.UseVisualStyleBackColor = False
        '
        'btnAddMech
        '
        Me.btnAddMech.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddMech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMech.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddMech.Appearance.Options.UseBackColor = True
        Me.btnAddMech.Appearance.Options.UseFont = True
        Me.btnAddMech.Appearance.Options.UseForeColor = True
        Me.btnAddMech.DefaultButton = False
        Me.btnAddMech.DmsDataControl = Nothing
        Me.btnAddMech.Enabled = False
        Me.btnAddMech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMech.Location = New System.Drawing.Point(364, 44)
        Me.btnAddMech.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddMech.Name = "btnAddMech"
        Me.btnAddMech.Size = New System.Drawing.Size(75, 23)
        Me.btnAddMech.TabIndex = 7
        Me.btnAddMech.Text = "Add"
        Me.btnAddMech.UseVisualStyleBackColor = False
        '
        'tableNonMechPrep
        '
        Me.tableNonMechPrep.AllowManualSort = False
        Me.tableNonMechPrep.AllowMultiSelect = False
        Me.tableNonMechPrep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableNonMechPrep.Appearance.Options.UseFont = True
        Me.tableNonMechPrep.Backcolor = System.Drawing.Color.Empty
        Me.tableNonMechPrep.CacheResults = False
        Me.tableNonMechPrep.Checked = False
        Me.tableNonMechPrep.Cols = 0
        Me.tableNonMechPrep.ColumnAutoSize = True
        Me.tableNonMechPrep.DmsDataControl = Nothing
        Me.tableNonMechPrep.Location = New System.Drawing.Point(455, 44)
        Me.tableNonMechPrep.Name = "tableNonMechPrep"
        Me.tableNonMechPrep.NoRefresh = False
        Me.tableNonMechPrep.Size = New System.Drawing.Size(318, 89)
        Me.tableNonMechPrep.TabIndex = 11
        Me.tableNonMechPrep.TableStyle = DorleVo.DmsTable.Style.STYLE_2
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = Nothing
        Me.Label85.Location = New System.Drawing.Point(455, 26)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(74, 13)
        Me.Label85.TabIndex = 10
        Me.Label85.Text = "Non Mechanical"
        Me.Label85.TextAlign = Nothing
        '
        'Label84
        '
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.ImageAlign = Nothing
        Me.Label84.Location = New System.Drawing.Point(8, 26)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(52, 13)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "Mechanical"
        Me.Label84.TextAlign = Nothing
        '
        'btnNonMechRequest
        '
        Me.btnNonMechRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNonMechRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonMechRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNonMechRequest.Appearance.Options.UseBackColor = True
        Me.btnNonMechRequest.Appearance.Options.UseFont = True
        Me.btnNonMechRequest.Appearance.Options.UseForeColor = True
        Me.btnNonMechRequest.DefaultButton = False
        Me.btnNonMechRequest.DmsDataControl = Nothing
        Me.btnNonMechRequest.Enabled = False
        Me.btnNonMechRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonMechRequest.Location = New System.Drawing.Point(787, 38)
        Me.btnNonMechRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNonMechRequest.Name = "btnNonMechRequest"
        Me.btnNonMechRequest.Size = New System.Drawing.Size(75, 23)
        Me.btnNonMechRequest.TabIndex = 8
        Me.btnNonMechRequest.Text = "Request"
        Me.btnNonMechRequest.UseVisualStyleBackColor = False
        '
        'txtEstPrepCost
        '
        Me.txtEstPrepCost.AIPrompt = ""
        Me.txtEstPrepCost.Amc = 102
        Me.txtEstPrepCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstPrepCost.Appearance.Options.UseFont = True
        Me.txtEstPrepCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEstPrepCost.DmsDataControl = Nothing
        Me.txtEstPrepCost.Enabled = False
        Me.txtEstPrepCost.HintText = ""
        Me.txtEstPrepCost.IsModified = False
        Me.txtEstPrepCost.IsSage = False
        Me.txtEstPrepCost.Location = New System.Drawing.Point(565, 139)
        Me.txtEstPrepCost.MultiLine = False
        Me.txtEstPrepCost.MultiLineSeperator = "ü"
        Me.txtEstPrepCost.Name = "txtEstPrepCost"
        Me.txtEstPrepCost.Password = False
        Me.txtEstPrepCost.ReadOnly = False
        Me.txtEstPrepCost.RecordName = "Vehicle"
        Me.txtEstPrepCost.SelectionStart = 0
        Me.txtEstPrepCost.Size = New System.Drawing.Size(112, 24)
        Me.txtEstPrepCost.Svmc = 0
        Me.txtEstPrepCost.TabIndex = 10
        Me.txtEstPrepCost.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtEstPrepCost.Vmc = 0
        Me.txtEstPrepCost.WordWrap = False
        '
        'tableMechRequirements
        '
        Me.tableMechRequirements.AllowManualSort = False
        Me.tableMechRequirements.AllowMultiSelect = False
        Me.tableMechRequirements.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableMechRequirements.Appearance.Options.UseFont = True
        Me.tableMechRequirements.Backcolor = System.Drawing.Color.Empty
        Me.tableMechRequirements.CacheResults = False
        Me.tableMechRequirements.Checked = False
        Me.tableMechRequirements.Cols = 0
        Me.tableMechRequirements.ColumnAutoSize = True
        Me.tableMechRequirements.DmsDataControl = Nothing
        Me.tableMechRequirements.Location = New System.Drawing.Point(8, 44)
        Me.tableMechRequirements.Name = "tableMechRequirements"
        Me.tableMechRequirements.NoRefresh = False
        Me.tableMechRequirements.Size = New System.Drawing.Size(350, 89)
        Me.tableMechRequirements.TabIndex = 0
        Me.tableMechRequirements.TableStyle = DorleVo.DmsTable.Style.STYLE_2
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(455, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Total Est. Prep Cost"
        Me.Label11.TextAlign = Nothing
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Controls.Add(Me.tableJobs)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 68)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(722, 96)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.Text = "Job's in Progress"
        '
        'tableJobs
        '
        Me.tableJobs.AllowManualSort = False
        Me.tableJobs.AllowMultiSelect = False
        Me.tableJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableJobs.Appearance.Options.UseFont = True
        Me.tableJobs.Backcolor = System.Drawing.Color.Empty
        Me.tableJobs.CacheResults = False
        Me.tableJobs.Checked = False
        Me.tableJobs.Cols = 0
        Me.tableJobs.ColumnAutoSize = True
        Me.tableJobs.DmsDataControl = Nothing
        Me.tableJobs.Location = New System.Drawing.Point(6, 21)
        Me.tableJobs.Name = "tableJobs"
        Me.tableJobs.NoRefresh = False
        Me.tableJobs.Size = New System.Drawing.Size(711, 71)
        Me.tableJobs.TabIndex = 0
        Me.tableJobs.TableStyle = DorleVo.DmsTable.Style.STYLE_2
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(13, 36)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 13)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "Costs to Assign?"
        Me.Label63.TextAlign = Nothing
        '
        'btnCreateJob
        '
        Me.btnCreateJob.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateJob.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreateJob.Appearance.Options.UseBackColor = True
        Me.btnCreateJob.Appearance.Options.UseFont = True
        Me.btnCreateJob.Appearance.Options.UseForeColor = True
        Me.btnCreateJob.DefaultButton = False
        Me.btnCreateJob.DmsDataControl = Nothing
        Me.btnCreateJob.Enabled = False
        Me.btnCreateJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateJob.Location = New System.Drawing.Point(333, 32)
        Me.btnCreateJob.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateJob.Name = "btnCreateJob"
        Me.btnCreateJob.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateJob.TabIndex = 24
        Me.btnCreateJob.Text = "Create Job"
        Me.btnCreateJob.UseVisualStyleBackColor = False
        '
        'btnAssignCosts
        '
        Me.btnAssignCosts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAssignCosts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssignCosts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAssignCosts.Appearance.Options.UseBackColor = True
        Me.btnAssignCosts.Appearance.Options.UseFont = True
        Me.btnAssignCosts.Appearance.Options.UseForeColor = True
        Me.btnAssignCosts.DefaultButton = False
        Me.btnAssignCosts.DmsDataControl = Nothing
        Me.btnAssignCosts.Enabled = False
        Me.btnAssignCosts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssignCosts.Location = New System.Drawing.Point(237, 32)
        Me.btnAssignCosts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAssignCosts.Name = "btnAssignCosts"
        Me.btnAssignCosts.Size = New System.Drawing.Size(75, 23)
        Me.btnAssignCosts.TabIndex = 23
        Me.btnAssignCosts.Text = "Assign"
        Me.btnAssignCosts.UseVisualStyleBackColor = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 95
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "0"
        Me.DmsLookup2.Description = New String() {"Yes", "No"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Vehicle"
        Me.DmsLookup2.Enabled = False
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(125, 32)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(96, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 22
        Me.DmsLookup2.Value = New String() {"1", "0"}
        Me.DmsLookup2.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(419, 170)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(310, 23)
        Me.DmsButton1.TabIndex = 31
        Me.DmsButton1.Text = "View Full Stock Record"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmPDIPrepvehiclestatus
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1918, 260)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.btnCreateSubContract)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.btnCreateJob)
        Me.Controls.Add(Me.btnAssignCosts)
        Me.Controls.Add(Me.DmsLookup2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPDIPrepvehiclestatus.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPDIPrepvehiclestatus.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPDIPrepvehiclestatus"
        Me.Text = "frmPDIPrepvehiclestatus [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.btnAssignCosts, 0)
        Me.Controls.SetChildIndex(Me.btnCreateJob, 0)
        Me.Controls.SetChildIndex(Me.Label63, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.Controls.SetChildIndex(Me.GroupBox8, 0)
        Me.Controls.SetChildIndex(Me.btnCreateSubContract, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents btnCreateSubContract As DorleVo.DmsButton
    Friend WithEvents GroupBox8 As DorleVo.DmsGroupControl
    Friend WithEvents frmMotUpdate As DorleVo.DmsButton
    Friend WithEvents DmsTextBox63 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox62 As DorleVo.DmsTextBox
    Friend WithEvents Label98 As DorleVo.DmsLabel
    Friend WithEvents Label97 As DorleVo.DmsLabel
    Friend WithEvents GroupBox6 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents btnNonMechComplete As DorleVo.DmsButton
    Friend WithEvents btnAddMech As DorleVo.DmsButton
    Friend WithEvents tableNonMechPrep As DorleVo.DmsTable
    Friend WithEvents Label85 As DorleVo.DmsLabel
    Friend WithEvents Label84 As DorleVo.DmsLabel
    Friend WithEvents btnNonMechRequest As DorleVo.DmsButton
    Friend WithEvents txtEstPrepCost As DorleVo.DmsTextBox
    Friend WithEvents tableMechRequirements As DorleVo.DmsTable
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents tableJobs As DorleVo.DmsTable
    Friend WithEvents Label63 As DorleVo.DmsLabel
    Friend WithEvents btnCreateJob As DorleVo.DmsButton
    Friend WithEvents btnAssignCosts As DorleVo.DmsButton
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
