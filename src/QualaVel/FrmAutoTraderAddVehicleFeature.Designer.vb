<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAutoTraderAddVehicleFeature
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoTraderAddVehicleFeature))
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit24 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit2 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsXtraTextEdit3 = New DorleVo.DmsXtraTextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LkType = New DorleVo.DmsLookup()
        Me.LkCategory = New DorleVo.DmsLookup()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DmsXtraTextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsXtraTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(263, 75)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl48.TabIndex = 33
        Me.LabelControl48.Text = "Category"
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(30, 75)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl49.TabIndex = 31
        Me.LabelControl49.Text = "Type"
        '
        'DmsXtraTextEdit24
        '
        Me.DmsXtraTextEdit24.Amc = 1
        Me.DmsXtraTextEdit24.DmsDataControl = Nothing
        Me.DmsXtraTextEdit24.IsMandatory = False
        Me.DmsXtraTextEdit24.Location = New System.Drawing.Point(30, 42)
        Me.DmsXtraTextEdit24.Name = "DmsXtraTextEdit24"
        Me.DmsXtraTextEdit24.QmData = Nothing
        Me.DmsXtraTextEdit24.RecordName = "Feature"
        Me.DmsXtraTextEdit24.Size = New System.Drawing.Size(427, 20)
        Me.DmsXtraTextEdit24.Svmc = 0
        Me.DmsXtraTextEdit24.TabIndex = 30
        Me.DmsXtraTextEdit24.Type = DorleVo.DmsXtraTextEdit.DataType.Txt
        Me.DmsXtraTextEdit24.Vmc = 0
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(30, 22)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl50.TabIndex = 29
        Me.LabelControl50.Text = "Description"
        '
        'DmsXtraTextEdit2
        '
        Me.DmsXtraTextEdit2.Amc = 5
        Me.DmsXtraTextEdit2.DmsDataControl = Nothing
        Me.DmsXtraTextEdit2.IsMandatory = False
        Me.DmsXtraTextEdit2.Location = New System.Drawing.Point(263, 161)
        Me.DmsXtraTextEdit2.Name = "DmsXtraTextEdit2"
        Me.DmsXtraTextEdit2.QmData = Nothing
        Me.DmsXtraTextEdit2.RecordName = "Feature"
        Me.DmsXtraTextEdit2.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit2.Svmc = 0
        Me.DmsXtraTextEdit2.TabIndex = 38
        Me.DmsXtraTextEdit2.Type = DorleVo.DmsXtraTextEdit.DataType.Num
        Me.DmsXtraTextEdit2.Vmc = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(263, 141)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 37
        Me.LabelControl2.Text = "Vat Total"
        '
        'DmsXtraTextEdit3
        '
        Me.DmsXtraTextEdit3.Amc = 4
        Me.DmsXtraTextEdit3.DmsDataControl = Nothing
        Me.DmsXtraTextEdit3.IsMandatory = False
        Me.DmsXtraTextEdit3.Location = New System.Drawing.Point(30, 161)
        Me.DmsXtraTextEdit3.Name = "DmsXtraTextEdit3"
        Me.DmsXtraTextEdit3.QmData = Nothing
        Me.DmsXtraTextEdit3.RecordName = "Feature"
        Me.DmsXtraTextEdit3.Size = New System.Drawing.Size(126, 20)
        Me.DmsXtraTextEdit3.Svmc = 0
        Me.DmsXtraTextEdit3.TabIndex = 36
        Me.DmsXtraTextEdit3.Type = DorleVo.DmsXtraTextEdit.DataType.Num
        Me.DmsXtraTextEdit3.Vmc = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(30, 141)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "Base Price"
        '
        'LkType
        '
        Me.LkType.AllowCreate = False
        Me.LkType.Amc = 2
        Me.LkType.DefaultValue = Nothing
        Me.LkType.Description = New String() {"Standard", "Optional"}
        Me.LkType.DmsDataControl = Nothing
        Me.LkType.DmsRecordName = "Feature"
        Me.LkType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkType.IsCompany = False
        Me.LkType.Location = New System.Drawing.Point(30, 94)
        Me.LkType.LookupAmc = "0"
        Me.LkType.LookupFileName = "PROFILE.TABLES"
        Me.LkType.LookupItemName = Nothing
        Me.LkType.Name = "LkType"
        Me.LkType.Size = New System.Drawing.Size(194, 23)
        Me.LkType.Svmc = 0
        Me.LkType.TabIndex = 69
        Me.LkType.Value = New String() {"1", "2"}
        Me.LkType.Vmc = 0
        '
        'LkCategory
        '
        Me.LkCategory.AllowCreate = False
        Me.LkCategory.Amc = 3
        Me.LkCategory.DefaultValue = Nothing
        Me.LkCategory.Description = New String() {"Comfort", "Exterior", "Safety and Security", "Other"}
        Me.LkCategory.DmsDataControl = Nothing
        Me.LkCategory.DmsRecordName = "Feature"
        Me.LkCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkCategory.IsCompany = False
        Me.LkCategory.Location = New System.Drawing.Point(263, 94)
        Me.LkCategory.LookupAmc = "0"
        Me.LkCategory.LookupFileName = "PROFILE.TABLES"
        Me.LkCategory.LookupItemName = Nothing
        Me.LkCategory.Name = "LkCategory"
        Me.LkCategory.Size = New System.Drawing.Size(194, 23)
        Me.LkCategory.Svmc = 0
        Me.LkCategory.TabIndex = 70
        Me.LkCategory.Value = New String() {"1", "2", "3", "4"}
        Me.LkCategory.Vmc = 0
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(360, 218)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(125, 28)
        Me.BtnAdd.TabIndex = 71
        Me.BtnAdd.Text = "Add"
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(214, 218)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(125, 28)
        Me.BtnCancel.TabIndex = 72
        Me.BtnCancel.Text = "Cancel"
        '
        'FrmAutoTraderAddVehicleFeature
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 263)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.LkCategory)
        Me.Controls.Add(Me.LkType)
        Me.Controls.Add(Me.DmsXtraTextEdit2)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.DmsXtraTextEdit3)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.LabelControl49)
        Me.Controls.Add(Me.DmsXtraTextEdit24)
        Me.Controls.Add(Me.LabelControl50)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmAutoTraderAddVehicleFeature"
        Me.Text = "Add Vehicle Feature"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl50, 0)
        Me.Controls.SetChildIndex(Me.DmsXtraTextEdit24, 0)
        Me.Controls.SetChildIndex(Me.LabelControl49, 0)
        Me.Controls.SetChildIndex(Me.LabelControl48, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.DmsXtraTextEdit3, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.DmsXtraTextEdit2, 0)
        Me.Controls.SetChildIndex(Me.LkType, 0)
        Me.Controls.SetChildIndex(Me.LkCategory, 0)
        Me.Controls.SetChildIndex(Me.BtnAdd, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        CType(Me.DmsXtraTextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsXtraTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsXtraTextEdit24 As DorleVo.DmsXtraTextEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsXtraTextEdit2 As DorleVo.DmsXtraTextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsXtraTextEdit3 As DorleVo.DmsXtraTextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LkType As DorleVo.DmsLookup
    Friend WithEvents LkCategory As DorleVo.DmsLookup
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
