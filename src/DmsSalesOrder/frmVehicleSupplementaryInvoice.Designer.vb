<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleSupplementaryInvoice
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

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabInvDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAccessory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWarranty As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabRoadFundTax As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tableSummary As DorleVo.DmsTable
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnDeliveryAddress As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleSupplementaryInvoice))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.btnDeliveryAddress = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.tableSummary = New DorleVo.DmsTable()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabInvDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tabAccessory = New DevExpress.XtraTab.XtraTabPage()
        Me.tabWarranty = New DevExpress.XtraTab.XtraTabPage()
        Me.tabRoadFundTax = New DevExpress.XtraTab.XtraTabPage()
        Me.btnInvoice = New DorleVo.DmsButton()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabInvDetails.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsLookup2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnDeliveryAddress)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1119, 127)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Vehicle / Customer"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 20
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "0"
        Me.DmsLookup2.Description = New String() {"Private", "Business", "Private (Account)", "Business (Account)", "Other Account"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Inv"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(496, 90)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(165, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 49
        Me.DmsLookup2.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup2.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(388, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Private/Business"
        Me.Label5.TextAlign = Nothing
        '
        'btnDeliveryAddress
        '
        Me.btnDeliveryAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeliveryAddress.Appearance.Options.UseFont = True
        Me.btnDeliveryAddress.DefaultButton = False
        Me.btnDeliveryAddress.DmsDataControl = Nothing
        Me.btnDeliveryAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeliveryAddress.Location = New System.Drawing.Point(676, 90)
        Me.btnDeliveryAddress.Name = "btnDeliveryAddress"
        Me.btnDeliveryAddress.Size = New System.Drawing.Size(103, 23)
        Me.btnDeliveryAddress.TabIndex = 46
        Me.btnDeliveryAddress.Text = "Delivery Address"
        Me.btnDeliveryAddress.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 19
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(82, 90)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Vehicle"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(271, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.General
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(11, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Customer"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(82, 59)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Vehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(271, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.General
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(11, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Model"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(82, 29)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Inv"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.General
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(11, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stock No"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.tableSummary)
        Me.GroupBox3.Location = New System.Drawing.Point(704, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(424, 535)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.Text = "Summary"
        '
        'tableSummary
        '
        Me.tableSummary.AllowManualSort = False
        Me.tableSummary.AllowMultiSelect = False
        Me.tableSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableSummary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableSummary.Appearance.Options.UseFont = True
        Me.tableSummary.Backcolor = System.Drawing.Color.Empty
        Me.tableSummary.Checked = False
        Me.tableSummary.Cols = 0
        Me.tableSummary.ColumnAutoSize = True
        Me.tableSummary.DmsDataControl = Nothing
        Me.tableSummary.Location = New System.Drawing.Point(8, 24)
        Me.tableSummary.Name = "tableSummary"
        Me.tableSummary.NoRefresh = False
        Me.tableSummary.Size = New System.Drawing.Size(408, 496)
        Me.tableSummary.TabIndex = 0
        Me.tableSummary.TableStyle = DorleVo.DmsTable.Style.List
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 147)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabInvDetails
        Me.TabControl1.Size = New System.Drawing.Size(682, 540)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabInvDetails, Me.tabAccessory, Me.tabWarranty, Me.tabRoadFundTax})
        '
        'tabInvDetails
        '
        Me.tabInvDetails.Controls.Add(Me.DmsTextBox4)
        Me.tabInvDetails.Controls.Add(Me.Label4)
        Me.tabInvDetails.Name = "tabInvDetails"
        Me.tabInvDetails.Size = New System.Drawing.Size(676, 512)
        Me.tabInvDetails.Text = "Invoice Details"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Inv"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(112, 20)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 1
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Invoice Date"
        Me.Label4.TextAlign = Nothing
        '
        'tabAccessory
        '
        Me.tabAccessory.Name = "tabAccessory"
        Me.tabAccessory.Size = New System.Drawing.Size(554, 512)
        Me.tabAccessory.Text = "Accessories"
        '
        'tabWarranty
        '
        Me.tabWarranty.Name = "tabWarranty"
        Me.tabWarranty.Size = New System.Drawing.Size(554, 512)
        Me.tabWarranty.Text = "Warranties"
        '
        'tabRoadFundTax
        '
        Me.tabRoadFundTax.Name = "tabRoadFundTax"
        Me.tabRoadFundTax.Size = New System.Drawing.Size(554, 512)
        Me.tabRoadFundTax.Text = "Road Tax"
        '
        'btnInvoice
        '
        Me.btnInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvoice.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.btnInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoice.Appearance.Options.UseBackColor = True
        Me.btnInvoice.Appearance.Options.UseFont = True
        Me.btnInvoice.DefaultButton = True
        Me.btnInvoice.DmsDataControl = Nothing
        Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoice.Location = New System.Drawing.Point(1053, 699)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(75, 23)
        Me.btnInvoice.TabIndex = 5
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'frmVehicleSupplementaryInvoice
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1138, 734)
        Me.Controls.Add(Me.btnInvoice)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleSupplementaryInvoice.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleSupplementaryInvoice.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleSupplementaryInvoice"
        Me.Text = "Supplementary Invoice"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnInvoice, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabInvDetails.ResumeLayout(False)
        Me.tabInvDetails.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
