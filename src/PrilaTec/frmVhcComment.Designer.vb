<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVhcComment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVhcComment))
        Me.lblComment = New DorleVo.DmsLabel()
        Me.txtComment = New DorleVo.DmsTextBox()
        Me.lblDays = New DorleVo.DmsLabel()
        Me.txtDays = New DorleVo.DmsTextBox()
        Me.lblStatus = New DorleVo.DmsLabel()
        Me.ddlStatus = New DorleVo.DmsLookup()
        Me.btnSave = New DorleVo.DmsButton()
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
        'lblComment
        '
        Me.lblComment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblComment.ImageAlign = Nothing
        Me.lblComment.Location = New System.Drawing.Point(42, 38)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(45, 13)
        Me.lblComment.TabIndex = 2
        Me.lblComment.Text = "Comment"
        Me.lblComment.TextAlign = Nothing
        '
        'txtComment
        '
        Me.txtComment.AIPrompt = ""
        Me.txtComment.Amc = 1
        Me.txtComment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComment.DmsDataControl = Nothing
        Me.txtComment.HintText = ""
        Me.txtComment.IsModified = False
        Me.txtComment.IsSage = False
        Me.txtComment.Location = New System.Drawing.Point(102, 33)
        Me.txtComment.MultiLine = False
        Me.txtComment.MultiLineSeperator = "ü"
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Password = False
        Me.txtComment.ReadOnly = False
        Me.txtComment.RecordName = "tmp"
        Me.txtComment.SelectionStart = 0
        Me.txtComment.Size = New System.Drawing.Size(441, 26)
        Me.txtComment.Svmc = 0
        Me.txtComment.TabIndex = 3
        Me.txtComment.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.txtComment.Vmc = 0
        Me.txtComment.WordWrap = False
        '
        'lblDays
        '
        Me.lblDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDays.ImageAlign = Nothing
        Me.lblDays.Location = New System.Drawing.Point(63, 83)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(24, 13)
        Me.lblDays.TabIndex = 4
        Me.lblDays.Text = "Days"
        Me.lblDays.TextAlign = Nothing
        '
        'txtDays
        '
        Me.txtDays.AIPrompt = ""
        Me.txtDays.Amc = 2
        Me.txtDays.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDays.DmsDataControl = Nothing
        Me.txtDays.HintText = ""
        Me.txtDays.IsModified = False
        Me.txtDays.IsSage = False
        Me.txtDays.Location = New System.Drawing.Point(102, 78)
        Me.txtDays.MultiLine = False
        Me.txtDays.MultiLineSeperator = "ü"
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Password = False
        Me.txtDays.ReadOnly = False
        Me.txtDays.RecordName = "tmp"
        Me.txtDays.SelectionStart = 0
        Me.txtDays.Size = New System.Drawing.Size(60, 26)
        Me.txtDays.Svmc = 0
        Me.txtDays.TabIndex = 5
        Me.txtDays.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.txtDays.Vmc = 0
        Me.txtDays.WordWrap = False
        '
        'lblStatus
        '
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.ImageAlign = Nothing
        Me.lblStatus.Location = New System.Drawing.Point(56, 124)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(31, 13)
        Me.lblStatus.TabIndex = 6
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = Nothing
        '
        'ddlStatus
        '
        Me.ddlStatus.AllowCreate = False
        Me.ddlStatus.Amc = 3
        Me.ddlStatus.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlStatus.Appearance.Options.UseFont = True
        Me.ddlStatus.DefaultValue = Nothing
        Me.ddlStatus.Description = New String() {"Red", "Amber", "Green"}
        Me.ddlStatus.DmsDataControl = Nothing
        Me.ddlStatus.DmsRecordName = "tmp"
        Me.ddlStatus.IsCompany = False
        Me.ddlStatus.Location = New System.Drawing.Point(102, 120)
        Me.ddlStatus.LookupAmc = "0"
        Me.ddlStatus.LookupData = ""
        Me.ddlStatus.LookupFileName = "PROFILE.TABLES"
        Me.ddlStatus.LookupItemName = Nothing
        Me.ddlStatus.Name = "ddlStatus"
        Me.ddlStatus.Size = New System.Drawing.Size(168, 24)
        Me.ddlStatus.Svmc = 0
        Me.ddlStatus.TabIndex = 7
        Me.ddlStatus.Value = New String() {"Red", "Amber", "Green"}
        Me.ddlStatus.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(468, 151)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmVhcComment
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 201)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.ddlStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lblComment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmVhcComment.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVhcComment.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVhcComment"
        Me.Text = "Comment [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblComment, 0)
        Me.Controls.SetChildIndex(Me.txtComment, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.txtDays, 0)
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.ddlStatus, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblComment As DorleVo.DmsLabel
    Friend WithEvents txtComment As DorleVo.DmsTextBox
    Friend WithEvents lblDays As DorleVo.DmsLabel
    Friend WithEvents txtDays As DorleVo.DmsTextBox
    Friend WithEvents lblStatus As DorleVo.DmsLabel
    Friend WithEvents ddlStatus As DorleVo.DmsLookup
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
