<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintStockList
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintStockList))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSpMoveDown = New DorleVo.DmsButton()
        Me.btnSpMoveUp = New DorleVo.DmsButton()
        Me.btnSpRemoveField = New DorleVo.DmsButton()
        Me.btnSpAddField = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tblSpSelectedFields = New DorleVo.DmsTable()
        Me.tblSpAvailableFields = New DorleVo.DmsTable()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSmMoveDown = New DorleVo.DmsButton()
        Me.btnSmMoveUp = New DorleVo.DmsButton()
        Me.btnSmRemoveField = New DorleVo.DmsButton()
        Me.btnSmAddField = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblSmSelectedFields = New DorleVo.DmsTable()
        Me.tblSmAvailableFields = New DorleVo.DmsTable()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnVaMoveDown = New DorleVo.DmsButton()
        Me.btnVaMoveUp = New DorleVo.DmsButton()
        Me.btnVaRemoveField = New DorleVo.DmsButton()
        Me.btnVaAddField = New DorleVo.DmsButton()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tblVaSelectedFields = New DorleVo.DmsTable()
        Me.tblVaAvailableFields = New DorleVo.DmsTable()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPxMoveDown = New DorleVo.DmsButton()
        Me.btnPxMoveUp = New DorleVo.DmsButton()
        Me.btnPxRemoveField = New DorleVo.DmsButton()
        Me.btnPxAddField = New DorleVo.DmsButton()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.tblPxSelectedFields = New DorleVo.DmsTable()
        Me.tblPxAvailableFields = New DorleVo.DmsTable()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 494)
        Me.StatusBar1.Size = New System.Drawing.Size(776, 24)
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
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(672, 472)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSpMoveDown)
        Me.TabPage1.Controls.Add(Me.btnSpMoveUp)
        Me.TabPage1.Controls.Add(Me.btnSpRemoveField)
        Me.TabPage1.Controls.Add(Me.btnSpAddField)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.tblSpSelectedFields)
        Me.TabPage1.Controls.Add(Me.tblSpAvailableFields)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(666, 444)
        Me.TabPage1.Text = "Sales Person"
        '
        'btnSpMoveDown
        '
        Me.btnSpMoveDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpMoveDown.Appearance.Options.UseFont = True
        Me.btnSpMoveDown.DefaultButton = False
        Me.btnSpMoveDown.Enabled = False
        Me.btnSpMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpMoveDown.Location = New System.Drawing.Point(560, 112)
        Me.btnSpMoveDown.Name = "btnSpMoveDown"
        Me.btnSpMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnSpMoveDown.TabIndex = 4
        Me.btnSpMoveDown.Text = "Move Down"
        Me.btnSpMoveDown.UseVisualStyleBackColor = False
        '
        'btnSpMoveUp
        '
        Me.btnSpMoveUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpMoveUp.Appearance.Options.UseFont = True
        Me.btnSpMoveUp.DefaultButton = False
        Me.btnSpMoveUp.Enabled = False
        Me.btnSpMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpMoveUp.Location = New System.Drawing.Point(560, 72)
        Me.btnSpMoveUp.Name = "btnSpMoveUp"
        Me.btnSpMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnSpMoveUp.TabIndex = 3
        Me.btnSpMoveUp.Text = "Move Up"
        Me.btnSpMoveUp.UseVisualStyleBackColor = False
        '
        'btnSpRemoveField
        '
        Me.btnSpRemoveField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpRemoveField.Appearance.Options.UseFont = True
        Me.btnSpRemoveField.DefaultButton = False
        Me.btnSpRemoveField.Enabled = False
        Me.btnSpRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpRemoveField.Location = New System.Drawing.Point(232, 120)
        Me.btnSpRemoveField.Name = "btnSpRemoveField"
        Me.btnSpRemoveField.Size = New System.Drawing.Size(75, 23)
        Me.btnSpRemoveField.TabIndex = 2
        Me.btnSpRemoveField.Text = "<<<"
        Me.btnSpRemoveField.UseVisualStyleBackColor = False
        '
        'btnSpAddField
        '
        Me.btnSpAddField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpAddField.Appearance.Options.UseFont = True
        Me.btnSpAddField.DefaultButton = False
        Me.btnSpAddField.Enabled = False
        Me.btnSpAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpAddField.Location = New System.Drawing.Point(232, 80)
        Me.btnSpAddField.Name = "btnSpAddField"
        Me.btnSpAddField.Size = New System.Drawing.Size(75, 23)
        Me.btnSpAddField.TabIndex = 1
        Me.btnSpAddField.Text = ">>>"
        Me.btnSpAddField.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(352, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Selected Fields"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Available Fields"
        Me.Label1.TextAlign = Nothing
        '
        'tblSpSelectedFields
        '
        Me.tblSpSelectedFields.AllowManualSort = False
        Me.tblSpSelectedFields.AllowMultiSelect = False
        Me.tblSpSelectedFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSpSelectedFields.Appearance.Options.UseFont = True
        Me.tblSpSelectedFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSpSelectedFields.Checked = False
        Me.tblSpSelectedFields.Cols = 0
        Me.tblSpSelectedFields.ColumnAutoSize = True
        Me.tblSpSelectedFields.DmsDataControl = Nothing
        Me.tblSpSelectedFields.Location = New System.Drawing.Point(352, 48)
        Me.tblSpSelectedFields.Name = "tblSpSelectedFields"
        Me.tblSpSelectedFields.NoRefresh = False
        Me.tblSpSelectedFields.Size = New System.Drawing.Size(184, 352)
        Me.tblSpSelectedFields.TabIndex = 1
        Me.tblSpSelectedFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblSpAvailableFields
        '
        Me.tblSpAvailableFields.AllowManualSort = False
        Me.tblSpAvailableFields.AllowMultiSelect = False
        Me.tblSpAvailableFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSpAvailableFields.Appearance.Options.UseFont = True
        Me.tblSpAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSpAvailableFields.Checked = False
        Me.tblSpAvailableFields.Cols = 0
        Me.tblSpAvailableFields.ColumnAutoSize = True
        Me.tblSpAvailableFields.DmsDataControl = Nothing
        Me.tblSpAvailableFields.Location = New System.Drawing.Point(16, 40)
        Me.tblSpAvailableFields.Name = "tblSpAvailableFields"
        Me.tblSpAvailableFields.NoRefresh = False
        Me.tblSpAvailableFields.Size = New System.Drawing.Size(184, 352)
        Me.tblSpAvailableFields.TabIndex = 0
        Me.tblSpAvailableFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnSmMoveDown)
        Me.TabPage2.Controls.Add(Me.btnSmMoveUp)
        Me.TabPage2.Controls.Add(Me.btnSmRemoveField)
        Me.TabPage2.Controls.Add(Me.btnSmAddField)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.tblSmSelectedFields)
        Me.TabPage2.Controls.Add(Me.tblSmAvailableFields)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(666, 444)
        Me.TabPage2.Text = "Sales Manager"
        '
        'btnSmMoveDown
        '
        Me.btnSmMoveDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmMoveDown.Appearance.Options.UseFont = True
        Me.btnSmMoveDown.DefaultButton = False
        Me.btnSmMoveDown.Enabled = False
        Me.btnSmMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSmMoveDown.Location = New System.Drawing.Point(560, 112)
        Me.btnSmMoveDown.Name = "btnSmMoveDown"
        Me.btnSmMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnSmMoveDown.TabIndex = 4
        Me.btnSmMoveDown.Text = "Move Down"
        Me.btnSmMoveDown.UseVisualStyleBackColor = False
        '
        'btnSmMoveUp
        '
        Me.btnSmMoveUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmMoveUp.Appearance.Options.UseFont = True
        Me.btnSmMoveUp.DefaultButton = False
        Me.btnSmMoveUp.Enabled = False
        Me.btnSmMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSmMoveUp.Location = New System.Drawing.Point(560, 72)
        Me.btnSmMoveUp.Name = "btnSmMoveUp"
        Me.btnSmMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnSmMoveUp.TabIndex = 3
        Me.btnSmMoveUp.Text = "Move Up"
        Me.btnSmMoveUp.UseVisualStyleBackColor = False
        '
        'btnSmRemoveField
        '
        Me.btnSmRemoveField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmRemoveField.Appearance.Options.UseFont = True
        Me.btnSmRemoveField.DefaultButton = False
        Me.btnSmRemoveField.Enabled = False
        Me.btnSmRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSmRemoveField.Location = New System.Drawing.Point(232, 120)
        Me.btnSmRemoveField.Name = "btnSmRemoveField"
        Me.btnSmRemoveField.Size = New System.Drawing.Size(75, 23)
        Me.btnSmRemoveField.TabIndex = 2
        Me.btnSmRemoveField.Text = "<<<"
        Me.btnSmRemoveField.UseVisualStyleBackColor = False
        '
        'btnSmAddField
        '
        Me.btnSmAddField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmAddField.Appearance.Options.UseFont = True
        Me.btnSmAddField.DefaultButton = False
        Me.btnSmAddField.Enabled = False
        Me.btnSmAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSmAddField.Location = New System.Drawing.Point(232, 80)
        Me.btnSmAddField.Name = "btnSmAddField"
        Me.btnSmAddField.Size = New System.Drawing.Size(75, 23)
        Me.btnSmAddField.TabIndex = 1
        Me.btnSmAddField.Text = ">>>"
        Me.btnSmAddField.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(352, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Selected Fields"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Available Fields"
        Me.Label4.TextAlign = Nothing
        '
        'tblSmSelectedFields
        '
        Me.tblSmSelectedFields.AllowManualSort = False
        Me.tblSmSelectedFields.AllowMultiSelect = False
        Me.tblSmSelectedFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSmSelectedFields.Appearance.Options.UseFont = True
        Me.tblSmSelectedFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSmSelectedFields.Checked = False
        Me.tblSmSelectedFields.Cols = 0
        Me.tblSmSelectedFields.ColumnAutoSize = True
        Me.tblSmSelectedFields.DmsDataControl = Nothing
        Me.tblSmSelectedFields.Location = New System.Drawing.Point(352, 48)
        Me.tblSmSelectedFields.Name = "tblSmSelectedFields"
        Me.tblSmSelectedFields.NoRefresh = False
        Me.tblSmSelectedFields.Size = New System.Drawing.Size(184, 352)
        Me.tblSmSelectedFields.TabIndex = 9
        Me.tblSmSelectedFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblSmAvailableFields
        '
        Me.tblSmAvailableFields.AllowManualSort = False
        Me.tblSmAvailableFields.AllowMultiSelect = False
        Me.tblSmAvailableFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSmAvailableFields.Appearance.Options.UseFont = True
        Me.tblSmAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSmAvailableFields.Checked = False
        Me.tblSmAvailableFields.Cols = 0
        Me.tblSmAvailableFields.ColumnAutoSize = True
        Me.tblSmAvailableFields.DmsDataControl = Nothing
        Me.tblSmAvailableFields.Location = New System.Drawing.Point(16, 40)
        Me.tblSmAvailableFields.Name = "tblSmAvailableFields"
        Me.tblSmAvailableFields.NoRefresh = False
        Me.tblSmAvailableFields.Size = New System.Drawing.Size(184, 352)
        Me.tblSmAvailableFields.TabIndex = 8
        Me.tblSmAvailableFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnVaMoveDown)
        Me.TabPage3.Controls.Add(Me.btnVaMoveUp)
        Me.TabPage3.Controls.Add(Me.btnVaRemoveField)
        Me.TabPage3.Controls.Add(Me.btnVaAddField)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.tblVaSelectedFields)
        Me.TabPage3.Controls.Add(Me.tblVaAvailableFields)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(666, 444)
        Me.TabPage3.Text = "Vehicle Administrator"
        '
        'btnVaMoveDown
        '
        Me.btnVaMoveDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVaMoveDown.Appearance.Options.UseFont = True
        Me.btnVaMoveDown.DefaultButton = False
        Me.btnVaMoveDown.Enabled = False
        Me.btnVaMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVaMoveDown.Location = New System.Drawing.Point(560, 112)
        Me.btnVaMoveDown.Name = "btnVaMoveDown"
        Me.btnVaMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnVaMoveDown.TabIndex = 4
        Me.btnVaMoveDown.Text = "Move Down"
        Me.btnVaMoveDown.UseVisualStyleBackColor = False
        '
        'btnVaMoveUp
        '
        Me.btnVaMoveUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVaMoveUp.Appearance.Options.UseFont = True
        Me.btnVaMoveUp.DefaultButton = False
        Me.btnVaMoveUp.Enabled = False
        Me.btnVaMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVaMoveUp.Location = New System.Drawing.Point(560, 72)
        Me.btnVaMoveUp.Name = "btnVaMoveUp"
        Me.btnVaMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnVaMoveUp.TabIndex = 3
        Me.btnVaMoveUp.Text = "Move Up"
        Me.btnVaMoveUp.UseVisualStyleBackColor = False
        '
        'btnVaRemoveField
        '
        Me.btnVaRemoveField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVaRemoveField.Appearance.Options.UseFont = True
        Me.btnVaRemoveField.DefaultButton = False
        Me.btnVaRemoveField.Enabled = False
        Me.btnVaRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVaRemoveField.Location = New System.Drawing.Point(232, 120)
        Me.btnVaRemoveField.Name = "btnVaRemoveField"
        Me.btnVaRemoveField.Size = New System.Drawing.Size(75, 23)
        Me.btnVaRemoveField.TabIndex = 2
        Me.btnVaRemoveField.Text = "<<<"
        Me.btnVaRemoveField.UseVisualStyleBackColor = False
        '
        'btnVaAddField
        '
        Me.btnVaAddField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVaAddField.Appearance.Options.UseFont = True
        Me.btnVaAddField.DefaultButton = False
        Me.btnVaAddField.Enabled = False
        Me.btnVaAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVaAddField.Location = New System.Drawing.Point(232, 80)
        Me.btnVaAddField.Name = "btnVaAddField"
        Me.btnVaAddField.Size = New System.Drawing.Size(75, 23)
        Me.btnVaAddField.TabIndex = 1
        Me.btnVaAddField.Text = ">>>"
        Me.btnVaAddField.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(352, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Selected Fields"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Available Fields"
        Me.Label6.TextAlign = Nothing
        '
        'tblVaSelectedFields
        '
        Me.tblVaSelectedFields.AllowManualSort = False
        Me.tblVaSelectedFields.AllowMultiSelect = False
        Me.tblVaSelectedFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblVaSelectedFields.Appearance.Options.UseFont = True
        Me.tblVaSelectedFields.Backcolor = System.Drawing.Color.Empty
        Me.tblVaSelectedFields.Checked = False
        Me.tblVaSelectedFields.Cols = 0
        Me.tblVaSelectedFields.ColumnAutoSize = True
        Me.tblVaSelectedFields.DmsDataControl = Nothing
        Me.tblVaSelectedFields.Location = New System.Drawing.Point(352, 48)
        Me.tblVaSelectedFields.Name = "tblVaSelectedFields"
        Me.tblVaSelectedFields.NoRefresh = False
        Me.tblVaSelectedFields.Size = New System.Drawing.Size(184, 352)
        Me.tblVaSelectedFields.TabIndex = 17
        Me.tblVaSelectedFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblVaAvailableFields
        '
        Me.tblVaAvailableFields.AllowManualSort = False
        Me.tblVaAvailableFields.AllowMultiSelect = False
        Me.tblVaAvailableFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblVaAvailableFields.Appearance.Options.UseFont = True
        Me.tblVaAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblVaAvailableFields.Checked = False
        Me.tblVaAvailableFields.Cols = 0
        Me.tblVaAvailableFields.ColumnAutoSize = True
        Me.tblVaAvailableFields.DmsDataControl = Nothing
        Me.tblVaAvailableFields.Location = New System.Drawing.Point(16, 40)
        Me.tblVaAvailableFields.Name = "tblVaAvailableFields"
        Me.tblVaAvailableFields.NoRefresh = False
        Me.tblVaAvailableFields.Size = New System.Drawing.Size(184, 352)
        Me.tblVaAvailableFields.TabIndex = 16
        Me.tblVaAvailableFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnPxMoveDown)
        Me.TabPage4.Controls.Add(Me.btnPxMoveUp)
        Me.TabPage4.Controls.Add(Me.btnPxRemoveField)
        Me.TabPage4.Controls.Add(Me.btnPxAddField)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.tblPxSelectedFields)
        Me.TabPage4.Controls.Add(Me.tblPxAvailableFields)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(666, 444)
        Me.TabPage4.Text = "Incoming PX List"
        '
        'btnPxMoveDown
        '
        Me.btnPxMoveDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPxMoveDown.Appearance.Options.UseFont = True
        Me.btnPxMoveDown.DefaultButton = False
        Me.btnPxMoveDown.Enabled = False
        Me.btnPxMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPxMoveDown.Location = New System.Drawing.Point(560, 112)
        Me.btnPxMoveDown.Name = "btnPxMoveDown"
        Me.btnPxMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnPxMoveDown.TabIndex = 4
        Me.btnPxMoveDown.Text = "Move Down"
        Me.btnPxMoveDown.UseVisualStyleBackColor = False
        '
        'btnPxMoveUp
        '
        Me.btnPxMoveUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPxMoveUp.Appearance.Options.UseFont = True
        Me.btnPxMoveUp.DefaultButton = False
        Me.btnPxMoveUp.Enabled = False
        Me.btnPxMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPxMoveUp.Location = New System.Drawing.Point(560, 72)
        Me.btnPxMoveUp.Name = "btnPxMoveUp"
        Me.btnPxMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnPxMoveUp.TabIndex = 3
        Me.btnPxMoveUp.Text = "Move Up"
        Me.btnPxMoveUp.UseVisualStyleBackColor = False
        '
        'btnPxRemoveField
        '
        Me.btnPxRemoveField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPxRemoveField.Appearance.Options.UseFont = True
        Me.btnPxRemoveField.DefaultButton = False
        Me.btnPxRemoveField.Enabled = False
        Me.btnPxRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPxRemoveField.Location = New System.Drawing.Point(232, 120)
        Me.btnPxRemoveField.Name = "btnPxRemoveField"
        Me.btnPxRemoveField.Size = New System.Drawing.Size(75, 23)
        Me.btnPxRemoveField.TabIndex = 2
        Me.btnPxRemoveField.Text = "<<<"
        Me.btnPxRemoveField.UseVisualStyleBackColor = False
        '
        'btnPxAddField
        '
        Me.btnPxAddField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPxAddField.Appearance.Options.UseFont = True
        Me.btnPxAddField.DefaultButton = False
        Me.btnPxAddField.Enabled = False
        Me.btnPxAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPxAddField.Location = New System.Drawing.Point(232, 80)
        Me.btnPxAddField.Name = "btnPxAddField"
        Me.btnPxAddField.Size = New System.Drawing.Size(75, 23)
        Me.btnPxAddField.TabIndex = 1
        Me.btnPxAddField.Text = ">>>"
        Me.btnPxAddField.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(352, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Selected Fields"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Available Fields"
        Me.Label8.TextAlign = Nothing
        '
        'tblPxSelectedFields
        '
        Me.tblPxSelectedFields.AllowManualSort = False
        Me.tblPxSelectedFields.AllowMultiSelect = False
        Me.tblPxSelectedFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPxSelectedFields.Appearance.Options.UseFont = True
        Me.tblPxSelectedFields.Backcolor = System.Drawing.Color.Empty
        Me.tblPxSelectedFields.Checked = False
        Me.tblPxSelectedFields.Cols = 0
        Me.tblPxSelectedFields.ColumnAutoSize = True
        Me.tblPxSelectedFields.DmsDataControl = Nothing
        Me.tblPxSelectedFields.Location = New System.Drawing.Point(352, 48)
        Me.tblPxSelectedFields.Name = "tblPxSelectedFields"
        Me.tblPxSelectedFields.NoRefresh = False
        Me.tblPxSelectedFields.Size = New System.Drawing.Size(184, 352)
        Me.tblPxSelectedFields.TabIndex = 9
        Me.tblPxSelectedFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblPxAvailableFields
        '
        Me.tblPxAvailableFields.AllowManualSort = False
        Me.tblPxAvailableFields.AllowMultiSelect = False
        Me.tblPxAvailableFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPxAvailableFields.Appearance.Options.UseFont = True
        Me.tblPxAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.tblPxAvailableFields.Checked = False
        Me.tblPxAvailableFields.Cols = 0
        Me.tblPxAvailableFields.ColumnAutoSize = True
        Me.tblPxAvailableFields.DmsDataControl = Nothing
        Me.tblPxAvailableFields.Location = New System.Drawing.Point(16, 40)
        Me.tblPxAvailableFields.Name = "tblPxAvailableFields"
        Me.tblPxAvailableFields.NoRefresh = False
        Me.tblPxAvailableFields.Size = New System.Drawing.Size(184, 352)
        Me.tblPxAvailableFields.TabIndex = 8
        Me.tblPxAvailableFields.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(696, 464)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmMaintStockList
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(776, 518)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMaintStockList"
        Me.Text = "Stock List Maintenance"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblSpAvailableFields As DorleVo.DmsTable
    Friend WithEvents tblSpSelectedFields As DorleVo.DmsTable
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnSpMoveDown As DorleVo.DmsButton
    Friend WithEvents btnSpMoveUp As DorleVo.DmsButton
    Friend WithEvents btnSpRemoveField As DorleVo.DmsButton
    Friend WithEvents btnSpAddField As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnSmMoveDown As DorleVo.DmsButton
    Friend WithEvents btnSmMoveUp As DorleVo.DmsButton
    Friend WithEvents btnSmRemoveField As DorleVo.DmsButton
    Friend WithEvents btnSmAddField As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents tblSmSelectedFields As DorleVo.DmsTable
    Friend WithEvents tblSmAvailableFields As DorleVo.DmsTable
    Friend WithEvents btnVaMoveDown As DorleVo.DmsButton
    Friend WithEvents btnVaMoveUp As DorleVo.DmsButton
    Friend WithEvents btnVaRemoveField As DorleVo.DmsButton
    Friend WithEvents btnVaAddField As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents tblVaSelectedFields As DorleVo.DmsTable
    Friend WithEvents tblVaAvailableFields As DorleVo.DmsTable
    Friend WithEvents TabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents tblPxAvailableFields As DorleVo.DmsTable
    Friend WithEvents tblPxSelectedFields As DorleVo.DmsTable
    Friend WithEvents btnPxRemoveField As DorleVo.DmsButton
    Friend WithEvents btnPxAddField As DorleVo.DmsButton
    Friend WithEvents btnPxMoveUp As DorleVo.DmsButton
    Friend WithEvents btnPxMoveDown As DorleVo.DmsButton
End Class
