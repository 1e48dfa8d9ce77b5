<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateLink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateLink))
        Me.URLinsert = New System.Windows.Forms.Panel()
        Me.DMSTextBox = New System.Windows.Forms.TextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsURL = New DorleVo.DmsTextBox()
        Me.EnquiryPanel = New System.Windows.Forms.Panel()
        Me.Change = New DorleVo.DmsButton()
        Me.SalesGr = New System.Windows.Forms.TextBox()
        Me.rptGroups = New DorleVo.DmsReport()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.salesname = New System.Windows.Forms.ListBox()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.URLinsert.SuspendLayout()
        Me.EnquiryPanel.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 474)
        Me.StatusBar1.Size = New System.Drawing.Size(601, 24)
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
        'URLinsert
        '
        Me.URLinsert.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.URLinsert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.URLinsert.Controls.Add(Me.DMSTextBox)
        Me.URLinsert.Controls.Add(Me.DmsButton3)
        Me.URLinsert.Controls.Add(Me.DmsURL)
        Me.URLinsert.Controls.Add(Me.EnquiryPanel)
        Me.URLinsert.Controls.Add(Me.DmsButton1)
        Me.URLinsert.Controls.Add(Me.DmsButton2)
        Me.URLinsert.Controls.Add(Me.Label4)
        Me.URLinsert.Controls.Add(Me.Label5)
        Me.URLinsert.Location = New System.Drawing.Point(3, 2)
        Me.URLinsert.Name = "URLinsert"
        Me.URLinsert.Size = New System.Drawing.Size(601, 466)
        Me.URLinsert.TabIndex = 9
        Me.URLinsert.Visible = False
        '
        'DMSTextBox
        '
        Me.DMSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DMSTextBox.Location = New System.Drawing.Point(15, 33)
        Me.DMSTextBox.Name = "DMSTextBox"
        Me.DMSTextBox.Size = New System.Drawing.Size(200, 22)
        Me.DMSTextBox.TabIndex = 53
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(321, 114)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(101, 23)
        Me.DmsButton3.TabIndex = 52
        Me.DmsButton3.Text = "Test URL"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsURL
        '
        Me.DmsURL.Amc = 4
        Me.DmsURL.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsURL.Appearance.Options.UseFont = True
        Me.DmsURL.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsURL.DmsDataControl = Nothing
        Me.DmsURL.IsModified = False
        Me.DmsURL.IsSage = False
        Me.DmsURL.Location = New System.Drawing.Point(15, 84)
        Me.DmsURL.MultiLine = False
        Me.DmsURL.MultiLineSeperator = "ü"
        Me.DmsURL.Name = "DmsURL"
        Me.DmsURL.Password = False
        Me.DmsURL.RecordName = "Tmpdata"
        Me.DmsURL.SelectionStart = CType(0, Object)
        Me.DmsURL.Size = New System.Drawing.Size(407, 24)
        Me.DmsURL.Svmc = 1
        Me.DmsURL.TabIndex = 51
        Me.DmsURL.Type = DorleVo.DmsTextBox.DataType.IsText
        Me.DmsURL.Vmc = 1
        '
        'EnquiryPanel
        '
        Me.EnquiryPanel.Controls.Add(Me.Change)
        Me.EnquiryPanel.Controls.Add(Me.SalesGr)
        Me.EnquiryPanel.Controls.Add(Me.rptGroups)
        Me.EnquiryPanel.Controls.Add(Me.DmsCheckBox1)
        Me.EnquiryPanel.Controls.Add(Me.DmsLookup1)
        Me.EnquiryPanel.Controls.Add(Me.salesname)
        Me.EnquiryPanel.Controls.Add(Me.btnAdd)
        Me.EnquiryPanel.Controls.Add(Me.Label6)
        Me.EnquiryPanel.Controls.Add(Me.Label7)
        Me.EnquiryPanel.Controls.Add(Me.DmsTextBox2)
        Me.EnquiryPanel.Controls.Add(Me.DmsTextBox1)
        Me.EnquiryPanel.Controls.Add(Me.Label8)
        Me.EnquiryPanel.Location = New System.Drawing.Point(3, 143)
        Me.EnquiryPanel.Name = "EnquiryPanel"
        Me.EnquiryPanel.Size = New System.Drawing.Size(587, 318)
        Me.EnquiryPanel.TabIndex = 48
        '
        'Change
        '
        Me.Change.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change.Appearance.Options.UseFont = True
        Me.Change.DefaultButton = False
        Me.Change.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Change.Location = New System.Drawing.Point(30, 241)
        Me.Change.Name = "Change"
        Me.Change.Size = New System.Drawing.Size(107, 23)
        Me.Change.TabIndex = 71
        Me.Change.Text = "Change sales group"
        Me.Change.UseVisualStyleBackColor = False
        '
        'SalesGr
        '
        Me.SalesGr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesGr.Location = New System.Drawing.Point(30, 203)
        Me.SalesGr.Name = "SalesGr"
        Me.SalesGr.ReadOnly = True
        Me.SalesGr.Size = New System.Drawing.Size(200, 22)
        Me.SalesGr.TabIndex = 70
        '
        'rptGroups
        '
        Me.rptGroups.AllowColumnMove = True
        Me.rptGroups.AllowSort = False
        Me.rptGroups.AllowUpdate = False
        Me.rptGroups.AllowUpdateOnBlur = False
        Me.rptGroups.AlternatingRows = False
        Me.rptGroups.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.rptGroups.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptGroups.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGroups.Appearance.Options.UseBackColor = True
        Me.rptGroups.Appearance.Options.UseBorderColor = True
        Me.rptGroups.Appearance.Options.UseFont = True
        Me.rptGroups.AutoFilter = True
        Me.rptGroups.CaptionHeight = 0
        Me.rptGroups.CollapseColor = System.Drawing.Color.Empty
        Me.rptGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGroups.DataMember = ""
        Me.rptGroups.DataSource = Nothing
        Me.rptGroups.DataView = Nothing
        Me.rptGroups.DmsDataControl = Nothing
        Me.rptGroups.ExpandColor = System.Drawing.Color.Empty
        Me.rptGroups.FetchRowStyles = False
        Me.rptGroups.FilterBar = False
        Me.rptGroups.GroupBar = False
        Me.rptGroups.GroupByCaption = Nothing
        Me.rptGroups.GroupSummary = DorleVo.DmsReport.GroupFooterMode.TopLevel
        Me.rptGroups.Heading = Nothing
        Me.rptGroups.Location = New System.Drawing.Point(257, 171)
        Me.rptGroups.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptGroups.MarqueeStyle = Nothing
        Me.rptGroups.MultiSelect = False
        Me.rptGroups.Name = "rptGroups"
        Me.rptGroups.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGroups.ScrollTrack = False
        Me.rptGroups.ShowSelectedCell = True
        Me.rptGroups.Size = New System.Drawing.Size(230, 135)
        Me.rptGroups.SourceDataView = Nothing
        Me.rptGroups.TabIndex = 69
        Me.rptGroups.ToolTipController = Nothing
        Me.rptGroups.Visible = False
        Me.rptGroups.WrapCellPointer = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 4
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(289, 23)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Use Sales Person from Customer Record as default?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Tmpdata"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(277, 19)
        Me.DmsCheckBox1.Svmc = 4
        Me.DmsCheckBox1.TabIndex = 65
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Salesman"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(430, 127)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "6"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(154, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 64
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Visible = False
        Me.DmsLookup1.Vmc = 0
        '
        'salesname
        '
        Me.salesname.FormattingEnabled = True
        Me.salesname.Location = New System.Drawing.Point(402, 26)
        Me.salesname.Name = "salesname"
        Me.salesname.Size = New System.Drawing.Size(182, 82)
        Me.salesname.TabIndex = 63
        Me.salesname.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(482, 98)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(50, 23)
        Me.btnAdd.TabIndex = 60
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        Me.btnAdd.Visible = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(36, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(188, 13)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Sales Sales Group to Allocate Contacts "
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(9, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Message for Sales Task"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(12, 80)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Tmpdata"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(398, 80)
        Me.DmsTextBox2.Svmc = 3
        Me.DmsTextBox2.TabIndex = 59
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.IsText
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 4
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(219, 21)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Tmpdata"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox1.Svmc = 2
        Me.DmsTextBox1.TabIndex = 56
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.IsNumber
        Me.DmsTextBox1.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(9, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(179, 13)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Follow Ups per Day per Staff Member"
        Me.Label8.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(532, 85)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(55, 23)
        Me.DmsButton1.TabIndex = 46
        Me.DmsButton1.Text = "Delete"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(532, 12)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(55, 23)
        Me.DmsButton2.TabIndex = 45
        Me.DmsButton2.Text = "OK"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(12, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "URL"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(12, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Text"
        Me.Label5.TextAlign = Nothing
        '
        'frmCreateLink
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 498)
        Me.Controls.Add(Me.URLinsert)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCreateLink"
        Me.Text = "frmCreateLink"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.URLinsert, 0)
        Me.URLinsert.ResumeLayout(False)
        Me.URLinsert.PerformLayout()
        Me.EnquiryPanel.ResumeLayout(False)
        Me.EnquiryPanel.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents URLinsert As System.Windows.Forms.Panel
    Friend WithEvents DMSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsURL As DorleVo.DmsTextBox
    Friend WithEvents EnquiryPanel As System.Windows.Forms.Panel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents salesname As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents rptGroups As DorleVo.DmsReport
    Friend WithEvents Change As DorleVo.DmsButton
    Friend WithEvents SalesGr As System.Windows.Forms.TextBox
End Class
