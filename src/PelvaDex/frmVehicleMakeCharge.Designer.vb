<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleMakeCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleMakeCharge))
        Me.txtMakeCharge = New DorleVo.DmsTextBox()
        Me.lblMakeCharge = New DorleVo.DmsLabel()
        Me.luMakes = New DorleVo.DmsLookup()
        Me.lblMakes = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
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
        'txtMakeCharge
        '
        Me.txtMakeCharge.AIPrompt = ""
        Me.txtMakeCharge.Amc = 2
        Me.txtMakeCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMakeCharge.DmsDataControl = Nothing
        Me.txtMakeCharge.IsModified = False
        Me.txtMakeCharge.IsSage = False
        Me.txtMakeCharge.Location = New System.Drawing.Point(12, 104)
        Me.txtMakeCharge.MultiLine = False
        Me.txtMakeCharge.MultiLineSeperator = "ü"
        Me.txtMakeCharge.Name = "txtMakeCharge"
        Me.txtMakeCharge.Password = False
        Me.txtMakeCharge.RecordName = "MakeCharge"
        Me.txtMakeCharge.SelectionStart = 0
        Me.txtMakeCharge.Size = New System.Drawing.Size(122, 26)
        Me.txtMakeCharge.Svmc = 0
        Me.txtMakeCharge.TabIndex = 2
        Me.txtMakeCharge.Type = DorleVo.DmsTextBox.DataType.Frac
        Me.txtMakeCharge.Vmc = 0
        Me.txtMakeCharge.WordWrap = False
        '
        'lblMakeCharge
        '
        Me.lblMakeCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMakeCharge.ImageAlign = Nothing
        Me.lblMakeCharge.Location = New System.Drawing.Point(12, 85)
        Me.lblMakeCharge.Name = "lblMakeCharge"
        Me.lblMakeCharge.Size = New System.Drawing.Size(75, 13)
        Me.lblMakeCharge.TabIndex = 3
        Me.lblMakeCharge.Text = "Charge Amount"
        Me.lblMakeCharge.TextAlign = Nothing
        '
        'luMakes
        '
        Me.luMakes.AllowCreate = False
        Me.luMakes.Amc = 1
        Me.luMakes.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luMakes.Appearance.Options.UseFont = True
        Me.luMakes.DefaultValue = Nothing
        Me.luMakes.Description = Nothing
        Me.luMakes.DmsDataControl = Nothing
        Me.luMakes.DmsRecordName = "MakeCharge"
        Me.luMakes.IsCompany = False
        Me.luMakes.Location = New System.Drawing.Point(12, 43)
        Me.luMakes.LookupAmc = "1"
        Me.luMakes.LookupData = ""
        Me.luMakes.LookupFileName = "MODEL.DATA"
        Me.luMakes.LookupItemName = "MAKES"
        Me.luMakes.Name = "luMakes"
        Me.luMakes.Size = New System.Drawing.Size(296, 24)
        Me.luMakes.Svmc = 0
        Me.luMakes.TabIndex = 4
        Me.luMakes.Value = Nothing
        Me.luMakes.Vmc = 0
        '
        'lblMakes
        '
        Me.lblMakes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMakes.ImageAlign = Nothing
        Me.lblMakes.Location = New System.Drawing.Point(12, 24)
        Me.lblMakes.Name = "lblMakes"
        Me.lblMakes.Size = New System.Drawing.Size(25, 13)
        Me.lblMakes.TabIndex = 5
        Me.lblMakes.Text = "Make"
        Me.lblMakes.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(248, 166)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(12, 165)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete?"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'frmVehicleMakeCharge
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 201)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblMakes)
        Me.Controls.Add(Me.luMakes)
        Me.Controls.Add(Me.lblMakeCharge)
        Me.Controls.Add(Me.txtMakeCharge)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleMakeCharge.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmVehicleMakeCharge"
        Me.Text = "Vehicle Make Charge"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.txtMakeCharge, 0)
        Me.Controls.SetChildIndex(Me.lblMakeCharge, 0)
        Me.Controls.SetChildIndex(Me.luMakes, 0)
        Me.Controls.SetChildIndex(Me.lblMakes, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMakeCharge As DorleVo.DmsTextBox
    Friend WithEvents lblMakeCharge As DorleVo.DmsLabel
    Friend WithEvents luMakes As DorleVo.DmsLookup
    Friend WithEvents lblMakes As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
End Class
