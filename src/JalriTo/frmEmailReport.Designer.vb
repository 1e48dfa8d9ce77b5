<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmailReport))
        Dim DmsDataControl3 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.EmailReport = New DorleVo.DmsReport
        Me.GroupControl1 = New DorleVo.DmsGroupControl
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.info2 = New DorleVo.DmsLabel
        Me.info1 = New DorleVo.DmsLabel
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        'EmailReport
        '
        Me.EmailReport.AllowColumnMove = True
        Me.EmailReport.AllowSort = True
        Me.EmailReport.AllowUpdate = False
        Me.EmailReport.AllowUpdateOnBlur = False
        Me.EmailReport.AlternatingRows = False
        Me.EmailReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EmailReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailReport.Appearance.Options.UseFont = True
        Me.EmailReport.AutoFilter = True
        Me.EmailReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailReport.CaptionHeight = 0
        Me.EmailReport.CollapseColor = System.Drawing.Color.Empty
        Me.EmailReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmailReport.DataMember = ""
        Me.EmailReport.DataSource = Nothing
        Me.EmailReport.DataView = Nothing
        DmsDataControl3.NoEvents = False
        DmsDataControl3.OperatingSilent = False
        DmsDataControl3.SessionId = ""
        Me.EmailReport.DmsDataControl = DmsDataControl3
        Me.EmailReport.ExpandColor = System.Drawing.Color.Empty
        Me.EmailReport.FetchRowStyles = False
        Me.EmailReport.FilterBar = False
        Me.EmailReport.GroupBar = False
        Me.EmailReport.GroupByCaption = Nothing
        Me.EmailReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GFM_DEFAULT
        Me.EmailReport.Heading = Nothing
        Me.EmailReport.Location = New System.Drawing.Point(3, 106)
        Me.EmailReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.VS_CARDVIEW
        Me.EmailReport.MarqueeStyle = Nothing
        Me.EmailReport.MultiSelect = False
        Me.EmailReport.Name = "EmailReport"
        Me.EmailReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmailReport.ScrollTrack = False
        Me.EmailReport.ShowSelectedCell = True
        Me.EmailReport.Size = New System.Drawing.Size(906, 464)
        Me.EmailReport.SourceDataView = Nothing
        Me.EmailReport.TabIndex = 1
        Me.EmailReport.ToolTipController = Nothing
        Me.EmailReport.WrapCellPointer = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Controls.Add(Me.info2)
        Me.GroupControl1.Controls.Add(Me.info1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(906, 100)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "About this email campaign"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(202, 65)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "camp"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(119, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 16
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(202, 33)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "camp"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 15
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox1.Vmc = 0
        '
        'info2
        '
        Me.info2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2.Appearance.Options.UseFont = True
        Me.info2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.info2.ImageAlign = Nothing
        Me.info2.Location = New System.Drawing.Point(9, 65)
        Me.info2.Name = "info2"
        Me.info2.Size = New System.Drawing.Size(136, 13)
        Me.info2.TabIndex = 14
        Me.info2.Text = "Used emails in this campaign"
        Me.info2.TextAlign = Nothing
        '
        'info1
        '
        Me.info1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.Appearance.Options.UseFont = True
        Me.info1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.info1.ImageAlign = Nothing
        Me.info1.Location = New System.Drawing.Point(9, 33)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(180, 13)
        Me.info1.TabIndex = 13
        Me.info1.Text = "Last time used Emails in this campaign"
        Me.info1.TextAlign = Nothing
        '
        'frmEmailReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(911, 600)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.EmailReport)
        Me.Name = "frmEmailReport"
        Me.Text = "Email Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.EmailReport, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EmailReport As DorleVo.DmsReport
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents info2 As DorleVo.DmsLabel
    Friend WithEvents info1 As DorleVo.DmsLabel
End Class
