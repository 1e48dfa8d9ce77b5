<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsTransactionBilling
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsTransactionBilling))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptBilling = New DorleVo.DmsReport()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnReport = New DorleVo.DmsButton()
        Me.btnInvoice = New DorleVo.DmsButton()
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
        'rptBilling
        '
        Me.rptBilling.AllowColumnMove = True
        Me.rptBilling.AllowSort = True
        Me.rptBilling.AllowUpdate = False
        Me.rptBilling.AllowUpdateOnBlur = False
        Me.rptBilling.AlternatingRows = False
        Me.rptBilling.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptBilling.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBilling.Appearance.Options.UseBorderColor = True
        Me.rptBilling.Appearance.Options.UseFont = True
        Me.rptBilling.AutoFilter = True
        Me.rptBilling.CaptionHeight = 0
        Me.rptBilling.CollapseColor = System.Drawing.Color.Empty
        Me.rptBilling.ComboBoxSource = Nothing
        Me.rptBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBilling.DataMember = ""
        Me.rptBilling.DataSource = Nothing
        Me.rptBilling.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptBilling.DmsDataControl = DmsData1
        Me.rptBilling.ExpandColor = System.Drawing.Color.Empty
        Me.rptBilling.ExportInProgress = False
        Me.rptBilling.FetchRowStyles = False
        Me.rptBilling.FilterBar = False
        Me.rptBilling.GroupBar = False
        Me.rptBilling.GroupByCaption = Nothing
        Me.rptBilling.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.rptBilling.Heading = Nothing
        Me.rptBilling.Location = New System.Drawing.Point(12, 62)
        Me.rptBilling.LookupDataSource = Nothing
        Me.rptBilling.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptBilling.MarqueeStyle = Nothing
        Me.rptBilling.MultiSelect = False
        Me.rptBilling.Name = "rptBilling"
        Me.rptBilling.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBilling.ScrollTrack = False
        Me.rptBilling.ShowSelectedCell = True
        Me.rptBilling.Size = New System.Drawing.Size(1292, 638)
        Me.rptBilling.SourceDataView = Nothing
        Me.rptBilling.TabIndex = 2
        Me.rptBilling.ToolTipController = Nothing
        Me.rptBilling.WrapCellPointer = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(22, 10)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel1.TabIndex = 3
        Me.DmsLabel1.Text = "Date"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(22, 30)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(141, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        '
        'btnReport
        '
        Me.btnReport.DefaultButton = False
        Me.btnReport.DmsDataControl = Nothing
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReport.Location = New System.Drawing.Point(195, 10)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(106, 46)
        Me.btnReport.TabIndex = 5
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'btnInvoice
        '
        Me.btnInvoice.DefaultButton = False
        Me.btnInvoice.DmsDataControl = Nothing
        Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoice.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnInvoice.Location = New System.Drawing.Point(355, 10)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(106, 46)
        Me.btnInvoice.TabIndex = 6
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'frmDmsTransactionBilling
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 728)
        Me.Controls.Add(Me.btnInvoice)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.rptBilling)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsTransactionBilling.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDmsTransactionBilling"
        Me.Text = "Monthly Transaction Billing"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptBilling, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnReport, 0)
        Me.Controls.SetChildIndex(Me.btnInvoice, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptBilling As DorleVo.DmsReport
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents btnInvoice As DorleVo.DmsButton
End Class
