Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClearDown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClearDown))
        Me.lblMake = New DorleVo.DmsLabel()
        Me.lblModel = New DorleVo.DmsLabel()
        Me.lblModelYear = New DorleVo.DmsLabel()
        Me.ddlMake = New DorleVo.DmsLookup()
        Me.ddlModel = New DorleVo.DmsLookup()
        Me.ddlModelYear = New DorleVo.DmsLookup()
        Me.btnIsCurrent = New DorleVo.DmsButton()
        Me.btnNotCurrent = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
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
        'lblMake
        '
        Me.lblMake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMake.ImageAlign = Nothing
        Me.lblMake.Location = New System.Drawing.Point(15, 15)
        Me.lblMake.Name = "lblMake"
        Me.lblMake.Size = New System.Drawing.Size(25, 13)
        Me.lblMake.TabIndex = 2
        Me.lblMake.Text = "Make"
        Me.lblMake.TextAlign = Nothing
        '
        'lblModel
        '
        Me.lblModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblModel.ImageAlign = Nothing
        Me.lblModel.Location = New System.Drawing.Point(15, 55)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(28, 13)
        Me.lblModel.TabIndex = 3
        Me.lblModel.Text = "Model"
        Me.lblModel.TextAlign = Nothing
        '
        'lblModelYear
        '
        Me.lblModelYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblModelYear.ImageAlign = Nothing
        Me.lblModelYear.Location = New System.Drawing.Point(15, 95)
        Me.lblModelYear.Name = "lblModelYear"
        Me.lblModelYear.Size = New System.Drawing.Size(53, 13)
        Me.lblModelYear.TabIndex = 4
        Me.lblModelYear.Text = "Model Year"
        Me.lblModelYear.TextAlign = Nothing
        '
        'ddlMake
        '
        Me.ddlMake.AllowCreate = False
        Me.ddlMake.Amc = 1
        Me.ddlMake.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlMake.Appearance.Options.UseFont = True
        Me.ddlMake.DefaultValue = Nothing
        Me.ddlMake.Description = Nothing
        Me.ddlMake.DmsDataControl = Nothing
        Me.ddlMake.DmsRecordName = "tmp"
        Me.ddlMake.IsCompany = False
        Me.ddlMake.Location = New System.Drawing.Point(100, 12)
        Me.ddlMake.LookupAmc = "1"
        Me.ddlMake.LookupData = ""
        Me.ddlMake.LookupFileName = "MODEL.DATA"
        Me.ddlMake.LookupItemName = "MAKES"
        Me.ddlMake.Name = "ddlMake"
        Me.ddlMake.Size = New System.Drawing.Size(325, 24)
        Me.ddlMake.Svmc = 0
        Me.ddlMake.TabIndex = 5
        Me.ddlMake.Value = Nothing
        Me.ddlMake.Vmc = 0
        '
        'ddlModel
        '
        Me.ddlModel.AllowCreate = False
        Me.ddlModel.Amc = 2
        Me.ddlModel.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlModel.Appearance.Options.UseFont = True
        Me.ddlModel.DefaultValue = Nothing
        Me.ddlModel.Description = Nothing
        Me.ddlModel.DmsDataControl = Nothing
        Me.ddlModel.DmsRecordName = "tmp"
        Me.ddlModel.IsCompany = False
        Me.ddlModel.Location = New System.Drawing.Point(100, 52)
        Me.ddlModel.LookupAmc = "1"
        Me.ddlModel.LookupData = ""
        Me.ddlModel.LookupFileName = "MODEL.DATA"
        Me.ddlModel.LookupItemName = Nothing
        Me.ddlModel.Name = "ddlModel"
        Me.ddlModel.Size = New System.Drawing.Size(325, 24)
        Me.ddlModel.Svmc = 0
        Me.ddlModel.TabIndex = 6
        Me.ddlModel.Value = Nothing
        Me.ddlModel.Vmc = 0
        '
        'ddlModelYear
        '
        Me.ddlModelYear.AllowCreate = False
        Me.ddlModelYear.Amc = 3
        Me.ddlModelYear.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlModelYear.Appearance.Options.UseFont = True
        Me.ddlModelYear.DefaultValue = Nothing
        Me.ddlModelYear.Description = Nothing
        Me.ddlModelYear.DmsDataControl = Nothing
        Me.ddlModelYear.DmsRecordName = "tmp"
        Me.ddlModelYear.IsCompany = False
        Me.ddlModelYear.Location = New System.Drawing.Point(100, 92)
        Me.ddlModelYear.LookupAmc = "1"
        Me.ddlModelYear.LookupData = ""
        Me.ddlModelYear.LookupFileName = "MODEL.DATA"
        Me.ddlModelYear.LookupItemName = Nothing
        Me.ddlModelYear.Name = "ddlModelYear"
        Me.ddlModelYear.Size = New System.Drawing.Size(325, 24)
        Me.ddlModelYear.Svmc = 0
        Me.ddlModelYear.TabIndex = 7
        Me.ddlModelYear.Value = Nothing
        Me.ddlModelYear.Vmc = 0
        '
        'btnIsCurrent
        '
        Me.btnIsCurrent.DefaultButton = False
        Me.btnIsCurrent.DmsDataControl = Nothing
        Me.btnIsCurrent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIsCurrent.Location = New System.Drawing.Point(39, 145)
        Me.btnIsCurrent.Name = "btnIsCurrent"
        Me.btnIsCurrent.Size = New System.Drawing.Size(110, 20)
        Me.btnIsCurrent.TabIndex = 8
        Me.btnIsCurrent.Text = "Set as Current"
        Me.btnIsCurrent.UseVisualStyleBackColor = False
        '
        'btnNotCurrent
        '
        Me.btnNotCurrent.DefaultButton = False
        Me.btnNotCurrent.DmsDataControl = Nothing
        Me.btnNotCurrent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNotCurrent.Location = New System.Drawing.Point(169, 145)
        Me.btnNotCurrent.Name = "btnNotCurrent"
        Me.btnNotCurrent.Size = New System.Drawing.Size(110, 20)
        Me.btnNotCurrent.TabIndex = 9
        Me.btnNotCurrent.Text = "Set as Not Current"
        Me.btnNotCurrent.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(299, 145)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 20)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmClearDown
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 186)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNotCurrent)
        Me.Controls.Add(Me.btnIsCurrent)
        Me.Controls.Add(Me.ddlModelYear)
        Me.Controls.Add(Me.ddlModel)
        Me.Controls.Add(Me.ddlMake)
        Me.Controls.Add(Me.lblModelYear)
        Me.Controls.Add(Me.lblModel)
        Me.Controls.Add(Me.lblMake)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmClearDown.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmClearDown"
        Me.Text = "Clear Down Vehicle"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblMake, 0)
        Me.Controls.SetChildIndex(Me.lblModel, 0)
        Me.Controls.SetChildIndex(Me.lblModelYear, 0)
        Me.Controls.SetChildIndex(Me.ddlMake, 0)
        Me.Controls.SetChildIndex(Me.ddlModel, 0)
        Me.Controls.SetChildIndex(Me.ddlModelYear, 0)
        Me.Controls.SetChildIndex(Me.btnIsCurrent, 0)
        Me.Controls.SetChildIndex(Me.btnNotCurrent, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMake As DmsLabel
    Friend WithEvents lblModel As DmsLabel
    Friend WithEvents lblModelYear As DmsLabel
    Friend WithEvents ddlMake As DmsLookup
    Friend WithEvents ddlModel As DmsLookup
    Friend WithEvents ddlModelYear As DmsLookup
    Friend WithEvents btnIsCurrent As DmsButton
    Friend WithEvents btnNotCurrent As DmsButton
    Friend WithEvents btnClose As DmsButton
End Class
