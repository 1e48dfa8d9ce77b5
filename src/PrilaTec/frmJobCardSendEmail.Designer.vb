<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobCardSendEmail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobCardSendEmail))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.rptTemplates = New DorleVo.DmsReport()
        Me.DmsHTMLEmail1 = New DorleVo.DmsHTMLEmail()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.btnSendEmail = New DorleVo.DmsButton()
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
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(1002, 37)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(76, 13)
        Me.DmsLabel2.TabIndex = 3
        Me.DmsLabel2.Text = "Select Template"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'rptTemplates
        '
        Me.rptTemplates.AllowColumnMove = True
        Me.rptTemplates.AllowSort = True
        Me.rptTemplates.AllowUpdate = False
        Me.rptTemplates.AllowUpdateOnBlur = False
        Me.rptTemplates.AlternatingRows = False
        Me.rptTemplates.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptTemplates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTemplates.Appearance.Options.UseBorderColor = True
        Me.rptTemplates.Appearance.Options.UseFont = True
        Me.rptTemplates.AutoFilter = True
        Me.rptTemplates.CaptionHeight = 0
        Me.rptTemplates.CollapseColor = System.Drawing.Color.Empty
        Me.rptTemplates.ComboBoxSource = Nothing
        Me.rptTemplates.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTemplates.DataMember = ""
        Me.rptTemplates.DataSource = Nothing
        Me.rptTemplates.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptTemplates.DmsDataControl = clsDmsData1
        Me.rptTemplates.ExpandColor = System.Drawing.Color.Empty
        Me.rptTemplates.ExportInProgress = False
        Me.rptTemplates.FetchRowStyles = False
        Me.rptTemplates.FilterBar = False
        Me.rptTemplates.GroupBar = False
        Me.rptTemplates.GroupByCaption = Nothing
        Me.rptTemplates.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Group
        Me.rptTemplates.Heading = Nothing
        Me.rptTemplates.Location = New System.Drawing.Point(1002, 56)
        Me.rptTemplates.LookupDataSource = Nothing
        Me.rptTemplates.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptTemplates.MarqueeStyle = Nothing
        Me.rptTemplates.MultiSelect = False
        Me.rptTemplates.Name = "rptTemplates"
        Me.rptTemplates.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTemplates.ScrollTrack = False
        Me.rptTemplates.ShowSelectedCell = True
        Me.rptTemplates.Size = New System.Drawing.Size(284, 622)
        Me.rptTemplates.SourceDataView = Nothing
        Me.rptTemplates.TabIndex = 4
        Me.rptTemplates.ToolTipController = Nothing
        Me.rptTemplates.WrapCellPointer = False
        '
        'DmsHTMLEmail1
        '
        Me.DmsHTMLEmail1.DmsDataControl = Nothing
        Me.DmsHTMLEmail1.DmsRecordName = ""
        Me.DmsHTMLEmail1.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><met" &
    "a content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body " &
    "bgcolor=""#ffffff""></body></html>"
        Me.DmsHTMLEmail1.Location = New System.Drawing.Point(12, 127)
        Me.DmsHTMLEmail1.Name = "DmsHTMLEmail1"
        Me.DmsHTMLEmail1.ShowFields = False
        Me.DmsHTMLEmail1.Size = New System.Drawing.Size(1177, 667)
        Me.DmsHTMLEmail1.TabIndex = 5
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 75)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel1.TabIndex = 6
        Me.DmsLabel1.Text = "Subject"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(12, 37)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(12, 13)
        Me.DmsLabel3.TabIndex = 7
        Me.DmsLabel3.Text = "To"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(134, 37)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Email"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(790, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(134, 75)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Email"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(790, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox2.Vmc = 0
        '
        'btnSendEmail
        '
        Me.btnSendEmail.DefaultButton = False
        Me.btnSendEmail.DmsDataControl = Nothing
        Me.btnSendEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendEmail.Location = New System.Drawing.Point(1211, 757)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(75, 23)
        Me.btnSendEmail.TabIndex = 10
        Me.btnSendEmail.Text = "Send"
        Me.btnSendEmail.UseVisualStyleBackColor = False
        '
        'frmJobCardSendEmail
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1323, 806)
        Me.Controls.Add(Me.btnSendEmail)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.rptTemplates)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsHTMLEmail1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmJobCardSendEmail.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmJobCardSendEmail"
        Me.Text = "Send Email"
        Me.Controls.SetChildIndex(Me.DmsHTMLEmail1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.rptTemplates, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.btnSendEmail, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents rptTemplates As DorleVo.DmsReport
    Friend WithEvents DmsHTMLEmail1 As DorleVo.DmsHTMLEmail
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnSendEmail As DorleVo.DmsButton
End Class
