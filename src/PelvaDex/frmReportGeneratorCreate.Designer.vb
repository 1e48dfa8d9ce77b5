<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportGeneratorCreate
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

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabBasic As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabFields As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSpMoveDown As DorleVo.DmsButton
    Friend WithEvents btnSpMoveUp As DorleVo.DmsButton
    Friend WithEvents btnSpRemoveField As DorleVo.DmsButton
    Friend WithEvents btnSpAddField As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents tblSpSelectedFields As DorleVo.DmsTable
    Friend WithEvents tblSpAvailableFields As DorleVo.DmsTable
    Friend WithEvents tabSelection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents tblSelectionAvailableFields As DorleVo.DmsTable
    Friend WithEvents tblReportSelection As DorleVo.DmsTable
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportGeneratorCreate))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabBasic = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabFields = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSpMoveDown = New DorleVo.DmsButton()
        Me.btnSpMoveUp = New DorleVo.DmsButton()
        Me.btnSpRemoveField = New DorleVo.DmsButton()
        Me.btnSpAddField = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.tblSpSelectedFields = New DorleVo.DmsTable()
        Me.tblSpAvailableFields = New DorleVo.DmsTable()
        Me.tabSelection = New DevExpress.XtraTab.XtraTabPage()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.tblReportSelection = New DorleVo.DmsTable()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tblSelectionAvailableFields = New DorleVo.DmsTable()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabBasic.SuspendLayout()
        Me.tabFields.SuspendLayout()
        Me.tabSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnClose, Me.btnSave})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 95)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 1
        Me.btnSave.LargeImageIndex = 6
        Me.btnSave.Name = "btnSave"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.tabBasic)
        Me.TabControl1.TabPages.Add(Me.tabFields)
        Me.TabControl1.TabPages.Add(Me.tabSelection)
        Me.TabControl1.Location = New System.Drawing.Point(8, 104)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1000, 600)
        Me.TabControl1.TabIndex = 2
        '
        'tabBasic
        '
        Me.tabBasic.Controls.Add(Me.DmsLookup1)
        Me.tabBasic.Controls.Add(Me.DmsTextBox2)
        Me.tabBasic.Controls.Add(Me.DmsTextBox1)
        Me.tabBasic.Controls.Add(Me.Label3)
        Me.tabBasic.Controls.Add(Me.Label2)
        Me.tabBasic.Controls.Add(Me.Label1)
        Me.tabBasic.Location = New System.Drawing.Point(4, 22)
        Me.tabBasic.Name = "tabBasic"
        Me.tabBasic.Size = New System.Drawing.Size(992, 574)
        Me.tabBasic.TabIndex = 0
        Me.tabBasic.Text = "Basic Details"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 3
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Report"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 192)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "TEXT"
        Me.DmsLookup1.LookupItemName = "REPORT.FILES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(376, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 56)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Report"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(464, 120)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(24, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "File to Report On"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'tabFields
        '
        Me.tabFields.Controls.Add(Me.btnSpMoveDown)
        Me.tabFields.Controls.Add(Me.btnSpMoveUp)
        Me.tabFields.Controls.Add(Me.btnSpRemoveField)
        Me.tabFields.Controls.Add(Me.btnSpAddField)
        Me.tabFields.Controls.Add(Me.Label4)
        Me.tabFields.Controls.Add(Me.Label5)
        Me.tabFields.Controls.Add(Me.tblSpSelectedFields)
        Me.tabFields.Controls.Add(Me.tblSpAvailableFields)
        Me.tabFields.Location = New System.Drawing.Point(4, 22)
        Me.tabFields.Name = "tabFields"
        Me.tabFields.Size = New System.Drawing.Size(992, 574)
        Me.tabFields.TabIndex = 1
        Me.tabFields.Text = "Fields to Display"
        '
        'btnSpMoveDown
        '
        Me.btnSpMoveDown.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSpMoveDown.DefaultButton = False
        Me.btnSpMoveDown.Enabled = False
        Me.btnSpMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpMoveDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpMoveDown.ForeColor = System.Drawing.Color.White
        Me.btnSpMoveDown.Location = New System.Drawing.Point(560, 120)
        Me.btnSpMoveDown.Name = "btnSpMoveDown"
        Me.btnSpMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnSpMoveDown.TabIndex = 7
        Me.btnSpMoveDown.Text = "Move Down"
        Me.btnSpMoveDown.UseVisualStyleBackColor = False
        '
        'btnSpMoveUp
        '
        Me.btnSpMoveUp.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSpMoveUp.DefaultButton = False
        Me.btnSpMoveUp.Enabled = False
        Me.btnSpMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpMoveUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpMoveUp.ForeColor = System.Drawing.Color.White
        Me.btnSpMoveUp.Location = New System.Drawing.Point(560, 80)
        Me.btnSpMoveUp.Name = "btnSpMoveUp"
        Me.btnSpMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnSpMoveUp.TabIndex = 6
        Me.btnSpMoveUp.Text = "Move Up"
        Me.btnSpMoveUp.UseVisualStyleBackColor = False
        '
        'btnSpRemoveField
        '
        Me.btnSpRemoveField.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSpRemoveField.DefaultButton = False
        Me.btnSpRemoveField.Enabled = False
        Me.btnSpRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpRemoveField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpRemoveField.ForeColor = System.Drawing.Color.White
        Me.btnSpRemoveField.Location = New System.Drawing.Point(232, 128)
        Me.btnSpRemoveField.Name = "btnSpRemoveField"
        Me.btnSpRemoveField.Size = New System.Drawing.Size(75, 23)
        Me.btnSpRemoveField.TabIndex = 5
        Me.btnSpRemoveField.Text = "<<<"
        Me.btnSpRemoveField.UseVisualStyleBackColor = False
        '
        'btnSpAddField
        '
        Me.btnSpAddField.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSpAddField.DefaultButton = False
        Me.btnSpAddField.Enabled = False
        Me.btnSpAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpAddField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpAddField.ForeColor = System.Drawing.Color.White
        Me.btnSpAddField.Location = New System.Drawing.Point(232, 88)
        Me.btnSpAddField.Name = "btnSpAddField"
        Me.btnSpAddField.Size = New System.Drawing.Size(75, 23)
        Me.btnSpAddField.TabIndex = 4
        Me.btnSpAddField.Text = ">>>"
        Me.btnSpAddField.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(352, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Selected Fields"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 23)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Available Fields"
        '
        'tblSpSelectedFields
        '
        Me.tblSpSelectedFields.AllowManualSort = False
        Me.tblSpSelectedFields.AllowMultiSelect = False
        Me.tblSpSelectedFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSpSelectedFields.Checked = False
        Me.tblSpSelectedFields.Cols = 0
        Me.tblSpSelectedFields.ColumnAutoSize = True
        Me.tblSpSelectedFields.DmsDataControl = Nothing
        Me.tblSpSelectedFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSpSelectedFields.Location = New System.Drawing.Point(320, 56)
        Me.tblSpSelectedFields.Name = "tblSpSelectedFields"
        Me.tblSpSelectedFields.NoRefresh = False
        Me.tblSpSelectedFields.Size = New System.Drawing.Size(184, 504)
        Me.tblSpSelectedFields.TabIndex = 9
        Me.tblSpSelectedFields.TableStyle = DorleVo.DmsTable.Style.CheckBox
        '
        'tblSpAvailableFields
        '
        Me.tblSpAvailableFields.AllowManualSort = False
        Me.tblSpAvailableFields.AllowMultiSelect = False
        Me.tblSpAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSpAvailableFields.Checked = False
        Me.tblSpAvailableFields.Cols = 0
        Me.tblSpAvailableFields.ColumnAutoSize = True
        Me.tblSpAvailableFields.DmsDataControl = Nothing
        Me.tblSpAvailableFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSpAvailableFields.Location = New System.Drawing.Point(16, 48)
        Me.tblSpAvailableFields.Name = "tblSpAvailableFields"
        Me.tblSpAvailableFields.NoRefresh = False
        Me.tblSpAvailableFields.Size = New System.Drawing.Size(184, 512)
        Me.tblSpAvailableFields.TabIndex = 8
        Me.tblSpAvailableFields.TableStyle = DorleVo.DmsTable.Style.CheckBox
        '
        'tabSelection
        '
        Me.tabSelection.Controls.Add(Me.grpSelection)
        Me.tabSelection.Controls.Add(Me.tblReportSelection)
        Me.tabSelection.Controls.Add(Me.Label6)
        Me.tabSelection.Controls.Add(Me.tblSelectionAvailableFields)
        Me.tabSelection.Location = New System.Drawing.Point(4, 22)
        Me.tabSelection.Name = "tabSelection"
        Me.tabSelection.Size = New System.Drawing.Size(992, 574)
        Me.tabSelection.TabIndex = 2
        Me.tabSelection.Text = "Selection"
        '
        'grpSelection
        '
        Me.grpSelection.Location = New System.Drawing.Point(200, 40)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(776, 296)
        Me.grpSelection.TabIndex = 14
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Current Selection"
        '
        'tblReportSelection
        '
        Me.tblReportSelection.AllowManualSort = False
        Me.tblReportSelection.AllowMultiSelect = False
        Me.tblReportSelection.Backcolor = System.Drawing.Color.Empty
        Me.tblReportSelection.Checked = False
        Me.tblReportSelection.Cols = 0
        Me.tblReportSelection.ColumnAutoSize = True
        Me.tblReportSelection.DmsDataControl = Nothing
        Me.tblReportSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblReportSelection.Location = New System.Drawing.Point(200, 352)
        Me.tblReportSelection.Name = "tblReportSelection"
        Me.tblReportSelection.NoRefresh = False
        Me.tblReportSelection.Size = New System.Drawing.Size(776, 200)
        Me.tblReportSelection.TabIndex = 13
        Me.tblReportSelection.TableStyle = DorleVo.DmsTable.Style.CheckBox
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Available Fields"
        '
        'tblSelectionAvailableFields
        '
        Me.tblSelectionAvailableFields.AllowManualSort = False
        Me.tblSelectionAvailableFields.AllowMultiSelect = False
        Me.tblSelectionAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSelectionAvailableFields.Checked = False
        Me.tblSelectionAvailableFields.Cols = 0
        Me.tblSelectionAvailableFields.ColumnAutoSize = True
        Me.tblSelectionAvailableFields.DmsDataControl = Nothing
        Me.tblSelectionAvailableFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSelectionAvailableFields.Location = New System.Drawing.Point(8, 40)
        Me.tblSelectionAvailableFields.Name = "tblSelectionAvailableFields"
        Me.tblSelectionAvailableFields.NoRefresh = False
        Me.tblSelectionAvailableFields.Size = New System.Drawing.Size(184, 512)
        Me.tblSelectionAvailableFields.TabIndex = 11
        Me.tblSelectionAvailableFields.TableStyle = DorleVo.DmsTable.Style.CheckBox
        '
        'frmReportGeneratorCreate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmReportGeneratorCreate"
        Me.Text = "Create New Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabBasic.ResumeLayout(False)
        Me.tabFields.ResumeLayout(False)
        Me.tabSelection.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
