<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssignCosts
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

    Friend WithEvents tblCosts As DorleVo.DmsTable

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtType As DorleVo.DmsLookup
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents txtPrice As DorleVo.DmsTextBox
    Friend WithEvents txtAssignTo As DorleVo.DmsLookup
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssignCosts))
        Me.tblCosts = New DorleVo.DmsTable()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtAssignTo = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtPrice = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtQty = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtType = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.Panel1.SuspendLayout()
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
        'tblCosts
        '
        Me.tblCosts.AllowManualSort = False
        Me.tblCosts.AllowMultiSelect = False
        Me.tblCosts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblCosts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCosts.Appearance.Options.UseFont = True
        Me.tblCosts.Backcolor = System.Drawing.Color.Empty
        Me.tblCosts.Checked = False
        Me.tblCosts.Cols = 0
        Me.tblCosts.ColumnAutoSize = True
        Me.tblCosts.DmsDataControl = Nothing
        Me.tblCosts.Location = New System.Drawing.Point(0, 0)
        Me.tblCosts.Name = "tblCosts"
        Me.tblCosts.NoRefresh = False
        Me.tblCosts.Size = New System.Drawing.Size(1016, 544)
        Me.tblCosts.TabIndex = 1
        Me.tblCosts.TableStyle = DorleVo.DmsTable.Style.Single
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.txtAssignTo)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtPrice)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtQty)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtDescription)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtType)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 560)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 144)
        Me.Panel1.TabIndex = 2
        '
        'txtAssignTo
        '
        Me.txtAssignTo.AllowCreate = False
        Me.txtAssignTo.Amc = 7
        Me.txtAssignTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAssignTo.Appearance.Options.UseFont = True
        Me.txtAssignTo.DefaultValue = Nothing
        Me.txtAssignTo.Description = New String(0) {}
        Me.txtAssignTo.DmsDataControl = Nothing
        Me.txtAssignTo.DmsRecordName = "tblCosts"
        Me.txtAssignTo.IsCompany = False
        Me.txtAssignTo.Location = New System.Drawing.Point(88, 114)
        Me.txtAssignTo.LookupAmc = "0"
        Me.txtAssignTo.LookupData = ""
        Me.txtAssignTo.LookupFileName = "PROFILE.TABLES"
        Me.txtAssignTo.LookupItemName = Nothing
        Me.txtAssignTo.Name = "txtAssignTo"
        Me.txtAssignTo.Size = New System.Drawing.Size(280, 24)
        Me.txtAssignTo.Svmc = 0
        Me.txtAssignTo.TabIndex = 5
        Me.txtAssignTo.Value = New String(0) {}
        Me.txtAssignTo.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Assign to"
        Me.Label5.TextAlign = Nothing
        '
        'txtPrice
        '
        Me.txtPrice.AIPrompt = ""
        Me.txtPrice.Amc = 6
        Me.txtPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.Appearance.Options.UseFont = True
        Me.txtPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPrice.DmsDataControl = Nothing
        Me.txtPrice.Enabled = False
        Me.txtPrice.HintText = ""
        Me.txtPrice.IsModified = False
        Me.txtPrice.IsSage = False
        Me.txtPrice.Location = New System.Drawing.Point(88, 89)
        Me.txtPrice.MultiLine = False
        Me.txtPrice.MultiLineSeperator = "ü"
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Password = False
        Me.txtPrice.ReadOnly = False
        Me.txtPrice.RecordName = "tblCosts"
        Me.txtPrice.SelectionStart = 0
        Me.txtPrice.Size = New System.Drawing.Size(96, 24)
        Me.txtPrice.Svmc = 0
        Me.txtPrice.TabIndex = 4
        Me.txtPrice.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtPrice.Vmc = 1
        Me.txtPrice.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Price"
        Me.Label4.TextAlign = Nothing
        '
        'txtQty
        '
        Me.txtQty.AIPrompt = ""
        Me.txtQty.Amc = 5
        Me.txtQty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Appearance.Options.UseFont = True
        Me.txtQty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtQty.DmsDataControl = Nothing
        Me.txtQty.Enabled = False
        Me.txtQty.HintText = ""
        Me.txtQty.IsModified = False
        Me.txtQty.IsSage = False
        Me.txtQty.Location = New System.Drawing.Point(88, 62)
        Me.txtQty.MultiLine = False
        Me.txtQty.MultiLineSeperator = "ü"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Password = False
        Me.txtQty.ReadOnly = False
        Me.txtQty.RecordName = "tblCosts"
        Me.txtQty.SelectionStart = 0
        Me.txtQty.Size = New System.Drawing.Size(48, 24)
        Me.txtQty.Svmc = 0
        Me.txtQty.TabIndex = 3
        Me.txtQty.Type = DorleVo.DmsTextBox.DataType.UpperCase
        Me.txtQty.Vmc = 1
        Me.txtQty.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Qty"
        Me.Label3.TextAlign = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.AIPrompt = ""
        Me.txtDescription.Amc = 4
        Me.txtDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Appearance.Options.UseFont = True
        Me.txtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.Enabled = False
        Me.txtDescription.HintText = ""
        Me.txtDescription.IsModified = False
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(88, 36)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.ReadOnly = False
        Me.txtDescription.RecordName = "tblCosts"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(320, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.UpperCase
        Me.txtDescription.Vmc = 1
        Me.txtDescription.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'txtType
        '
        Me.txtType.AllowCreate = False
        Me.txtType.Amc = 1
        Me.txtType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Appearance.Options.UseFont = True
        Me.txtType.DefaultValue = "1"
        Me.txtType.Description = New String() {"Labour", "Parts"}
        Me.txtType.DmsDataControl = Nothing
        Me.txtType.DmsRecordName = "tblCosts"
        Me.txtType.Enabled = False
        Me.txtType.IsCompany = False
        Me.txtType.Location = New System.Drawing.Point(88, 8)
        Me.txtType.LookupAmc = "0"
        Me.txtType.LookupData = ""
        Me.txtType.LookupFileName = "PROFILE.TABLES"
        Me.txtType.LookupItemName = Nothing
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(136, 24)
        Me.txtType.Svmc = 0
        Me.txtType.TabIndex = 1
        Me.txtType.Value = New String() {"1", "2"}
        Me.txtType.Vmc = 1
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Type"
        Me.Label1.TextAlign = Nothing
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseBorderColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.AppearanceHovered.Options.UseBackColor = True
        Me.btnUpdate.AppearanceHovered.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(904, 672)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'frmAssignCosts
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tblCosts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAssignCosts.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAssignCosts.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAssignCosts"
        Me.Text = "Assign Costs [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tblCosts, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
