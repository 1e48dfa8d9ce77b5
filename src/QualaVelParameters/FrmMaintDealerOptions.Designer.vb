<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaintDealerOptions
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tablePage As DorleVo.DmsTable
    Friend WithEvents tableOptions As DorleVo.DmsTable
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnAddPage As DorleVo.DmsButton
    Friend WithEvents btnAddAccessory As DorleVo.DmsButton
    Friend WithEvents btnAnalysisCodes As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMaintDealerOptions))
        Me.tablePage = New DorleVo.DmsTable()
        Me.tableOptions = New DorleVo.DmsTable()
        Me.btnAddPage = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnAddAccessory = New DorleVo.DmsButton()
        Me.btnAnalysisCodes = New DorleVo.DmsButton()
        Me.BtnImportOptions = New DorleVo.DmsButton()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.btnVAP = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 295)
        Me.StatusBar1.Size = New System.Drawing.Size(199, 0)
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
        'tablePage
        '
        Me.tablePage.AllowManualSort = False
        Me.tablePage.AllowMultiSelect = False
        Me.tablePage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tablePage.Appearance.Options.UseFont = True
        Me.tablePage.Backcolor = System.Drawing.Color.Empty
        Me.tablePage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tablePage.Checked = False
        Me.tablePage.Cols = 0
        Me.tablePage.ColumnAutoSize = True
        Me.tablePage.DmsDataControl = Nothing
        Me.tablePage.Location = New System.Drawing.Point(10, 10)
        Me.tablePage.Name = "tablePage"
        Me.tablePage.NoRefresh = False
        Me.tablePage.Size = New System.Drawing.Size(193, 248)
        Me.tablePage.TabIndex = 1
        Me.tablePage.TableStyle = DorleVo.DmsTable.Style.Default
        '
        'tableOptions
        '
        Me.tableOptions.AllowManualSort = False
        Me.tableOptions.AllowMultiSelect = False
        Me.tableOptions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableOptions.Appearance.Options.UseFont = True
        Me.tableOptions.Backcolor = System.Drawing.Color.Empty
        Me.tableOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tableOptions.Checked = False
        Me.tableOptions.Cols = 0
        Me.tableOptions.ColumnAutoSize = True
        Me.tableOptions.DmsDataControl = Nothing
        Me.tableOptions.Location = New System.Drawing.Point(207, 10)
        Me.tableOptions.Name = "tableOptions"
        Me.tableOptions.NoRefresh = False
        Me.tableOptions.Size = New System.Drawing.Size(686, 248)
        Me.tableOptions.TabIndex = 2
        Me.tableOptions.TableStyle = DorleVo.DmsTable.Style.Fancy1
        '
        'btnAddPage
        '
        Me.btnAddPage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddPage.Appearance.Options.UseFont = True
        Me.btnAddPage.DefaultButton = False
        Me.btnAddPage.DmsDataControl = Nothing
        Me.btnAddPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPage.Location = New System.Drawing.Point(37, 272)
        Me.btnAddPage.Name = "btnAddPage"
        Me.btnAddPage.Size = New System.Drawing.Size(96, 32)
        Me.btnAddPage.TabIndex = 3
        Me.btnAddPage.Text = "Add Page"
        Me.btnAddPage.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(799, 272)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 32)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "&Save"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnAddAccessory
        '
        Me.btnAddAccessory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAccessory.Appearance.Options.UseFont = True
        Me.btnAddAccessory.DefaultButton = False
        Me.btnAddAccessory.DmsDataControl = Nothing
        Me.btnAddAccessory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAccessory.Location = New System.Drawing.Point(446, 272)
        Me.btnAddAccessory.Name = "btnAddAccessory"
        Me.btnAddAccessory.Size = New System.Drawing.Size(96, 32)
        Me.btnAddAccessory.TabIndex = 5
        Me.btnAddAccessory.Text = "Add Option"
        Me.btnAddAccessory.UseVisualStyleBackColor = False
        '
        'btnAnalysisCodes
        '
        Me.btnAnalysisCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnalysisCodes.Appearance.Options.UseFont = True
        Me.btnAnalysisCodes.DefaultButton = False
        Me.btnAnalysisCodes.DmsDataControl = Nothing
        Me.btnAnalysisCodes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnalysisCodes.Location = New System.Drawing.Point(278, 272)
        Me.btnAnalysisCodes.Name = "btnAnalysisCodes"
        Me.btnAnalysisCodes.Size = New System.Drawing.Size(96, 32)
        Me.btnAnalysisCodes.TabIndex = 4
        Me.btnAnalysisCodes.Text = "Analysis Codes"
        Me.btnAnalysisCodes.UseVisualStyleBackColor = False
        '
        'BtnImportOptions
        '
        Me.BtnImportOptions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImportOptions.Appearance.Options.UseFont = True
        Me.BtnImportOptions.DefaultButton = False
        Me.BtnImportOptions.DmsDataControl = Nothing
        Me.BtnImportOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImportOptions.Location = New System.Drawing.Point(568, 272)
        Me.BtnImportOptions.Name = "BtnImportOptions"
        Me.BtnImportOptions.Size = New System.Drawing.Size(96, 32)
        Me.BtnImportOptions.TabIndex = 7
        Me.BtnImportOptions.Text = "Import Options"
        Me.BtnImportOptions.UseVisualStyleBackColor = False
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = "XtraOpenFileDialog1"
        '
        'btnVAP
        '
        Me.btnVAP.DefaultButton = False
        Me.btnVAP.DmsDataControl = Nothing
        Me.btnVAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVAP.Location = New System.Drawing.Point(683, 272)
        Me.btnVAP.Name = "btnVAP"
        Me.btnVAP.Size = New System.Drawing.Size(96, 32)
        Me.btnVAP.TabIndex = 8
        Me.btnVAP.Text = "Add VAP"
        Me.btnVAP.UseVisualStyleBackColor = False
        '
        'FrmMaintDealerOptions
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 319)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnVAP)
        Me.Controls.Add(Me.BtnImportOptions)
        Me.Controls.Add(Me.btnAnalysisCodes)
        Me.Controls.Add(Me.btnAddAccessory)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAddPage)
        Me.Controls.Add(Me.tableOptions)
        Me.Controls.Add(Me.tablePage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmMaintDealerOptions.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMaintDealerOptions"
        Me.Text = "Dealer Options"
        Me.Controls.SetChildIndex(Me.tablePage, 0)
        Me.Controls.SetChildIndex(Me.tableOptions, 0)
        Me.Controls.SetChildIndex(Me.btnAddPage, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnAddAccessory, 0)
        Me.Controls.SetChildIndex(Me.btnAnalysisCodes, 0)
        Me.Controls.SetChildIndex(Me.BtnImportOptions, 0)
        Me.Controls.SetChildIndex(Me.btnVAP, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnImportOptions As DorleVo.DmsButton
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents btnVAP As DorleVo.DmsButton
End Class
