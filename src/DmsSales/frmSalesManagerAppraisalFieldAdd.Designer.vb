<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesManagerAppraisalFieldAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesManagerAppraisalFieldAdd))
        Dim clsDmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnAddOptions = New DorleVo.DmsButton()
        Me.btnAddRepairs = New DorleVo.DmsButton()
        Me.rptRepairs = New DorleVo.DmsReport()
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(28, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(28, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Description"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(28, 88)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Type"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(28, 127)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Options"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(28, 248)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Repairs"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(134, 17)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Field"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(219, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 7
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(134, 49)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Field"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(444, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 8
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 3
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Drop Down with Image", "Drop Down", "Text", "Text (With Image)", "Image", "Check Box (with Image)", "Check Box", "Numeric"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Field"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(134, 88)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(318, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 9
        Me.DmsLookup1.Value = New String() {"dropdownwithimage", "dropdown", "text", "textwithimage", "image", "checkboxwithimage", "checkbox", "numeric"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(134, 127)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ý"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Field"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(318, 100)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 10
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'btnAddOptions
        '
        Me.btnAddOptions.DefaultButton = False
        Me.btnAddOptions.DmsDataControl = Nothing
        Me.btnAddOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddOptions.Location = New System.Drawing.Point(467, 204)
        Me.btnAddOptions.Name = "btnAddOptions"
        Me.btnAddOptions.Size = New System.Drawing.Size(75, 23)
        Me.btnAddOptions.TabIndex = 12
        Me.btnAddOptions.Text = "Add"
        Me.btnAddOptions.UseVisualStyleBackColor = False
        '
        'btnAddRepairs
        '
        Me.btnAddRepairs.DefaultButton = False
        Me.btnAddRepairs.DmsDataControl = Nothing
        Me.btnAddRepairs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddRepairs.Location = New System.Drawing.Point(467, 337)
        Me.btnAddRepairs.Name = "btnAddRepairs"
        Me.btnAddRepairs.Size = New System.Drawing.Size(75, 23)
        Me.btnAddRepairs.TabIndex = 13
        Me.btnAddRepairs.Text = "Add"
        Me.btnAddRepairs.UseVisualStyleBackColor = False
        '
        'rptRepairs
        '
        Me.rptRepairs.AllowColumnMove = True
        Me.rptRepairs.AllowSort = True
        Me.rptRepairs.AllowUpdate = False
        Me.rptRepairs.AllowUpdateOnBlur = False
        Me.rptRepairs.AlternatingRows = False
        Me.rptRepairs.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptRepairs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptRepairs.Appearance.Options.UseBorderColor = True
        Me.rptRepairs.Appearance.Options.UseFont = True
        Me.rptRepairs.AutoFilter = True
        Me.rptRepairs.CaptionHeight = 0
        Me.rptRepairs.CollapseColor = System.Drawing.Color.Empty
        Me.rptRepairs.ComboBoxSource = Nothing
        Me.rptRepairs.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptRepairs.DataMember = ""
        Me.rptRepairs.DataSource = Nothing
        Me.rptRepairs.DataView = Nothing
        clsDmsData4.NoEvents = False
        clsDmsData4.OperatingSilent = False
        clsDmsData4.SessionId = ""
        Me.rptRepairs.DmsDataControl = clsDmsData4
        Me.rptRepairs.ExpandColor = System.Drawing.Color.Empty
        Me.rptRepairs.ExportInProgress = False
        Me.rptRepairs.FetchRowStyles = False
        Me.rptRepairs.FilterBar = False
        Me.rptRepairs.GroupBar = False
        Me.rptRepairs.GroupByCaption = Nothing
        Me.rptRepairs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DMSGROUPFOOTER_ACROSSCOLS
        Me.rptRepairs.Heading = Nothing
        Me.rptRepairs.Location = New System.Drawing.Point(136, 263)
        Me.rptRepairs.LookupDataSource = Nothing
        Me.rptRepairs.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptRepairs.MarqueeStyle = Nothing
        Me.rptRepairs.MultiSelect = False
        Me.rptRepairs.Name = "rptRepairs"
        Me.rptRepairs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptRepairs.ScrollTrack = False
        Me.rptRepairs.ShowSelectedCell = True
        Me.rptRepairs.Size = New System.Drawing.Size(316, 97)
        Me.rptRepairs.SourceDataView = Nothing
        Me.rptRepairs.TabIndex = 14
        Me.rptRepairs.ToolTipController = Nothing
        Me.rptRepairs.WrapCellPointer = False
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(567, 478)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 47)
        Me.btnClose.TabIndex = 15
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmSalesManagerAppraisalFieldAdd
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 550)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.rptRepairs)
        Me.Controls.Add(Me.btnAddRepairs)
        Me.Controls.Add(Me.btnAddOptions)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesManagerAppraisalFieldAdd.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSalesManagerAppraisalFieldAdd"
        Me.Text = "frmSalesManagerAppraisalFieldAdd"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.LabelControl4, 0)
        Me.Controls.SetChildIndex(Me.LabelControl5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.btnAddOptions, 0)
        Me.Controls.SetChildIndex(Me.btnAddRepairs, 0)
        Me.Controls.SetChildIndex(Me.rptRepairs, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnAddOptions As DorleVo.DmsButton
    Friend WithEvents btnAddRepairs As DorleVo.DmsButton
    Friend WithEvents rptRepairs As DorleVo.DmsReport
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
