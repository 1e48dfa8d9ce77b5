<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordBillingEnquiry
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New DorleVo.DmsButton()
        Me.LabelInvoiceNumber = New DorleVo.DmsLabel()
        Me.InvoiceNumber = New DorleVo.DmsTextBox()
        Me.LabelInvoiceDate = New DorleVo.DmsLabel()
        Me.InvoiceDate = New DorleVo.DmsTextBox()
        Me.LabelCurrency = New DorleVo.DmsLabel()
        Me.Currency = New DorleVo.DmsTextBox()
        Me.LabelLineAmount = New DorleVo.DmsLabel()
        Me.TotalLineAmount = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.PartsBillReport = New DorleVo.DmsReport()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(-1, 570)
        Me.StatusBar1.Size = New System.Drawing.Size(1149, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1061, 532)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'LabelInvoiceNumber
        '
        Me.LabelInvoiceNumber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelInvoiceNumber.ImageAlign = Nothing
        Me.LabelInvoiceNumber.Location = New System.Drawing.Point(37, 45)
        Me.LabelInvoiceNumber.Name = "LabelInvoiceNumber"
        Me.LabelInvoiceNumber.Size = New System.Drawing.Size(88, 13)
        Me.LabelInvoiceNumber.TabIndex = 5
        Me.LabelInvoiceNumber.Text = "Document Number"
        Me.LabelInvoiceNumber.TextAlign = Nothing
        '
        'InvoiceNumber
        '
        Me.InvoiceNumber.Amc = 1
        Me.InvoiceNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.InvoiceNumber.DmsDataControl = Nothing
        Me.InvoiceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumber.IsSage = False
        Me.InvoiceNumber.Location = New System.Drawing.Point(148, 45)
        Me.InvoiceNumber.MultiLine = False
        Me.InvoiceNumber.MultiLineSeperator = "ü"
        Me.InvoiceNumber.Name = "InvoiceNumber"
        Me.InvoiceNumber.Password = False
        Me.InvoiceNumber.RecordName = "billingRec"
        Me.InvoiceNumber.SelectionStart = 0
        Me.InvoiceNumber.Size = New System.Drawing.Size(136, 24)
        Me.InvoiceNumber.Svmc = 0
        Me.InvoiceNumber.TabIndex = 8
        Me.InvoiceNumber.Type = DorleVo.DmsTextBox.DataType.String
        Me.InvoiceNumber.Vmc = 0
        '
        'LabelInvoiceDate
        '
        Me.LabelInvoiceDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelInvoiceDate.ImageAlign = Nothing
        Me.LabelInvoiceDate.Location = New System.Drawing.Point(37, 78)
        Me.LabelInvoiceDate.Name = "LabelInvoiceDate"
        Me.LabelInvoiceDate.Size = New System.Drawing.Size(73, 13)
        Me.LabelInvoiceDate.TabIndex = 9
        Me.LabelInvoiceDate.Text = "Document date"
        Me.LabelInvoiceDate.TextAlign = Nothing
        '
        'InvoiceDate
        '
        Me.InvoiceDate.Amc = 2
        Me.InvoiceDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.InvoiceDate.DmsDataControl = Nothing
        Me.InvoiceDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDate.IsSage = False
        Me.InvoiceDate.Location = New System.Drawing.Point(148, 79)
        Me.InvoiceDate.MultiLine = False
        Me.InvoiceDate.MultiLineSeperator = "ü"
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Password = False
        Me.InvoiceDate.RecordName = "billingRec"
        Me.InvoiceDate.SelectionStart = 0
        Me.InvoiceDate.Size = New System.Drawing.Size(136, 24)
        Me.InvoiceDate.Svmc = 0
        Me.InvoiceDate.TabIndex = 10
        Me.InvoiceDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.InvoiceDate.Vmc = 0
        '
        'LabelCurrency
        '
        Me.LabelCurrency.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelCurrency.ImageAlign = Nothing
        Me.LabelCurrency.Location = New System.Drawing.Point(370, 45)
        Me.LabelCurrency.Name = "LabelCurrency"
        Me.LabelCurrency.Size = New System.Drawing.Size(44, 13)
        Me.LabelCurrency.TabIndex = 13
        Me.LabelCurrency.Text = "Currency"
        Me.LabelCurrency.TextAlign = Nothing
        '
        'Currency
        '
        Me.Currency.Amc = 3
        Me.Currency.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Currency.DmsDataControl = Nothing
        Me.Currency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Currency.IsSage = False
        Me.Currency.Location = New System.Drawing.Point(486, 45)
        Me.Currency.MultiLine = False
        Me.Currency.MultiLineSeperator = "ü"
        Me.Currency.Name = "Currency"
        Me.Currency.Password = False
        Me.Currency.RecordName = "billingRec"
        Me.Currency.SelectionStart = 0
        Me.Currency.Size = New System.Drawing.Size(136, 24)
        Me.Currency.Svmc = 0
        Me.Currency.TabIndex = 14
        Me.Currency.Type = DorleVo.DmsTextBox.DataType.String
        Me.Currency.Vmc = 0
        '
        'LabelLineAmount
        '
        Me.LabelLineAmount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelLineAmount.ImageAlign = Nothing
        Me.LabelLineAmount.Location = New System.Drawing.Point(370, 79)
        Me.LabelLineAmount.Name = "LabelLineAmount"
        Me.LabelLineAmount.Size = New System.Drawing.Size(86, 13)
        Me.LabelLineAmount.TabIndex = 19
        Me.LabelLineAmount.Text = "Total Line Amount"
        Me.LabelLineAmount.TextAlign = Nothing
        '
        'TotalLineAmount
        '
        Me.TotalLineAmount.Amc = 4
        Me.TotalLineAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TotalLineAmount.DmsDataControl = Nothing
        Me.TotalLineAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLineAmount.IsSage = False
        Me.TotalLineAmount.Location = New System.Drawing.Point(486, 79)
        Me.TotalLineAmount.MultiLine = False
        Me.TotalLineAmount.MultiLineSeperator = "ü"
        Me.TotalLineAmount.Name = "TotalLineAmount"
        Me.TotalLineAmount.Password = False
        Me.TotalLineAmount.RecordName = "billingRec"
        Me.TotalLineAmount.SelectionStart = 0
        Me.TotalLineAmount.Size = New System.Drawing.Size(136, 24)
        Me.TotalLineAmount.Svmc = 0
        Me.TotalLineAmount.TabIndex = 20
        Me.TotalLineAmount.Type = DorleVo.DmsTextBox.DataType.Number
        Me.TotalLineAmount.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(37, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Ford Parts Billing Details"
        Me.Label9.TextAlign = Nothing
        '
        'PartsBillReport
        '
        Me.PartsBillReport.AllowColumnMove = True
        Me.PartsBillReport.AllowSort = True
        Me.PartsBillReport.AllowUpdate = False
        Me.PartsBillReport.AllowUpdateOnBlur = False
        Me.PartsBillReport.AlternatingRows = False
        Me.PartsBillReport.Appearance.BackColor = System.Drawing.Color.White
        Me.PartsBillReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.PartsBillReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsBillReport.Appearance.Options.UseBackColor = True
        Me.PartsBillReport.Appearance.Options.UseBorderColor = True
        Me.PartsBillReport.Appearance.Options.UseFont = True
        Me.PartsBillReport.AutoFilter = True
        Me.PartsBillReport.CaptionHeight = 0
        Me.PartsBillReport.CollapseColor = System.Drawing.Color.Empty
        Me.PartsBillReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.PartsBillReport.DataMember = ""
        Me.PartsBillReport.DataSource = Nothing
        Me.PartsBillReport.DataView = Nothing
        Me.PartsBillReport.DmsDataControl = Nothing
        Me.PartsBillReport.ExpandColor = System.Drawing.Color.Empty
        Me.PartsBillReport.FetchRowStyles = False
        Me.PartsBillReport.FilterBar = False
        Me.PartsBillReport.GroupBar = False
        Me.PartsBillReport.GroupByCaption = Nothing
        Me.PartsBillReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.PartsBillReport.Heading = Nothing
        Me.PartsBillReport.Location = New System.Drawing.Point(37, 120)
        Me.PartsBillReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.ReportView
        Me.PartsBillReport.MarqueeStyle = Nothing
        Me.PartsBillReport.MultiSelect = False
        Me.PartsBillReport.Name = "PartsBillReport"
        Me.PartsBillReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PartsBillReport.ScrollTrack = False
        Me.PartsBillReport.ShowSelectedCell = True
        Me.PartsBillReport.Size = New System.Drawing.Size(1099, 392)
        Me.PartsBillReport.SourceDataView = Nothing
        Me.PartsBillReport.TabIndex = 22
        Me.PartsBillReport.ToolTipController = Nothing
        Me.PartsBillReport.WrapCellPointer = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(844, 532)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(190, 23)
        Me.DmsButton1.TabIndex = 23
        Me.DmsButton1.Text = "Remove Document and Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmFordBillingEnquiry
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1149, 594)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.PartsBillReport)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TotalLineAmount)
        Me.Controls.Add(Me.LabelLineAmount)
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.LabelCurrency)
        Me.Controls.Add(Me.InvoiceDate)
        Me.Controls.Add(Me.LabelInvoiceDate)
        Me.Controls.Add(Me.InvoiceNumber)
        Me.Controls.Add(Me.LabelInvoiceNumber)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordBillingEnquiry"
        Me.Text = "Ford Billing Details"
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelInvoiceNumber, 0)
        Me.Controls.SetChildIndex(Me.InvoiceNumber, 0)
        Me.Controls.SetChildIndex(Me.LabelInvoiceDate, 0)
        Me.Controls.SetChildIndex(Me.InvoiceDate, 0)
        Me.Controls.SetChildIndex(Me.LabelCurrency, 0)
        Me.Controls.SetChildIndex(Me.Currency, 0)
        Me.Controls.SetChildIndex(Me.LabelLineAmount, 0)
        Me.Controls.SetChildIndex(Me.TotalLineAmount, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.PartsBillReport, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelInvoiceNumber As DorleVo.DmsLabel
    Friend WithEvents InvoiceNumber As DorleVo.DmsTextBox
    Friend WithEvents LabelInvoiceDate As DorleVo.DmsLabel
    Friend WithEvents InvoiceDate As DorleVo.DmsTextBox
    Friend WithEvents LabelCurrency As DorleVo.DmsLabel
    Friend WithEvents Currency As DorleVo.DmsTextBox
    Friend WithEvents LabelLineAmount As DorleVo.DmsLabel
    Friend WithEvents TotalLineAmount As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents PartsBillReport As DorleVo.DmsReport
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
