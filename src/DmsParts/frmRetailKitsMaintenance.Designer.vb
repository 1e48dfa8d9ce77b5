<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailKitsMaintenance
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabSearch As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabEdit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rptParts As DorleVo.DmsReport
    Friend WithEvents btnAddPart As DorleVo.DmsButton
    Friend WithEvents btnPrintKit As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup5 As DorleVo.DmsLookup
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents txtSubCategory As DorleVo.DmsLookup
    Friend WithEvents txtCategory As DorleVo.DmsLookup
    Friend WithEvents txtDepartment As DorleVo.DmsLookup
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRetailKitsMaintenance))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSearch = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEdit = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.txtSubCategory = New DorleVo.DmsLookup()
        Me.txtCategory = New DorleVo.DmsLookup()
        Me.txtDepartment = New DorleVo.DmsLookup()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.btnPrintKit = New DorleVo.DmsButton()
        Me.btnAddPart = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rptParts = New DorleVo.DmsReport()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabControl1.SuspendLayout()
        Me.tabEdit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 710)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.tabSearch)
        Me.TabControl1.TabPages.Add(Me.tabEdit)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1000, 696)
        Me.TabControl1.TabIndex = 1
        '
        'tabSearch
        '
        Me.tabSearch.Location = New System.Drawing.Point(4, 22)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Size = New System.Drawing.Size(992, 670)
        Me.tabSearch.TabIndex = 0
        Me.tabSearch.Text = "Search"
        '
        'tabEdit
        '
        Me.tabEdit.Controls.Add(Me.DmsLookup5)
        Me.tabEdit.Controls.Add(Me.Label10)
        Me.tabEdit.Controls.Add(Me.DmsLookup4)
        Me.tabEdit.Controls.Add(Me.DmsTextBox5)
        Me.tabEdit.Controls.Add(Me.txtSubCategory)
        Me.tabEdit.Controls.Add(Me.txtCategory)
        Me.tabEdit.Controls.Add(Me.txtDepartment)
        Me.tabEdit.Controls.Add(Me.Label9)
        Me.tabEdit.Controls.Add(Me.Label8)
        Me.tabEdit.Controls.Add(Me.Label7)
        Me.tabEdit.Controls.Add(Me.Label6)
        Me.tabEdit.Controls.Add(Me.Label5)
        Me.tabEdit.Controls.Add(Me.DmsTextBox4)
        Me.tabEdit.Controls.Add(Me.Label4)
        Me.tabEdit.Controls.Add(Me.btnPrintKit)
        Me.tabEdit.Controls.Add(Me.btnAddPart)
        Me.tabEdit.Controls.Add(Me.GroupBox1)
        Me.tabEdit.Controls.Add(Me.btnSave)
        Me.tabEdit.Controls.Add(Me.DmsTextBox3)
        Me.tabEdit.Controls.Add(Me.Label3)
        Me.tabEdit.Controls.Add(Me.DmsTextBox2)
        Me.tabEdit.Controls.Add(Me.Label2)
        Me.tabEdit.Controls.Add(Me.DmsTextBox1)
        Me.tabEdit.Controls.Add(Me.Label1)
        Me.tabEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabEdit.Name = "tabEdit"
        Me.tabEdit.Size = New System.Drawing.Size(992, 670)
        Me.tabEdit.TabIndex = 1
        Me.tabEdit.Text = "Update"
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = True
        Me.DmsLookup5.Amc = 34
        Me.DmsLookup5.DefaultValue = "1"
        Me.DmsLookup5.Description = Nothing
        Me.DmsLookup5.DmsRecordName = "Kit"
        Me.DmsLookup5.Location = New System.Drawing.Point(96, 192)
        Me.DmsLookup5.LookupAmc = "1"
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = "RETAIL.SUPPLIERS"
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(304, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 35
        Me.DmsLookup5.Value = Nothing
        Me.DmsLookup5.Vmc = 0
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(16, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Supplier"
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 32
        Me.DmsLookup4.DefaultValue = "1"
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsRecordName = "Kit"
        Me.DmsLookup4.Location = New System.Drawing.Point(96, 352)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupFileName = "PARAMETERS"
        Me.DmsLookup4.LookupItemName = "VAT.RATES"
        Me.DmsLookup4.IsCompany = True
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 33
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 31
        Me.DmsTextBox5.Location = New System.Drawing.Point(96, 320)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Kit"
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 32
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Money
        Me.DmsTextBox5.Vmc = 0
        '
        'txtSubCategory
        '
        Me.txtSubCategory.AllowCreate = True
        Me.txtSubCategory.Amc = 30
        Me.txtSubCategory.DefaultValue = "1"
        Me.txtSubCategory.Description = Nothing
        Me.txtSubCategory.DmsRecordName = "Kit"
        Me.txtSubCategory.Location = New System.Drawing.Point(96, 288)
        Me.txtSubCategory.LookupAmc = "1"
        Me.txtSubCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtSubCategory.LookupItemName = ""
        Me.txtSubCategory.Name = "txtSubCategory"
        Me.txtSubCategory.Size = New System.Drawing.Size(304, 24)
        Me.txtSubCategory.Svmc = 0
        Me.txtSubCategory.TabIndex = 31
        Me.txtSubCategory.Value = Nothing
        Me.txtSubCategory.Vmc = 0
        '
        'txtCategory
        '
        Me.txtCategory.AllowCreate = True
        Me.txtCategory.Amc = 29
        Me.txtCategory.DefaultValue = "1"
        Me.txtCategory.Description = Nothing
        Me.txtCategory.DmsRecordName = "Kit"
        Me.txtCategory.Location = New System.Drawing.Point(96, 256)
        Me.txtCategory.LookupAmc = "1"
        Me.txtCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtCategory.LookupItemName = ""
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(304, 24)
        Me.txtCategory.Svmc = 0
        Me.txtCategory.TabIndex = 30
        Me.txtCategory.Value = Nothing
        Me.txtCategory.Vmc = 0
        '
        'txtDepartment
        '
        Me.txtDepartment.AllowCreate = True
        Me.txtDepartment.Amc = 28
        Me.txtDepartment.DefaultValue = "1"
        Me.txtDepartment.Description = Nothing
        Me.txtDepartment.DmsRecordName = "Kit"
        Me.txtDepartment.Location = New System.Drawing.Point(96, 224)
        Me.txtDepartment.LookupAmc = "1"
        Me.txtDepartment.LookupFileName = "PROFILE.TABLES"
        Me.txtDepartment.LookupItemName = "RETAIL.DEPARTMENTS"
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(304, 24)
        Me.txtDepartment.Svmc = 0
        Me.txtDepartment.TabIndex = 29
        Me.txtDepartment.Value = Nothing
        Me.txtDepartment.Vmc = 0
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(16, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "VAT Code"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(16, 320)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 32)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Retail Price (inc VAT)"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(16, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Sub Category"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Category"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Department"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 27
        Me.DmsTextBox4.Location = New System.Drawing.Point(96, 160)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Kit"
        Me.DmsTextBox4.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 23
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(16, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Product Code "
        '
        'btnPrintKit
        '
        Me.btnPrintKit.BackColor = System.Drawing.Color.MediumBlue
        Me.btnPrintKit.DefaultButton = False
        Me.btnPrintKit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintKit.ForeColor = System.Drawing.Color.White
        Me.btnPrintKit.Location = New System.Drawing.Point(896, 8)
        Me.btnPrintKit.Name = "btnPrintKit"
        Me.btnPrintKit.TabIndex = 21
        Me.btnPrintKit.Text = "Print"
        Me.btnPrintKit.Visible = False
        '
        'btnAddPart
        '
        Me.btnAddPart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddPart.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAddPart.DefaultButton = False
        Me.btnAddPart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPart.ForeColor = System.Drawing.Color.White
        Me.btnAddPart.Location = New System.Drawing.Point(888, 584)
        Me.btnAddPart.Name = "btnAddPart"
        Me.btnAddPart.TabIndex = 8
        Me.btnAddPart.Text = "Add"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rptParts)
        Me.GroupBox1.Location = New System.Drawing.Point(496, 408)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 160)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parts"
        '
        'rptParts
        '
        Me.rptParts.AllowUpdate = False
        Me.rptParts.AllowUpdateOnBlur = False
        Me.rptParts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptParts.CaptionHeight = 17
        Me.rptParts.CollapseColor = System.Drawing.Color.Black
        Me.rptParts.ExpandColor = System.Drawing.Color.Black
        Me.rptParts.FetchRowStyles = True
        Me.rptParts.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptParts.Heading = "Report"
        Me.rptParts.Location = New System.Drawing.Point(8, 16)
        Me.rptParts.Name = "rptParts"
        Me.rptParts.Size = New System.Drawing.Size(456, 136)
        Me.rptParts.SourceDataView = Nothing
        Me.rptParts.TabIndex = 0
        Me.rptParts.Text = "DmsReport1"
        Me.rptParts.WrapCellPointer = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(904, 640)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Close"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 10
        Me.DmsTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox3.Location = New System.Drawing.Point(96, 80)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Kit"
        Me.DmsTextBox3.Size = New System.Drawing.Size(872, 64)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Comments"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 9
        Me.DmsTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox2.Location = New System.Drawing.Point(96, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Kit"
        Me.DmsTextBox2.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 8)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Kit"
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kit No"
        '
        'frmRetailKitsMaintenance
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRetailKitsMaintenance"
        Me.Text = "Parts Kits Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabEdit.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
