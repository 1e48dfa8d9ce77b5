<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpelSalesAi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImpelSalesAi))
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.TbxPartnerID = New DorleVo.DmsTextBox()
        Me.LblPartnerID = New DorleVo.DmsLabel()
        Me.LblAPIKey = New DorleVo.DmsLabel()
        Me.TbxAPIKey = New DorleVo.DmsTextBox()
        Me.TbxDealerID = New DorleVo.DmsTextBox()
        Me.LblDealerID = New DorleVo.DmsLabel()
        Me.TbxAPIUrl = New DorleVo.DmsTextBox()
        Me.LblAPIUrl = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.BtnSetup = New DorleVo.DmsButton()
        Me.tblAvailableSources = New DorleVo.DmsTable()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.tblSelectedSources = New DorleVo.DmsTable()
        Me.BtnAddField = New DorleVo.DmsButton()
        Me.BtnRemoveField = New DorleVo.DmsButton()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 5
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(37, 30)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Enable Sales AI"
        Me.DmsCheckBox1.RecordName = "SalesAIParams"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(141, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'TbxPartnerID
        '
        Me.TbxPartnerID.AIPrompt = ""
        Me.TbxPartnerID.Amc = 1
        Me.TbxPartnerID.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbxPartnerID.DmsDataControl = Nothing
        Me.TbxPartnerID.HintText = ""
        Me.TbxPartnerID.IsModified = False
        Me.TbxPartnerID.IsSage = False
        Me.TbxPartnerID.Location = New System.Drawing.Point(37, 105)
        Me.TbxPartnerID.MultiLine = False
        Me.TbxPartnerID.MultiLineSeperator = "ü"
        Me.TbxPartnerID.Name = "TbxPartnerID"
        Me.TbxPartnerID.Password = False
        Me.TbxPartnerID.ReadOnly = False
        Me.TbxPartnerID.RecordName = "SalesAIParams"
        Me.TbxPartnerID.SelectionStart = CType(0, Object)
        Me.TbxPartnerID.Size = New System.Drawing.Size(166, 26)
        Me.TbxPartnerID.Svmc = 0
        Me.TbxPartnerID.TabIndex = 3
        Me.TbxPartnerID.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.TbxPartnerID.Visible = False
        Me.TbxPartnerID.Vmc = 0
        Me.TbxPartnerID.WordWrap = False
        '
        'LblPartnerID
        '
        Me.LblPartnerID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblPartnerID.ImageAlign = Nothing
        Me.LblPartnerID.Location = New System.Drawing.Point(37, 86)
        Me.LblPartnerID.Name = "LblPartnerID"
        Me.LblPartnerID.Size = New System.Drawing.Size(50, 13)
        Me.LblPartnerID.TabIndex = 4
        Me.LblPartnerID.Text = "Partner ID"
        Me.LblPartnerID.TextAlign = Nothing
        '
        'LblAPIKey
        '
        Me.LblAPIKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAPIKey.ImageAlign = Nothing
        Me.LblAPIKey.Location = New System.Drawing.Point(254, 86)
        Me.LblAPIKey.Name = "LblAPIKey"
        Me.LblAPIKey.Size = New System.Drawing.Size(38, 13)
        Me.LblAPIKey.TabIndex = 6
        Me.LblAPIKey.Text = "API Key"
        Me.LblAPIKey.TextAlign = Nothing
        '
        'TbxAPIKey
        '
        Me.TbxAPIKey.AIPrompt = ""
        Me.TbxAPIKey.Amc = 2
        Me.TbxAPIKey.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbxAPIKey.DmsDataControl = Nothing
        Me.TbxAPIKey.HintText = ""
        Me.TbxAPIKey.IsModified = False
        Me.TbxAPIKey.IsSage = False
        Me.TbxAPIKey.Location = New System.Drawing.Point(254, 105)
        Me.TbxAPIKey.MultiLine = False
        Me.TbxAPIKey.MultiLineSeperator = "ü"
        Me.TbxAPIKey.Name = "TbxAPIKey"
        Me.TbxAPIKey.Password = False
        Me.TbxAPIKey.ReadOnly = False
        Me.TbxAPIKey.RecordName = "SalesAIParams"
        Me.TbxAPIKey.SelectionStart = CType(0, Object)
        Me.TbxAPIKey.Size = New System.Drawing.Size(166, 26)
        Me.TbxAPIKey.Svmc = 0
        Me.TbxAPIKey.TabIndex = 7
        Me.TbxAPIKey.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.TbxAPIKey.Visible = False
        Me.TbxAPIKey.Vmc = 0
        Me.TbxAPIKey.WordWrap = False
        '
        'TbxDealerID
        '
        Me.TbxDealerID.AIPrompt = ""
        Me.TbxDealerID.Amc = 3
        Me.TbxDealerID.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbxDealerID.DmsDataControl = Nothing
        Me.TbxDealerID.HintText = ""
        Me.TbxDealerID.IsModified = False
        Me.TbxDealerID.IsSage = False
        Me.TbxDealerID.Location = New System.Drawing.Point(37, 175)
        Me.TbxDealerID.MultiLine = False
        Me.TbxDealerID.MultiLineSeperator = "ü"
        Me.TbxDealerID.Name = "TbxDealerID"
        Me.TbxDealerID.Password = False
        Me.TbxDealerID.ReadOnly = False
        Me.TbxDealerID.RecordName = "SalesAIParams"
        Me.TbxDealerID.SelectionStart = CType(0, Object)
        Me.TbxDealerID.Size = New System.Drawing.Size(166, 26)
        Me.TbxDealerID.Svmc = 0
        Me.TbxDealerID.TabIndex = 9
        Me.TbxDealerID.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.TbxDealerID.Visible = False
        Me.TbxDealerID.Vmc = 0
        Me.TbxDealerID.WordWrap = False
        '
        'LblDealerID
        '
        Me.LblDealerID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblDealerID.ImageAlign = Nothing
        Me.LblDealerID.Location = New System.Drawing.Point(37, 156)
        Me.LblDealerID.Name = "LblDealerID"
        Me.LblDealerID.Size = New System.Drawing.Size(45, 13)
        Me.LblDealerID.TabIndex = 8
        Me.LblDealerID.Text = "Dealer ID"
        Me.LblDealerID.TextAlign = Nothing
        '
        'TbxAPIUrl
        '
        Me.TbxAPIUrl.AIPrompt = ""
        Me.TbxAPIUrl.Amc = 4
        Me.TbxAPIUrl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbxAPIUrl.DmsDataControl = Nothing
        Me.TbxAPIUrl.HintText = ""
        Me.TbxAPIUrl.IsModified = False
        Me.TbxAPIUrl.IsSage = False
        Me.TbxAPIUrl.Location = New System.Drawing.Point(254, 175)
        Me.TbxAPIUrl.MultiLine = False
        Me.TbxAPIUrl.MultiLineSeperator = "ü"
        Me.TbxAPIUrl.Name = "TbxAPIUrl"
        Me.TbxAPIUrl.Password = False
        Me.TbxAPIUrl.ReadOnly = False
        Me.TbxAPIUrl.RecordName = "SalesAIParams"
        Me.TbxAPIUrl.SelectionStart = CType(0, Object)
        Me.TbxAPIUrl.Size = New System.Drawing.Size(166, 26)
        Me.TbxAPIUrl.Svmc = 0
        Me.TbxAPIUrl.TabIndex = 11
        Me.TbxAPIUrl.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.TbxAPIUrl.Visible = False
        Me.TbxAPIUrl.Vmc = 0
        Me.TbxAPIUrl.WordWrap = False
        '
        'LblAPIUrl
        '
        Me.LblAPIUrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAPIUrl.ImageAlign = Nothing
        Me.LblAPIUrl.Location = New System.Drawing.Point(254, 156)
        Me.LblAPIUrl.Name = "LblAPIUrl"
        Me.LblAPIUrl.Size = New System.Drawing.Size(33, 13)
        Me.LblAPIUrl.TabIndex = 10
        Me.LblAPIUrl.Text = "API Url"
        Me.LblAPIUrl.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(646, 398)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(68, 27)
        Me.DmsButton2.TabIndex = 13
        Me.DmsButton2.Text = "Save"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(720, 398)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(68, 27)
        Me.DmsButton1.TabIndex = 14
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'BtnSetup
        '
        Me.BtnSetup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSetup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSetup.Appearance.Options.UseBackColor = True
        Me.BtnSetup.Appearance.Options.UseForeColor = True
        Me.BtnSetup.DefaultButton = False
        Me.BtnSetup.DmsDataControl = Nothing
        Me.BtnSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSetup.Location = New System.Drawing.Point(555, 398)
        Me.BtnSetup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSetup.Name = "BtnSetup"
        Me.BtnSetup.Size = New System.Drawing.Size(85, 27)
        Me.BtnSetup.TabIndex = 15
        Me.BtnSetup.Text = "Confirm Setup"
        Me.BtnSetup.UseVisualStyleBackColor = False
        '
        'tblAvailableSources
        '
        Me.tblAvailableSources.AllowManualSort = False
        Me.tblAvailableSources.AllowMultiSelect = False
        Me.tblAvailableSources.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAvailableSources.Appearance.Options.UseFont = True
        Me.tblAvailableSources.Backcolor = System.Drawing.Color.Empty
        Me.tblAvailableSources.Checked = False
        Me.tblAvailableSources.Cols = 0
        Me.tblAvailableSources.ColumnAutoSize = True
        Me.tblAvailableSources.DmsDataControl = Nothing
        Me.tblAvailableSources.Location = New System.Drawing.Point(49, 237)
        Me.tblAvailableSources.Name = "tblAvailableSources"
        Me.tblAvailableSources.NoRefresh = False
        Me.tblAvailableSources.Size = New System.Drawing.Size(129, 172)
        Me.tblAvailableSources.TabIndex = 16
        Me.tblAvailableSources.TableStyle = DorleVo.DmsTable.Style.list
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(49, 218)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 17
        Me.DmsLabel1.Text = "Available Sources"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(266, 218)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel2.TabIndex = 19
        Me.DmsLabel2.Text = "Selected Sources"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'tblSelectedSources
        '
        Me.tblSelectedSources.AllowManualSort = False
        Me.tblSelectedSources.AllowMultiSelect = False
        Me.tblSelectedSources.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSelectedSources.Appearance.Options.UseFont = True
        Me.tblSelectedSources.Backcolor = System.Drawing.Color.Empty
        Me.tblSelectedSources.Checked = False
        Me.tblSelectedSources.Cols = 0
        Me.tblSelectedSources.ColumnAutoSize = True
        Me.tblSelectedSources.DmsDataControl = Nothing
        Me.tblSelectedSources.Location = New System.Drawing.Point(266, 237)
        Me.tblSelectedSources.Name = "tblSelectedSources"
        Me.tblSelectedSources.NoRefresh = False
        Me.tblSelectedSources.Size = New System.Drawing.Size(129, 172)
        Me.tblSelectedSources.TabIndex = 18
        Me.tblSelectedSources.TableStyle = DorleVo.DmsTable.Style.list
        '
        'BtnAddField
        '
        Me.BtnAddField.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddField.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddField.Appearance.Options.UseBackColor = True
        Me.BtnAddField.Appearance.Options.UseForeColor = True
        Me.BtnAddField.DefaultButton = False
        Me.BtnAddField.DmsDataControl = Nothing
        Me.BtnAddField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddField.Location = New System.Drawing.Point(201, 296)
        Me.BtnAddField.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddField.Name = "BtnAddField"
        Me.BtnAddField.Size = New System.Drawing.Size(41, 23)
        Me.BtnAddField.TabIndex = 20
        Me.BtnAddField.Text = ">>"
        Me.BtnAddField.UseVisualStyleBackColor = False
        '
        'BtnRemoveField
        '
        Me.BtnRemoveField.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRemoveField.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRemoveField.Appearance.Options.UseBackColor = True
        Me.BtnRemoveField.Appearance.Options.UseForeColor = True
        Me.BtnRemoveField.DefaultButton = False
        Me.BtnRemoveField.DmsDataControl = Nothing
        Me.BtnRemoveField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemoveField.Location = New System.Drawing.Point(201, 325)
        Me.BtnRemoveField.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnRemoveField.Name = "BtnRemoveField"
        Me.BtnRemoveField.Size = New System.Drawing.Size(41, 23)
        Me.BtnRemoveField.TabIndex = 21
        Me.BtnRemoveField.Text = "<<"
        Me.BtnRemoveField.UseVisualStyleBackColor = False
        '
        'frmImpelSalesAi
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.BtnRemoveField)
        Me.Controls.Add(Me.BtnAddField)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.tblSelectedSources)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.tblAvailableSources)
        Me.Controls.Add(Me.BtnSetup)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.TbxAPIUrl)
        Me.Controls.Add(Me.LblAPIUrl)
        Me.Controls.Add(Me.TbxDealerID)
        Me.Controls.Add(Me.LblDealerID)
        Me.Controls.Add(Me.TbxAPIKey)
        Me.Controls.Add(Me.LblAPIKey)
        Me.Controls.Add(Me.LblPartnerID)
        Me.Controls.Add(Me.TbxPartnerID)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmImpelSalesAi.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmImpelSalesAi.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmImpelSalesAi"
        Me.Text = "frmImpelSalesAi [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.TbxPartnerID, 0)
        Me.Controls.SetChildIndex(Me.LblPartnerID, 0)
        Me.Controls.SetChildIndex(Me.LblAPIKey, 0)
        Me.Controls.SetChildIndex(Me.TbxAPIKey, 0)
        Me.Controls.SetChildIndex(Me.LblDealerID, 0)
        Me.Controls.SetChildIndex(Me.TbxDealerID, 0)
        Me.Controls.SetChildIndex(Me.LblAPIUrl, 0)
        Me.Controls.SetChildIndex(Me.TbxAPIUrl, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.BtnSetup, 0)
        Me.Controls.SetChildIndex(Me.tblAvailableSources, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.tblSelectedSources, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.BtnAddField, 0)
        Me.Controls.SetChildIndex(Me.BtnRemoveField, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents TbxPartnerID As DorleVo.DmsTextBox
    Friend WithEvents LblPartnerID As DorleVo.DmsLabel
    Friend WithEvents LblAPIKey As DorleVo.DmsLabel
    Friend WithEvents TbxAPIKey As DorleVo.DmsTextBox
    Friend WithEvents TbxDealerID As DorleVo.DmsTextBox
    Friend WithEvents LblDealerID As DorleVo.DmsLabel
    Friend WithEvents TbxAPIUrl As DorleVo.DmsTextBox
    Friend WithEvents LblAPIUrl As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents BtnSetup As DorleVo.DmsButton
    Friend WithEvents tblAvailableSources As DorleVo.DmsTable
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents tblSelectedSources As DorleVo.DmsTable
    Friend WithEvents BtnAddField As DorleVo.DmsButton
    Friend WithEvents BtnRemoveField As DorleVo.DmsButton
End Class
