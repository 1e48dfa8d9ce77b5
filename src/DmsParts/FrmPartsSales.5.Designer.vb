Partial Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPartsSales))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        '
        'BtnAddPart
        '
        Me.BtnAddPart.Appearance.Options.UseBackColor = True
        Me.BtnAddPart.Appearance.Options.UseBorderColor = True
        Me.BtnAddPart.Appearance.Options.UseFont = True
        Me.BtnAddPart.Appearance.Options.UseForeColor = True
        Me.BtnAddPart.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.BtnAddPart.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnAddPart.AppearanceHovered.Options.UseBackColor = True
        Me.BtnAddPart.AppearanceHovered.Options.UseForeColor = True
        Me.BtnAddPart.DefaultButton = True
        Me.BtnAddPart.DmsDataControl = Nothing
        Me.BtnAddPart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddPart.ImageOptions.Image = CType(resources.GetObject("BtnAddPart.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnAddPart.Location = New System.Drawing.Point(319, 371)
        Me.BtnAddPart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddPart.Name = "BtnAddPart"
        Me.BtnAddPart.Size = New System.Drawing.Size(99, 48)
        Me.BtnAddPart.TabIndex = 3
        Me.BtnAddPart.Text = "Add (F3)"
        Me.BtnAddPart.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(50, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Description"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'TxtDescription
        '
        Me.TxtDescription.AIPrompt = ""
        Me.TxtDescription.Amc = 3
        Me.TxtDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescription.Appearance.Options.UseFont = True
        Me.TxtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtDescription.DmsDataControl = Nothing
        Me.TxtDescription.HintText = ""
        Me.TxtDescription.IsModified = False
        Me.TxtDescription.IsSage = False
        Me.TxtDescription.Location = New System.Drawing.Point(115, 66)
        Me.TxtDescription.MultiLine = False
        Me.TxtDescription.MultiLineSeperator = "ü"
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtDescription.Password = False
        Me.TxtDescription.ReadOnly = True
        Me.TxtDescription.RecordName = "PartDetail"
        Me.TxtDescription.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TxtDescription.SelectionStart = 0
        Me.TxtDescription.Size = New System.Drawing.Size(208, 24)
        Me.TxtDescription.Svmc = 0
        Me.TxtDescription.TabIndex = 6
        Me.TxtDescription.TabStop = False
        Me.TxtDescription.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.TxtDescription.Vmc = 0
        Me.TxtDescription.WordWrap = False
        '
        'TxtPrice
        '
        Me.TxtPrice.AIPrompt = ""
        Me.TxtPrice.Amc = 4
        Me.TxtPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrice.Appearance.Options.UseFont = True
        Me.TxtPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtPrice.DmsDataControl = Nothing
        Me.TxtPrice.Enabled = False
        Me.TxtPrice.HintText = ""
        Me.TxtPrice.IsModified = False
        Me.TxtPrice.IsSage = False
        Me.TxtPrice.Location = New System.Drawing.Point(115, 141)
        Me.TxtPrice.MultiLine = False
        Me.TxtPrice.MultiLineSeperator = "ü"
        Me.TxtPrice.Name = "TxtPrice"
        Me.TxtPrice.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtPrice.Password = False
        Me.TxtPrice.ReadOnly = True
        Me.TxtPrice.RecordName = "Part"
        Me.TxtPrice.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TxtPrice.SelectionStart = 0
        Me.TxtPrice.Size = New System.Drawing.Size(96, 24)
        Me.TxtPrice.Svmc = 0
        Me.TxtPrice.TabIndex = 4
        Me.TxtPrice.TabStop = False
        Me.TxtPrice.Type = DorleVo.DmsTextBox.DataType.dtDecimal
        Me.TxtPrice.Vmc = 0
        Me.TxtPrice.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(46, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Price (each)"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(114, 106)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Part"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(84, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Qty"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'TxtPartNo
        '
        Me.TxtPartNo.AIPrompt = ""
        Me.TxtPartNo.Amc = 1
        Me.TxtPartNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPartNo.Appearance.Options.UseFont = True
        Me.TxtPartNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtPartNo.DmsDataControl = Nothing
        Me.TxtPartNo.HintText = ""
        Me.TxtPartNo.IsModified = False
        Me.TxtPartNo.IsSage = False
        Me.TxtPartNo.Location = New System.Drawing.Point(115, 31)
        Me.TxtPartNo.MultiLine = False
        Me.TxtPartNo.MultiLineSeperator = "ü"
        Me.TxtPartNo.Name = "TxtPartNo"
        Me.TxtPartNo.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtPartNo.Password = False
        Me.TxtPartNo.ReadOnly = False
        Me.TxtPartNo.RecordName = "Part"
        Me.TxtPartNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TxtPartNo.SelectionStart = 0
        Me.TxtPartNo.Size = New System.Drawing.Size(208, 24)
        Me.TxtPartNo.Svmc = 0
        Me.TxtPartNo.TabIndex = 1
        Me.TxtPartNo.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.TxtPartNo.Vmc = 0
        Me.TxtPartNo.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(67, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Part No"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'RptInvoice
        '
        Me.RptInvoice.AllowColumnMove = False
        Me.RptInvoice.AllowSort = False
        Me.RptInvoice.AllowUpdate = False
        Me.RptInvoice.AllowUpdateOnBlur = False
        Me.RptInvoice.AlternatingRows = False
        Me.RptInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptInvoice.Appearance.Options.UseFont = True
        Me.RptInvoice.AutoFilter = True
        Me.RptInvoice.CacheResults = False
        Me.RptInvoice.CaptionHeight = 17
        Me.RptInvoice.CollapseColor = System.Drawing.Color.Black
        Me.RptInvoice.ComboBoxSource = Nothing
        Me.RptInvoice.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptInvoice.DataMember = ""
        Me.RptInvoice.DataSource = Nothing
        Me.RptInvoice.DataView = Nothing
        Me.RptInvoice.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.RptInvoice.DmsDataControl = DmsData1
        Me.RptInvoice.ExpandColor = System.Drawing.Color.Black
        Me.RptInvoice.ExportInProgress = False
        Me.RptInvoice.FetchRowStyles = True
        Me.RptInvoice.FilterBar = False
        Me.RptInvoice.GroupBar = False
        Me.RptInvoice.GroupByCaption = "Drag a column header here to group by that column"
        Me.RptInvoice.GroupSummary = DorleVo.DmsReport.GroupFooterMode.gsNone
        Me.RptInvoice.Heading = "Report"
        Me.RptInvoice.Location = New System.Drawing.Point(9, 9)
        Me.RptInvoice.LookupDataSource = Nothing
        Me.RptInvoice.MainViewStyle = DorleVo.DmsReport.ViewStyles.vsGridView
        Me.RptInvoice.MarqueeStyle = Nothing
        Me.RptInvoice.MultiSelect = False
        Me.RptInvoice.Name = "RptInvoice"
        Me.RptInvoice.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptInvoice.ScrollTrack = False
        Me.RptInvoice.ShowSelectedCell = True
        Me.RptInvoice.Size = New System.Drawing.Size(851, 334)
        Me.RptInvoice.SourceDataView = Nothing
        Me.RptInvoice.TabIndex = 2
        Me.RptInvoice.TimeAwareColouring = False
        Me.RptInvoice.ToolTipController = Nothing
        Me.RptInvoice.WrapCellPointer = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(776, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Total"
        Me.Label5.TextAlign = "MiddleRight"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(674, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "VAT"
        Me.Label6.TextAlign = "MiddleRight"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(556, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Goods"
        Me.Label7.TextAlign = "MiddleRight"
        '
        'TxtGoods
        '
        Me.TxtGoods.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtGoods.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGoods.Appearance.Options.UseFont = True
        Me.TxtGoods.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtGoods.ImageAlign = Nothing
        Me.TxtGoods.Location = New System.Drawing.Point(556, 51)
        Me.TxtGoods.Name = "TxtGoods"
        Me.TxtGoods.Size = New System.Drawing.Size(55, 24)
        Me.TxtGoods.TabIndex = 6
        Me.TxtGoods.Text = "Goods"
        Me.TxtGoods.TextAlign = "MiddleRight"
        '
        'TxtVat
        '
        Me.TxtVat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtVat.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVat.Appearance.Options.UseFont = True
        Me.TxtVat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtVat.ImageAlign = Nothing
        Me.TxtVat.Location = New System.Drawing.Point(676, 51)
        Me.TxtVat.Name = "TxtVat"
        Me.TxtVat.Size = New System.Drawing.Size(30, 24)
        Me.TxtVat.TabIndex = 7
        Me.TxtVat.Text = "Vat"
        Me.TxtVat.TextAlign = "MiddleRight"
        '
        'TxtTotal
        '
        Me.TxtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TxtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.Appearance.Options.UseBackColor = True
        Me.TxtTotal.Appearance.Options.UseFont = True
        Me.TxtTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtTotal.ImageAlign = Nothing
        Me.TxtTotal.Location = New System.Drawing.Point(771, 51)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(54, 25)
        Me.TxtTotal.TabIndex = 8
        Me.TxtTotal.Text = "Total"
        Me.TxtTotal.TextAlign = "MiddleRight"
        '
        'TabControl1
        '
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(4, 23)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabInvoice
        Me.TabControl1.Size = New System.Drawing.Size(872, 393)
        Me.TabControl1.TabIndex = 17
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabInvoice, Me.TabPartsOnJob, Me.TabJobcard, Me.TabVRM, Me.TabKits, Me.TabPickList, Me.TpVhcDetails, Me.TpVhcs, Me.TabServiceHistory})
        Me.TabControl1.TabStop = False
        '
        'TabInvoice
        '
        Me.TabInvoice.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabInvoice.Appearance.PageClient.Options.UseBackColor = True
        Me.TabInvoice.Controls.Add(Me.RptInvoice)
        Me.TabInvoice.Name = "TabInvoice"
        Me.TabInvoice.Size = New System.Drawing.Size(868, 352)
        Me.TabInvoice.Text = "Invoice"
        '
        'TabPartsOnJob
        '
        Me.TabPartsOnJob.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPartsOnJob.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPartsOnJob.Controls.Add(Me.BtnExportPartsJobList)
        Me.TabPartsOnJob.Controls.Add(Me.BtnPrintJobPartsList)
        Me.TabPartsOnJob.Controls.Add(Me.TablePartsOnJob)
        Me.TabPartsOnJob.Name = "TabPartsOnJob"
        Me.TabPartsOnJob.Size = New System.Drawing.Size(868, 352)
        Me.TabPartsOnJob.Text = "Parts on Job"
        '
        'BtnExportPartsJobList
        '
        Me.BtnExportPartsJobList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExportPartsJobList.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnExportPartsJobList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportPartsJobList.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnExportPartsJobList.Appearance.Options.UseBackColor = True
        Me.BtnExportPartsJobList.Appearance.Options.UseFont = True
        Me.BtnExportPartsJobList.Appearance.Options.UseForeColor = True
        Me.BtnExportPartsJobList.DefaultButton = False
        Me.BtnExportPartsJobList.DmsDataControl = Nothing
        Me.BtnExportPartsJobList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExportPartsJobList.Location = New System.Drawing.Point(775, 273)
        Me.BtnExportPartsJobList.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnExportPartsJobList.Name = "BtnExportPartsJobList"
        Me.BtnExportPartsJobList.Size = New System.Drawing.Size(75, 23)
        Me.BtnExportPartsJobList.TabIndex = 2
        Me.BtnExportPartsJobList.Text = "Export"
        Me.BtnExportPartsJobList.UseVisualStyleBackColor = False
        '
        'BtnPrintJobPartsList
        '
        Me.BtnPrintJobPartsList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintJobPartsList.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnPrintJobPartsList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintJobPartsList.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnPrintJobPartsList.Appearance.Options.UseBackColor = True
        Me.BtnPrintJobPartsList.Appearance.Options.UseFont = True
        Me.BtnPrintJobPartsList.Appearance.Options.UseForeColor = True
        Me.BtnPrintJobPartsList.DefaultButton = False
        Me.BtnPrintJobPartsList.DmsDataControl = Nothing
        Me.BtnPrintJobPartsList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrintJobPartsList.Location = New System.Drawing.Point(775, 306)
        Me.BtnPrintJobPartsList.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnPrintJobPartsList.Name = "BtnPrintJobPartsList"
        Me.BtnPrintJobPartsList.Size = New System.Drawing.Size(75, 22)
        Me.BtnPrintJobPartsList.TabIndex = 1
        Me.BtnPrintJobPartsList.Text = "Print"
        Me.BtnPrintJobPartsList.UseVisualStyleBackColor = False
        '
        'TablePartsOnJob
        '
        Me.TablePartsOnJob.AllowManualSort = False
        Me.TablePartsOnJob.AllowMultiSelect = False
        Me.TablePartsOnJob.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TablePartsOnJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablePartsOnJob.Appearance.Options.UseFont = True
        Me.TablePartsOnJob.Backcolor = System.Drawing.Color.Empty
        Me.TablePartsOnJob.CacheResults = False
        Me.TablePartsOnJob.Checked = False
        Me.TablePartsOnJob.Cols = 0
        Me.TablePartsOnJob.ColumnAutoSize = True
        Me.TablePartsOnJob.DmsDataControl = Nothing
        Me.TablePartsOnJob.Location = New System.Drawing.Point(9, 9)
        Me.TablePartsOnJob.Name = "TablePartsOnJob"
        Me.TablePartsOnJob.NoRefresh = False
        Me.TablePartsOnJob.Size = New System.Drawing.Size(748, 334)
        Me.TablePartsOnJob.TabIndex = 0
        Me.TablePartsOnJob.TableStyle = DorleVo.DmsTable.Style.tsGridView
        '
        'TabJobcard
        '
        Me.TabJobcard.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabJobcard.Appearance.PageClient.Options.UseBackColor = True
        Me.TabJobcard.Controls.Add(Me.DmsTextBox12)
        Me.TabJobcard.Controls.Add(Me.Label18)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox7)
        Me.TabJobcard.Controls.Add(Me.Label10)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox6)
        Me.TabJobcard.Controls.Add(Me.Label11)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox5)
        Me.TabJobcard.Controls.Add(Me.Label12)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox3)
        Me.TabJobcard.Controls.Add(Me.Label13)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox8)
        Me.TabJobcard.Controls.Add(Me.Label14)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox9)
        Me.TabJobcard.Controls.Add(Me.Label15)
        Me.TabJobcard.Controls.Add(Me.DmsTextBox10)
        Me.TabJobcard.Controls.Add(Me.Label16)
        Me.TabJobcard.Name = "TabJobcard"
        Me.TabJobcard.Size = New System.Drawing.Size(868, 352)
        Me.TabJobcard.Text = "Job Card Details"
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 133
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(578, 16)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = True
        Me.DmsTextBox12.RecordName = "Jobcard"
        Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 33
        Me.DmsTextBox12.TabStop = False
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(504, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Chassis "
        Me.Label18.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 16
        Me.DmsTextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(87, 312)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Jobcard"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(120, 25)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 31
        Me.DmsTextBox7.TabStop = False
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox7.Vmc = 1
        Me.DmsTextBox7.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(10, 313)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Date In"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 18
        Me.DmsTextBox6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(266, 311)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Jobcard"
        Me.DmsTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(116, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 29
        Me.DmsTextBox6.TabStop = False
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(200, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Date Out"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 131
        Me.DmsTextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(530, 311)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Jobcard"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 17
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(410, 311)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Pre-Pick Box No"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 45
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(89, 45)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = True
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 25
        Me.DmsTextBox3.TabStop = False
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(14, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Customer"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 46
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(338, 45)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = True
        Me.DmsTextBox8.RecordName = "Jobcard"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(432, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 23
        Me.DmsTextBox8.TabStop = False
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(267, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Vehicle"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(338, 16)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = True
        Me.DmsTextBox9.RecordName = "Jobcard"
        Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 21
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(267, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Reg No"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 26
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(89, 16)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = True
        Me.DmsTextBox10.RecordName = "PartsInvoice"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 18
        Me.DmsTextBox10.TabStop = False
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(14, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Job No"
        Me.Label16.TextAlign = Nothing
        '
        'TabVRM
        '
        Me.TabVRM.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabVRM.Appearance.PageClient.Options.UseBackColor = True
        Me.TabVRM.Controls.Add(Me.DmsTextBox13)
        Me.TabVRM.Controls.Add(Me.Label20)
        Me.TabVRM.Controls.Add(Me.DmsTextBox14)
        Me.TabVRM.Controls.Add(Me.Label21)
        Me.TabVRM.Controls.Add(Me.DmsTextBox15)
        Me.TabVRM.Controls.Add(Me.Label22)
        Me.TabVRM.Controls.Add(Me.Label23)
        Me.TabVRM.Controls.Add(Me.DmsModel1)
        Me.TabVRM.Controls.Add(Me.BtnVrmLookup)
        Me.TabVRM.Controls.Add(Me.TxtVrmRegNo)
        Me.TabVRM.Controls.Add(Me.Label19)
        Me.TabVRM.Name = "TabVRM"
        Me.TabVRM.Size = New System.Drawing.Size(868, 352)
        Me.TabVRM.Text = "VRM Lookup"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 13
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(121, 147)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = True
        Me.DmsTextBox13.RecordName = "VrmRecord"
        Me.DmsTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 35
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox13.Vmc = 2
        Me.DmsTextBox13.WordWrap = False
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(17, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Reg. Date"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 7
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(121, 115)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = True
        Me.DmsTextBox14.RecordName = "VrmRecord"
        Me.DmsTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 34
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox14.Vmc = 1
        Me.DmsTextBox14.WordWrap = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(17, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Chassis No"
        Me.Label21.TextAlign = "MiddleLeft"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 3
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(121, 82)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = True
        Me.DmsTextBox15.RecordName = "VrmRecord"
        Me.DmsTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(252, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 33
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox15.Vmc = 1
        Me.DmsTextBox15.WordWrap = False
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(17, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Make"
        Me.Label22.TextAlign = "MiddleLeft"
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(17, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Model No"
        Me.Label23.TextAlign = "MiddleLeft"
    End Sub
End Class
