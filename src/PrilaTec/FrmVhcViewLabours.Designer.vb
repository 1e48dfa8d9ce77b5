Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmVhcViewLabours
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVhcViewLabours))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.RptVhcLabours = New DorleVo.DmsReport()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.BtnVhcCancel = New DorleVo.DmsButton()
        Me.lblComment = New DorleVo.DmsLabel()
        Me.txtComment = New DorleVo.DmsTextBox()
        Me.btnSaveComment = New DorleVo.DmsButton()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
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
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.RptVhcLabours)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 62)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(553, 313)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.Text = "Select vhc labour to edit"
        '
        'RptVhcLabours
        '
        Me.RptVhcLabours.AllowColumnMove = True
        Me.RptVhcLabours.AllowSort = True
        Me.RptVhcLabours.AllowUpdate = False
        Me.RptVhcLabours.AllowUpdateOnBlur = False
        Me.RptVhcLabours.AlternatingRows = False
        Me.RptVhcLabours.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptVhcLabours.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcLabours.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhcLabours.Appearance.Options.UseBorderColor = True
        Me.RptVhcLabours.Appearance.Options.UseFont = True
        Me.RptVhcLabours.AutoFilter = True
        Me.RptVhcLabours.CacheResults = False
        Me.RptVhcLabours.CaptionHeight = 0
        Me.RptVhcLabours.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcLabours.ComboBoxSource = Nothing
        Me.RptVhcLabours.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcLabours.DataMember = ""
        Me.RptVhcLabours.DataSource = Nothing
        Me.RptVhcLabours.DataView = Nothing
        Me.RptVhcLabours.DisableDefaultRightClick = False
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.RptVhcLabours.DmsDataControl = DmsDataControl1
        Me.RptVhcLabours.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcLabours.ExportInProgress = False
        Me.RptVhcLabours.FetchRowStyles = False
        Me.RptVhcLabours.FilterBar = False
        Me.RptVhcLabours.GroupBar = False
        Me.RptVhcLabours.GroupByCaption = Nothing
        Me.RptVhcLabours.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hide
        Me.RptVhcLabours.Heading = Nothing
        Me.RptVhcLabours.Location = New System.Drawing.Point(9, 30)
        Me.RptVhcLabours.LookupDataSource = Nothing
        Me.RptVhcLabours.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptVhcLabours.MarqueeStyle = Nothing
        Me.RptVhcLabours.MultiSelect = False
        Me.RptVhcLabours.Name = "RptVhcLabours"
        Me.RptVhcLabours.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcLabours.ScrollTrack = False
        Me.RptVhcLabours.ShowSelectedCell = True
        Me.RptVhcLabours.Size = New System.Drawing.Size(534, 272)
        Me.RptVhcLabours.SourceDataView = Nothing
        Me.RptVhcLabours.TabIndex = 17
        Me.RptVhcLabours.ToolTipController = Nothing
        Me.RptVhcLabours.WrapCellPointer = False
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 196
        Me.DmsTextBox30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(-790, 661)
        Me.DmsTextBox30.MultiLine = True
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "JobCard"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(872, 64)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 3
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'BtnVhcCancel
        '
        Me.BtnVhcCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnVhcCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnVhcCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVhcCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnVhcCancel.Appearance.Options.UseBackColor = True
        Me.BtnVhcCancel.Appearance.Options.UseFont = True
        Me.BtnVhcCancel.Appearance.Options.UseForeColor = True
        Me.BtnVhcCancel.DefaultButton = False
        Me.BtnVhcCancel.DmsDataControl = Nothing
        Me.BtnVhcCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVhcCancel.Location = New System.Drawing.Point(232, 390)
        Me.BtnVhcCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnVhcCancel.Name = "BtnVhcCancel"
        Me.BtnVhcCancel.Size = New System.Drawing.Size(105, 28)
        Me.BtnVhcCancel.TabIndex = 33
        Me.BtnVhcCancel.Text = "Cancel"
        Me.BtnVhcCancel.UseVisualStyleBackColor = False
        '
        'lblComment
        '
        Me.lblComment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblComment.ImageAlign = Nothing
        Me.lblComment.Location = New System.Drawing.Point(21, 12)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(65, 13)
        Me.lblComment.TabIndex = 34
        Me.lblComment.Text = "Vhc Comment"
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
        Me.txtComment.Location = New System.Drawing.Point(21, 31)
        Me.txtComment.MultiLine = False
        Me.txtComment.MultiLineSeperator = "ü"
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Password = False
        Me.txtComment.ReadOnly = False
        Me.txtComment.RecordName = "vhcComment"
        Me.txtComment.SelectionStart = 0
        Me.txtComment.Size = New System.Drawing.Size(433, 26)
        Me.txtComment.Svmc = 0
        Me.txtComment.TabIndex = 35
        Me.txtComment.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtComment.Vmc = 0
        Me.txtComment.WordWrap = False
        '
        'btnSaveComment
        '
        Me.btnSaveComment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveComment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveComment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveComment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveComment.Appearance.Options.UseBackColor = True
        Me.btnSaveComment.Appearance.Options.UseFont = True
        Me.btnSaveComment.Appearance.Options.UseForeColor = True
        Me.btnSaveComment.DefaultButton = False
        Me.btnSaveComment.DmsDataControl = Nothing
        Me.btnSaveComment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveComment.Location = New System.Drawing.Point(460, 31)
        Me.btnSaveComment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveComment.Name = "btnSaveComment"
        Me.btnSaveComment.Size = New System.Drawing.Size(105, 28)
        Me.btnSaveComment.TabIndex = 36
        Me.btnSaveComment.Text = "Save"
        Me.btnSaveComment.UseVisualStyleBackColor = False
        '
        'FrmVhcViewLabours
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 432)
        Me.Controls.Add(Me.btnSaveComment)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.BtnVhcCancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmVhcViewLabours.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmVhcViewLabours.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmVhcViewLabours"
        Me.Text = "View Vhc Labours [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.BtnVhcCancel, 0)
        Me.Controls.SetChildIndex(Me.lblComment, 0)
        Me.Controls.SetChildIndex(Me.txtComment, 0)
        Me.Controls.SetChildIndex(Me.btnSaveComment, 0)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox3 As DmsGroupControl
    Friend WithEvents RptVhcLabours As DmsReport
    Friend WithEvents DmsTextBox30 As DmsTextBox
    Friend WithEvents BtnVhcCancel As DmsButton
    Friend WithEvents lblComment As DmsLabel
    Friend WithEvents txtComment As DmsTextBox
    Friend WithEvents btnSaveComment As DmsButton
End Class
