<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalCode
    Inherits DorleVo.frmDmsBase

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

    Friend WithEvents TabControl1 As NavTabControl
    Friend WithEvents tabShortcuts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabBuild As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSelectShortcut As DorleVo.DmsButton
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents txtBranch As DorleVo.DmsLookup
    Friend WithEvents txtDepartment As DorleVo.DmsLookup
    Friend WithEvents txtType As DorleVo.DmsLookup
    Friend WithEvents tabNom As DorleVo.DmsTable
    Friend WithEvents labNomDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomCode As DorleVo.DmsTextBox
    Friend WithEvents tblShortCuts As DorleVo.DmsReport
    Friend WithEvents btnAdvanced As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim clsDms1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalCode))
        Me.TabControl1 = New NavTabControl()
        Me.tabShortcuts = New DevExpress.XtraTab.XtraTabPage()
        Me.tblShortCuts = New DorleVo.DmsReport()
        Me.btnSelectShortcut = New DorleVo.DmsButton()
        Me.tabBuild = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAdvanced = New DorleVo.DmsButton()
        Me.labNomDesc = New DevExpress.XtraEditors.LabelControl()
        Me.tabNom = New DorleVo.DmsTable()
        Me.txtNomCode = New DorleVo.DmsTextBox()
        Me.txtType = New DorleVo.DmsLookup()
        Me.txtDepartment = New DorleVo.DmsLookup()
        Me.txtBranch = New DorleVo.DmsLookup()
        Me.btnOk = New DorleVo.DmsButton()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabShortcuts.SuspendLayout()
        Me.tabBuild.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 299)
        Me.StatusBar1.Size = New System.Drawing.Size(417, 8)
        Me.StatusBar1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        '
        '
        '
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabShortcuts
        Me.TabControl1.Size = New System.Drawing.Size(413, 334)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabShortcuts, Me.tabBuild})
        '
        'tabShortcuts
        '
        Me.tabShortcuts.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabShortcuts.Appearance.PageClient.Options.UseBackColor = True
        Me.tabShortcuts.Controls.Add(Me.tblShortCuts)
        Me.tabShortcuts.Controls.Add(Me.btnSelectShortcut)
        Me.tabShortcuts.Name = "tabShortcuts"
        Me.tabShortcuts.Size = New System.Drawing.Size(409, 293)
        Me.tabShortcuts.Text = "Short Cuts"
        '
        'tblShortCuts
        '
        Me.tblShortCuts.AllowColumnMove = True
        Me.tblShortCuts.AllowSort = True
        Me.tblShortCuts.AllowUpdate = False
        Me.tblShortCuts.AllowUpdateOnBlur = False
        Me.tblShortCuts.AlternatingRows = False
        Me.tblShortCuts.AutoFilter = True
        Me.tblShortCuts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblShortCuts.CacheResults = False
        Me.tblShortCuts.CaptionHeight = 17
        Me.tblShortCuts.CollapseColor = System.Drawing.Color.Black
        Me.tblShortCuts.ComboBoxSource = Nothing
        Me.tblShortCuts.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblShortCuts.DataMember = ""
        Me.tblShortCuts.DataSource = Nothing
        Me.tblShortCuts.DataView = Nothing
        Me.tblShortCuts.DisableDefaultRightClick = False
        clsDms1.NoEvents = False
        clsDms1.OperatingSilent = False
        clsDms1.SessionId = Nothing
        Me.tblShortCuts.DmsDataControl = clsDms1
        Me.tblShortCuts.ExpandColor = System.Drawing.Color.Black
        Me.tblShortCuts.ExportInProgress = False
        Me.tblShortCuts.FetchRowStyles = True
        Me.tblShortCuts.FilterBar = False
        Me.tblShortCuts.GroupBar = False
        Me.tblShortCuts.GroupByCaption = "Drag a column header here to group by that column"
        Me.tblShortCuts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.tblShortCuts.Heading = "Report"
        Me.tblShortCuts.Location = New System.Drawing.Point(8, 9)
        Me.tblShortCuts.LookupDataSource = Nothing
        Me.tblShortCuts.MainViewStyle = DorleVo.DmsReport.ViewStyles.[Grid]
        Me.tblShortCuts.MarqueeStyle = Nothing
        Me.tblShortCuts.MultiSelect = False
        Me.tblShortCuts.Name = "tblShortCuts"
        Me.tblShortCuts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblShortCuts.ScrollTrack = False
        Me.tblShortCuts.ShowSelectedCell = True
        Me.tblShortCuts.Size = New System.Drawing.Size(368, 215)
        Me.tblShortCuts.SourceDataView = Nothing
        Me.tblShortCuts.TabIndex = 2
        Me.tblShortCuts.ToolTipController = Nothing
        Me.tblShortCuts.WrapCellPointer = True
        '
        'btnSelectShortcut
        '
        Me.btnSelectShortcut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectShortcut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectShortcut.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSelectShortcut.Appearance.Options.UseBackColor = True
        Me.btnSelectShortcut.Appearance.Options.UseForeColor = True
        Me.btnSelectShortcut.DefaultButton = False
        Me.btnSelectShortcut.DmsDataControl = Nothing
        Me.btnSelectShortcut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectShortcut.Location = New System.Drawing.Point(328, 231)
        Me.btnSelectShortcut.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSelectShortcut.Name = "btnSelectShortcut"
        Me.btnSelectShortcut.Size = New System.Drawing.Size(75, 25)
        Me.btnSelectShortcut.TabIndex = 1
        Me.btnSelectShortcut.Text = "&Cancel"
        Me.btnSelectShortcut.UseVisualStyleBackColor = False
        '
        'tabBuild
        '
        Me.tabBuild.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabBuild.Appearance.PageClient.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.tabBuild.Appearance.PageClient.Options.UseBackColor = True
        Me.tabBuild.Appearance.PageClient.Options.UseForeColor = True
        Me.tabBuild.Controls.Add(Me.btnAdvanced)
        Me.tabBuild.Controls.Add(Me.labNomDesc)
        Me.tabBuild.Controls.Add(Me.tabNom)
        Me.tabBuild.Controls.Add(Me.txtNomCode)
        Me.tabBuild.Controls.Add(Me.txtType)
        Me.tabBuild.Controls.Add(Me.txtDepartment)
        Me.tabBuild.Controls.Add(Me.txtBranch)
        Me.tabBuild.Controls.Add(Me.btnOk)
        Me.tabBuild.Controls.Add(Me.Label4)
        Me.tabBuild.Controls.Add(Me.Label3)
        Me.tabBuild.Controls.Add(Me.Label2)
        Me.tabBuild.Controls.Add(Me.Label1)
        Me.tabBuild.Name = "tabBuild"
        Me.tabBuild.Size = New System.Drawing.Size(390, 265)
        Me.tabBuild.Text = "Build Nominal Code"
        '
        'btnAdvanced
        '
        Me.btnAdvanced.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdvanced.Appearance.Options.UseBackColor = True
        Me.btnAdvanced.Appearance.Options.UseForeColor = True
        Me.btnAdvanced.DefaultButton = False
        Me.btnAdvanced.DmsDataControl = Nothing
        Me.btnAdvanced.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdvanced.Location = New System.Drawing.Point(288, 112)
        Me.btnAdvanced.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.Size = New System.Drawing.Size(75, 25)
        Me.btnAdvanced.TabIndex = 17
        Me.btnAdvanced.Text = "Advanced"
        Me.btnAdvanced.UseVisualStyleBackColor = False
        Me.btnAdvanced.Visible = False
        '
        'labNomDesc
        '
        Me.labNomDesc.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labNomDesc.Appearance.Options.UseForeColor = True
        Me.labNomDesc.Location = New System.Drawing.Point(176, 112)
        Me.labNomDesc.Name = "labNomDesc"
        Me.labNomDesc.Size = New System.Drawing.Size(0, 13)
        Me.labNomDesc.TabIndex = 16
        '
        'tabNom
        '
        Me.tabNom.AllowManualSort = False
        Me.tabNom.AllowMultiSelect = False
        Me.tabNom.Backcolor = System.Drawing.Color.Empty
        Me.tabNom.CacheResults = False
        Me.tabNom.Checked = False
        Me.tabNom.Cols = 0
        Me.tabNom.ColumnAutoSize = True
        Me.tabNom.DmsDataControl = Nothing
        Me.tabNom.Location = New System.Drawing.Point(8, 146)
        Me.tabNom.Name = "tabNom"
        Me.tabNom.NoRefresh = False
        Me.tabNom.Size = New System.Drawing.Size(288, 87)
        Me.tabNom.TabIndex = 15
        Me.tabNom.TableStyle = DorleVo.DmsTable.Style.Banded
        Me.tabNom.Visible = False
        '
        'txtNomCode
        '
        Me.txtNomCode.AIPrompt = ""
        Me.txtNomCode.Amc = 4
        Me.txtNomCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomCode.Appearance.Options.UseFont = True
        Me.txtNomCode.DmsDataControl = Nothing
        Me.txtNomCode.HintText = ""
        Me.txtNomCode.IsModified = False
        Me.txtNomCode.IsSage = False
        Me.txtNomCode.Location = New System.Drawing.Point(112, 112)
        Me.txtNomCode.MultiLine = False
        Me.txtNomCode.MultiLineSeperator = "ü"
        Me.txtNomCode.Name = "txtNomCode"
        Me.txtNomCode.Padding = New System.Windows.Forms.Padding(1)
        Me.txtNomCode.Password = False
        Me.txtNomCode.ReadOnly = False
        Me.txtNomCode.RecordName = "NomCode"
        Me.txtNomCode.SelectionStart = 0
        Me.txtNomCode.Size = New System.Drawing.Size(56, 26)
        Me.txtNomCode.Svmc = 0
        Me.txtNomCode.TabIndex = 14
        Me.txtNomCode.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtNomCode.Vmc = 0
        Me.txtNomCode.WordWrap = False
        '
        'txtType
        '
        Me.txtType.AllowCreate = False
        Me.txtType.Amc = 3
        Me.txtType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Appearance.Options.UseFont = True
        Me.txtType.CacheResults = False
        Me.txtType.DefaultValue = Nothing
        Me.txtType.Description = Nothing
        Me.txtType.DmsDataControl = Nothing
        Me.txtType.DmsRecordName = "NomCode"
        Me.txtType.IsCompany = False
        Me.txtType.Location = New System.Drawing.Point(112, 78)
        Me.txtType.LookupAmc = "0"
        Me.txtType.LookupData = ""
        Me.txtType.LookupFileName = "PROFILE.TABLES"
        Me.txtType.LookupItemName = Nothing
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(264, 25)
        Me.txtType.Svmc = 0
        Me.txtType.TabIndex = 13
        Me.txtType.Value = Nothing
        Me.txtType.Vmc = 0
        '
        'txtDepartment
        '
        Me.txtDepartment.AllowCreate = False
        Me.txtDepartment.Amc = 2
        Me.txtDepartment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepartment.Appearance.Options.UseFont = True
        Me.txtDepartment.CacheResults = False
        Me.txtDepartment.DefaultValue = Nothing
        Me.txtDepartment.Description = Nothing
        Me.txtDepartment.DmsDataControl = Nothing
        Me.txtDepartment.DmsRecordName = "NomCode"
        Me.txtDepartment.IsCompany = False
        Me.txtDepartment.Location = New System.Drawing.Point(112, 43)
        Me.txtDepartment.LookupAmc = "0"
        Me.txtDepartment.LookupData = ""
        Me.txtDepartment.LookupFileName = "PROFILE.TABLES"
        Me.txtDepartment.LookupItemName = Nothing
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(264, 26)
        Me.txtDepartment.Svmc = 0
        Me.txtDepartment.TabIndex = 12
        Me.txtDepartment.Value = Nothing
        Me.txtDepartment.Vmc = 0
        '
        'txtBranch
        '
        Me.txtBranch.AllowCreate = False
        Me.txtBranch.Amc = 1
        Me.txtBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranch.Appearance.Options.UseFont = True
        Me.txtBranch.CacheResults = False
        Me.txtBranch.DefaultValue = Nothing
        Me.txtBranch.Description = Nothing
        Me.txtBranch.DmsDataControl = Nothing
        Me.txtBranch.DmsRecordName = "NomCode"
        Me.txtBranch.IsCompany = False
        Me.txtBranch.Location = New System.Drawing.Point(112, 9)
        Me.txtBranch.LookupAmc = "0"
        Me.txtBranch.LookupData = ""
        Me.txtBranch.LookupFileName = "PROFILE.TABLES"
        Me.txtBranch.LookupItemName = Nothing
        Me.txtBranch.Name = "txtBranch"
        Me.txtBranch.Size = New System.Drawing.Size(264, 25)
        Me.txtBranch.Svmc = 0
        Me.txtBranch.TabIndex = 11
        Me.txtBranch.Value = Nothing
        Me.txtBranch.Vmc = 0
        '
        'btnOk
        '
        Me.btnOk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOk.Appearance.Options.UseBackColor = True
        Me.btnOk.Appearance.Options.UseBorderColor = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnOk.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnOk.AppearanceHovered.Options.UseBackColor = True
        Me.btnOk.AppearanceHovered.Options.UseForeColor = True
        Me.btnOk.DefaultButton = True
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(304, 198)
        Me.btnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 25)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Appearance.Options.UseForeColor = True
        Me.Label4.Location = New System.Drawing.Point(8, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Code"
        '
        'Label3
        '
        Me.Label3.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Appearance.Options.UseForeColor = True
        Me.Label3.Location = New System.Drawing.Point(8, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Type"
        '
        'Label2
        '
        Me.Label2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Appearance.Options.UseForeColor = True
        Me.Label2.Location = New System.Drawing.Point(8, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Department"
        '
        'Label1
        '
        Me.Label1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Appearance.Options.UseForeColor = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Branch"
        '
        'frmNominalCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(417, 307)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmNominalCode.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmNominalCode"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabShortcuts.ResumeLayout(False)
        Me.tabBuild.ResumeLayout(False)
        Me.tabBuild.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
