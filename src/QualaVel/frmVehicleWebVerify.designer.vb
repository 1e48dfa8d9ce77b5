<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleWebVerify
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label87 As DorleVo.DmsLabel
    Friend WithEvents txtMargin As DorleVo.DmsLookup
    Friend WithEvents lblMarginType As DorleVo.DmsLabel
    Friend WithEvents txtSalePrice As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents btnAuthorise As DorleVo.DmsButton
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleWebVerify))
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label87 = New DorleVo.DmsLabel()
        Me.txtMargin = New DorleVo.DmsLookup()
        Me.lblMarginType = New DorleVo.DmsLabel()
        Me.txtSalePrice = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.btnAuthorise = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 152)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Vehicle Model"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label87
        '
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label87.ImageAlign = Nothing
        Me.Label87.Location = New System.Drawing.Point(16, 48)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 13)
        Me.Label87.TabIndex = 31
        Me.Label87.Text = "Vehicle Type"
        Me.Label87.TextAlign = Nothing
        '
        'txtMargin
        '
        Me.txtMargin.AllowCreate = False
        Me.txtMargin.Amc = 93
        Me.txtMargin.DefaultValue = ""
        Me.txtMargin.Description = New String() {"Qualifying", "Margin", "Margin"}
        Me.txtMargin.DmsRecordName = "Vehicle"
        Me.txtMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMargin.IsCompany = False
        Me.txtMargin.Location = New System.Drawing.Point(136, 80)
        Me.txtMargin.LookupAmc = "0"
        Me.txtMargin.LookupFileName = "PROFILE.TABLES"
        Me.txtMargin.LookupItemName = Nothing
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.Size = New System.Drawing.Size(159, 24)
        Me.txtMargin.Svmc = 0
        Me.txtMargin.TabIndex = 3
        Me.txtMargin.Value = New String() {"0", "1", "2"}
        Me.txtMargin.Vmc = 0
        '
        'lblMarginType
        '
        Me.lblMarginType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMarginType.ImageAlign = Nothing
        Me.lblMarginType.Location = New System.Drawing.Point(16, 80)
        Me.lblMarginType.Name = "lblMarginType"
        Me.lblMarginType.Size = New System.Drawing.Size(90, 13)
        Me.lblMarginType.TabIndex = 29
        Me.lblMarginType.Text = "Margin / Qualifying"
        Me.lblMarginType.TextAlign = Nothing
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Amc = 30
        Me.txtSalePrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.txtSalePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalePrice.IsSage = False
        Me.txtSalePrice.Location = New System.Drawing.Point(136, 115)
        Me.txtSalePrice.MultiLine = False
        Me.txtSalePrice.MultiLineSeperator = "ü"
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Password = False
        Me.txtSalePrice.RecordName = "Vehicle"
        Me.txtSalePrice.SelectionStart = CType(0, Object)
        Me.txtSalePrice.Size = New System.Drawing.Size(96, 24)
        Me.txtSalePrice.Svmc = 0
        Me.txtSalePrice.TabIndex = 4
        Me.txtSalePrice.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtSalePrice.Vmc = 0
        '
        'Label15
        '
        Me.Label15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Sale Price"
        Me.Label15.TextAlign = "MiddleLeft"
        '
        'btnAuthorise
        '
        Me.btnAuthorise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthorise.Appearance.Options.UseFont = True
        Me.btnAuthorise.DefaultButton = True
        Me.btnAuthorise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthorise.Location = New System.Drawing.Point(449, 141)
        Me.btnAuthorise.Name = "btnAuthorise"
        Me.btnAuthorise.Size = New System.Drawing.Size(75, 23)
        Me.btnAuthorise.TabIndex = 5
        Me.btnAuthorise.Text = "Authorise"
        Me.btnAuthorise.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(361, 141)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'QualaVelType1
        '
        Me.QualaVelType1.Amc = 125
        Me.QualaVelType1.DmsRecordName = "Vehicle"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(136, 48)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(159, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 48
        Me.QualaVelType1.Vmc = 0
        '
        'frmVehicleWebVerify
        '
        Me.AcceptButton = Me.btnAuthorise
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(537, 176)
        Me.Controls.Add(Me.QualaVelType1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAuthorise)
        Me.Controls.Add(Me.txtSalePrice)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.txtMargin)
        Me.Controls.Add(Me.lblMarginType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmVehicleWebVerify"
        Me.Text = "Verify Vehicle Details for Internet"
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblMarginType, 0)
        Me.Controls.SetChildIndex(Me.txtMargin, 0)
        Me.Controls.SetChildIndex(Me.Label87, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.txtSalePrice, 0)
        Me.Controls.SetChildIndex(Me.btnAuthorise, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
