Partial Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPartsSales))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim superToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(17, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Colour"
        Me.Label22.TextAlign = "MiddleLeft"
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(17, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Model"
        Me.Label23.TextAlign = "MiddleLeft"
        Me.DmsModel1.Amc = 1
        Me.DmsModel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(121, 47)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "VrmRecord"
        Me.DmsModel1.Size = New System.Drawing.Size(722, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 32
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Vmc = 0
        Me.BtnVrmLookup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnVrmLookup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVrmLookup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnVrmLookup.Appearance.Options.UseBackColor = True
        Me.BtnVrmLookup.Appearance.Options.UseFont = True
        Me.BtnVrmLookup.Appearance.Options.UseForeColor = True
        Me.BtnVrmLookup.DefaultButton = False
        Me.BtnVrmLookup.DmsDataControl = Nothing
        Me.BtnVrmLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVrmLookup.Location = New System.Drawing.Point(297, 17)
        Me.BtnVrmLookup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnVrmLookup.Name = "BtnVrmLookup"
        Me.BtnVrmLookup.Size = New System.Drawing.Size(75, 23)
        Me.BtnVrmLookup.TabIndex = 2
        Me.BtnVrmLookup.Text = "Lookup"
        Me.BtnVrmLookup.UseVisualStyleBackColor = False
        Me.TxtVrmRegNo.AIPrompt = ""
        Me.TxtVrmRegNo.Amc = 1
        Me.TxtVrmRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVrmRegNo.Appearance.Options.UseFont = True
        Me.TxtVrmRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtVrmRegNo.DmsDataControl = Nothing
        Me.TxtVrmRegNo.HintText = ""
        Me.TxtVrmRegNo.IsModified = False
        Me.TxtVrmRegNo.IsSage = False
        Me.TxtVrmRegNo.Location = New System.Drawing.Point(121, 17)
        Me.TxtVrmRegNo.MultiLine = False
        Me.TxtVrmRegNo.MultiLineSeperator = "ü"
        Me.TxtVrmRegNo.Name = "TxtVrmRegNo"
        Me.TxtVrmRegNo.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtVrmRegNo.Password = False
        Me.TxtVrmRegNo.ReadOnly = False
        Me.TxtVrmRegNo.RecordName = "Vrm"
        Me.TxtVrmRegNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TxtVrmRegNo.SelectionStart = CType(0, Object)
        Me.TxtVrmRegNo.Size = New System.Drawing.Size(160, 24)
        Me.TxtVrmRegNo.Svmc = 0
        Me.TxtVrmRegNo.TabIndex = 1
        Me.TxtVrmRegNo.Type = DorleVo.DmsTextBox.DataType.String
        Me.TxtVrmRegNo.Vmc = 0
        Me.TxtVrmRegNo.WordWrap = False
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(17, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Reg No"
        Me.Label19.TextAlign = Nothing
        Me.TabKits.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabKits.Appearance.PageClient.Options.UseBackColor = True
        Me.TabKits.Name = "TabKits"
        Me.TabKits.Size = New System.Drawing.Size(868, 352)
        Me.TabKits.Text = "Kits"
        Me.TabPickList.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPickList.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPickList.Controls.Add(Me.BtnPickListDelete)
        Me.TabPickList.Controls.Add(Me.TblPickList)
        Me.TabPickList.Name = "TabPickList"
        Me.TabPickList.Size = New System.Drawing.Size(868, 352)
        Me.TabPickList.Text = "Pick List Items"
        Me.BtnPickListDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPickListDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnPickListDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPickListDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnPickListDelete.Appearance.Options.UseBackColor = True
        Me.BtnPickListDelete.Appearance.Options.UseFont = True
        Me.BtnPickListDelete.Appearance.Options.UseForeColor = True
        Me.BtnPickListDelete.DefaultButton = False
        Me.BtnPickListDelete.DmsDataControl = Nothing
        Me.BtnPickListDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPickListDelete.Location = New System.Drawing.Point(785, 11)
        Me.BtnPickListDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnPickListDelete.Name = "BtnPickListDelete"
        Me.BtnPickListDelete.Size = New System.Drawing.Size(75, 23)
        Me.BtnPickListDelete.TabIndex = 1
        Me.BtnPickListDelete.Text = "Delete"
        Me.BtnPickListDelete.UseVisualStyleBackColor = False
        Me.TblPickList.AllowManualSort = False
        Me.TblPickList.AllowMultiSelect = False
        Me.TblPickList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblPickList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblPickList.Appearance.Options.UseFont = True
        Me.TblPickList.Backcolor = System.Drawing.Color.Empty
        Me.TblPickList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TblPickList.CacheResults = False
        Me.TblPickList.Checked = False
        Me.TblPickList.Cols = 6
        Me.TblPickList.ColumnAutoSize = True
        Me.TblPickList.DmsDataControl = Nothing
        Me.TblPickList.Location = New System.Drawing.Point(9, 9)
        Me.TblPickList.Name = "TblPickList"
        Me.TblPickList.NoRefresh = False
        Me.TblPickList.Size = New System.Drawing.Size(768, 334)
        Me.TblPickList.TabIndex = 0
        Me.TblPickList.TableStyle = DorleVo.DmsTable.Style.Elite
        Me.TpVhcDetails.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TpVhcDetails.Appearance.PageClient.Options.UseBackColor = True
        Me.TpVhcDetails.Controls.Add(Me.RptVhcItems)
        Me.TpVhcDetails.Name = "TpVhcDetails"
        Me.TpVhcDetails.PageVisible = False
        Me.TpVhcDetails.Size = New System.Drawing.Size(868, 352)
        Me.TpVhcDetails.Text = "Vhc Details"
        Me.RptVhcItems.AllowColumnMove = True
        Me.RptVhcItems.AllowSort = True
        Me.RptVhcItems.AllowUpdate = False
        Me.RptVhcItems.AllowUpdateOnBlur = False
        Me.RptVhcItems.AlternatingRows = False
        Me.RptVhcItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptVhcItems.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcItems.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhcItems.Appearance.Options.UseBorderColor = True
        Me.RptVhcItems.Appearance.Options.UseFont = True
        Me.RptVhcItems.AutoFilter = True
        Me.RptVhcItems.CacheResults = False
        Me.RptVhcItems.CaptionHeight = 0
        Me.RptVhcItems.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcItems.ComboBoxSource = Nothing
        Me.RptVhcItems.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcItems.DataMember = ""
        Me.RptVhcItems.DataSource = Nothing
        Me.RptVhcItems.DataView = Nothing
        Me.RptVhcItems.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.RptVhcItems.DmsDataControl = clsDmsData1
        Me.RptVhcItems.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcItems.ExportInProgress = False
        Me.RptVhcItems.FetchRowStyles = False
        Me.RptVhcItems.FilterBar = False
        Me.RptVhcItems.GroupBar = False
        Me.RptVhcItems.GroupByCaption = Nothing
        Me.RptVhcItems.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.RptVhcItems.Heading = Nothing
        Me.RptVhcItems.Location = New System.Drawing.Point(9, 9)
        Me.RptVhcItems.LookupDataSource = Nothing
        Me.RptVhcItems.MainViewStyle = DorleVo.DmsReport.ViewStyles.Card
        Me.RptVhcItems.MarqueeStyle = Nothing
        Me.RptVhcItems.MultiSelect = False
        Me.RptVhcItems.Name = "RptVhcItems"
        Me.RptVhcItems.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcItems.ScrollTrack = False
        Me.RptVhcItems.ShowSelectedCell = True
        Me.RptVhcItems.Size = New System.Drawing.Size(850, 333)
        Me.RptVhcItems.SourceDataView = Nothing
        Me.RptVhcItems.TabIndex = 18
        Me.RptVhcItems.TimeAwareColouring = False
        Me.RptVhcItems.ToolTipController = Nothing
        Me.RptVhcItems.WrapCellPointer = False
        Me.TpVhcs.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TpVhcs.Appearance.PageClient.Options.UseBackColor = True
        Me.TpVhcs.Controls.Add(Me.RptVhcJobs)
        Me.TpVhcs.Name = "TpVhcs"
        Me.TpVhcs.PageVisible = False
        Me.TpVhcs.Size = New System.Drawing.Size(868, 352)
        Me.TpVhcs.Text = "VHCs"
        Me.RptVhcJobs.AllowColumnMove = True
        Me.RptVhcJobs.AllowSort = True
        Me.RptVhcJobs.AllowUpdate = False
        Me.RptVhcJobs.AllowUpdateOnBlur = False
        Me.RptVhcJobs.AlternatingRows = False
        Me.RptVhcJobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptVhcJobs.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhcJobs.Appearance.Options.UseBorderColor = True
        Me.RptVhcJobs.Appearance.Options.UseFont = True
        Me.RptVhcJobs.AutoFilter = True
        Me.RptVhcJobs.CacheResults = False
        Me.RptVhcJobs.CaptionHeight = 0
        Me.RptVhcJobs.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcJobs.ComboBoxSource = Nothing
        Me.RptVhcJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcJobs.DataMember = ""
        Me.RptVhcJobs.DataSource = Nothing
        Me.RptVhcJobs.DataView = Nothing
        Me.RptVhcJobs.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.RptVhcJobs.DmsDataControl = clsDmsData2
        Me.RptVhcJobs.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcJobs.ExportInProgress = False
        Me.RptVhcJobs.FetchRowStyles = False
        Me.RptVhcJobs.FilterBar = False
        Me.RptVhcJobs.GroupBar = False
        Me.RptVhcJobs.GroupByCaption = Nothing
        Me.RptVhcJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.RptVhcJobs.Heading = Nothing
        Me.RptVhcJobs.Location = New System.Drawing.Point(9, 9)
        Me.RptVhcJobs.LookupDataSource = Nothing
        Me.RptVhcJobs.MainViewStyle = DorleVo.DmsReport.ViewStyles.Card
        Me.RptVhcJobs.MarqueeStyle = Nothing
        Me.RptVhcJobs.MultiSelect = False
        Me.RptVhcJobs.Name = "RptVhcJobs"
        Me.RptVhcJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcJobs.ScrollTrack = False
        Me.RptVhcJobs.ShowSelectedCell = True
        Me.RptVhcJobs.Size = New System.Drawing.Size(850, 333)
        Me.RptVhcJobs.SourceDataView = Nothing
        Me.RptVhcJobs.TabIndex = 19
        Me.RptVhcJobs.TimeAwareColouring = False
        Me.RptVhcJobs.ToolTipController = Nothing
        Me.RptVhcJobs.WrapCellPointer = False
        Me.TabServiceHistory.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabServiceHistory.Appearance.PageClient.Options.UseBackColor = True
        Me.TabServiceHistory.Controls.Add(Me.rptServiceHistory)
        Me.TabServiceHistory.Name = "TabServiceHistory"
        Me.TabServiceHistory.Size = New System.Drawing.Size(868, 352)
        Me.TabServiceHistory.Text = "Service History"
        Me.rptServiceHistory.AllowColumnMove = True
        Me.rptServiceHistory.AllowSort = True
        Me.rptServiceHistory.AllowUpdate = False
        Me.rptServiceHistory.AllowUpdateOnBlur = False
        Me.rptServiceHistory.AlternatingRows = False
        Me.rptServiceHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptServiceHistory.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptServiceHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptServiceHistory.Appearance.Options.UseBorderColor = True
        Me.rptServiceHistory.Appearance.Options.UseFont = True
        Me.rptServiceHistory.AutoFilter = True
        Me.rptServiceHistory.CacheResults = False
        Me.rptServiceHistory.CaptionHeight = 0
        Me.rptServiceHistory.CollapseColor = System.Drawing.Color.Empty
        Me.rptServiceHistory.ComboBoxSource = Nothing
        Me.rptServiceHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptServiceHistory.DataMember = ""
        Me.rptServiceHistory.DataSource = Nothing
        Me.rptServiceHistory.DataView = Nothing
        Me.rptServiceHistory.DisableDefaultRightClick = False
        clsDmsData3.NoEvents = False
        clsDmsData3.OperatingSilent = False
        clsDmsData3.SessionId = ""
        Me.rptServiceHistory.DmsDataControl = clsDmsData3
        Me.rptServiceHistory.ExpandColor = System.Drawing.Color.Empty
        Me.rptServiceHistory.ExportInProgress = False
        Me.rptServiceHistory.FetchRowStyles = False
        Me.rptServiceHistory.FilterBar = False
        Me.rptServiceHistory.GroupBar = False
        Me.rptServiceHistory.GroupByCaption = Nothing
        Me.rptServiceHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptServiceHistory.Heading = Nothing
        Me.rptServiceHistory.Location = New System.Drawing.Point(3, 3)
        Me.rptServiceHistory.LookupDataSource = Nothing
        Me.rptServiceHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.Card
        Me.rptServiceHistory.MarqueeStyle = Nothing
        Me.rptServiceHistory.MultiSelect = False
        Me.rptServiceHistory.Name = "rptServiceHistory"
        Me.rptServiceHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptServiceHistory.ScrollTrack = False
        Me.rptServiceHistory.ShowSelectedCell = True
        Me.rptServiceHistory.Size = New System.Drawing.Size(862, 346)
        Me.rptServiceHistory.SourceDataView = Nothing
        Me.rptServiceHistory.TabIndex = 0
        Me.rptServiceHistory.TimeAwareColouring = False
        Me.rptServiceHistory.ToolTipController = Nothing
        Me.rptServiceHistory.WrapCellPointer = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BtnCompleteCustomer2, Me.BtnWorkshop2, Me.BarButtonItem1, Me.BtnCompleteTransfer2, Me.BtnCompleteReceipt2, Me.BtnSpecialOrder, Me.BtnOrders, Me.BtnVanDelivery, Me.BtnCreditExchange, Me.BarButtonItem2, Me.BtnCancelSale, Me.BarButtonItem3, Me.BtnLogout, Me.BtnPrePickReport, Me.BtnBottomLinePrice2, Me.BtnPxAwning, Me.BtnSelectCustomer2, Me.BtnSelectJob2, Me.BtnQty2, Me.BtnPrice, Me.BtnSearch2, Me.BtnVrmLookup2, Me.BtnPrintBarCode, Me.BtnCheckGroupStock, Me.BtnAddPart2, Me.BtnCarriageCharge, Me.BtnMailOrder, Me.BtnMailOrderProcessing, Me.BtnViewOrders, Me.BtnChangeBranch, Me.BtnCreateQuotation, Me.BntQuoteCustomer, Me.BtnQuoteJob, Me.BtnQuotationRetrieve, Me.RetWSQ, Me.CompliteWS, Me.BtnSaveAndClose, Me.BtnCancel, Me.BtnSelectVhcJob, Me.BtnCompleteVhcJob})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 42
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        Me.BtnCompleteCustomer2.Caption = "Customer (F8)"
        Me.BtnCompleteCustomer2.CausesValidation = True
        Me.BtnCompleteCustomer2.Id = 0
        Me.BtnCompleteCustomer2.ImageOptions.Image = CType(resources.GetObject("BtnCompleteCustomer2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCompleteCustomer2.ImageOptions.LargeImage = CType(resources.GetObject("BtnCompleteCustomer2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCompleteCustomer2.ImageOptions.LargeImageIndex = 5
        Me.BtnCompleteCustomer2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.BtnCompleteCustomer2.Name = "BtnCompleteCustomer2"
        toolTipTitleItem1.Text = "Complete Sale - Customer"
        toolTipItem1.LeftIndent = 6
        toolTipItem1.Text = "Raises Invoice to Customer, collecting customer details"
        superToolTip1.Items.Add(toolTipTitleItem1)
        superToolTip1.Items.Add(toolTipItem1)
        Me.BtnCompleteCustomer2.SuperTip = superToolTip1
        Me.BtnWorkshop2.Caption = "Workshop (F9)"
        Me.BtnWorkshop2.CausesValidation = True
        Me.BtnWorkshop2.Id = 1
        Me.BtnWorkshop2.ImageOptions.Image = CType(resources.GetObject("BtnWorkshop2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnWorkshop2.ImageOptions.LargeImage = CType(resources.GetObject("BtnWorkshop2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnWorkshop2.ImageOptions.LargeImageIndex = 12
        Me.BtnWorkshop2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.BtnWorkshop2.Name = "BtnWorkshop2"
        toolTipTitleItem2.Text = "Complete Sale to Workshop"
        toolTipItem2.LeftIndent = 6
        toolTipItem2.Text = "Transfers Parts to a specific Workshop Repair Order"
        superToolTip2.Items.Add(toolTipTitleItem2)
        superToolTip2.Items.Add(toolTipItem2)
        Me.BtnWorkshop2.SuperTip = superToolTip2
        Me.BarButtonItem1.Caption = "Sales Vehicle (F10)"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 4
        Me.BarButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F10)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        toolTipTitleItem3.Text = "Sales Vehicle"
        toolTipItem3.LeftIndent = 6
        toolTipItem3.Text = "Books Parts out to a Sales Vehicle (a stock number is required)"
        superToolTip3.Items.Add(toolTipTitleItem3)
        superToolTip3.Items.Add(toolTipItem3)
        Me.BarButtonItem1.SuperTip = superToolTip3
        Me.BtnCompleteTransfer2.Caption = "Transfer (F11)"
        Me.BtnCompleteTransfer2.CausesValidation = True
        Me.BtnCompleteTransfer2.Id = 3
        Me.BtnCompleteTransfer2.ImageOptions.Image = CType(resources.GetObject("BtnCompleteTransfer2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCompleteTransfer2.ImageOptions.LargeImage = CType(resources.GetObject("BtnCompleteTransfer2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCompleteTransfer2.ImageOptions.LargeImageIndex = 10
        Me.BtnCompleteTransfer2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.BtnCompleteTransfer2.Name = "BtnCompleteTransfer2"
        toolTipTitleItem4.Text = "Transfer"
        toolTipItem4.LeftIndent = 6
        toolTipItem4.Text = "Transfers Parts to another Store/Parts Department"
        superToolTip4.Items.Add(toolTipTitleItem4)
        superToolTip4.Items.Add(toolTipItem4)
        Me.BtnCompleteTransfer2.SuperTip = superToolTip4
        Me.BtnCompleteReceipt2.Caption = "Receipt Only (F12)"
        Me.BtnCompleteReceipt2.CausesValidation = True
        Me.BtnCompleteReceipt2.Hint = "F12"
        Me.BtnCompleteReceipt2.Id = 4
        Me.BtnCompleteReceipt2.ImageOptions.LargeImageIndex = 17
        Me.BtnCompleteReceipt2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.BtnCompleteReceipt2.Name = "BtnCompleteReceipt2"
        toolTipTitleItem5.Text = "Receipt Only"
        toolTipItem5.LeftIndent = 6
        toolTipItem5.Text = "Used for simply printing a Receipt without asking for customer details"
        superToolTip5.Items.Add(toolTipTitleItem5)
        superToolTip5.Items.Add(toolTipItem5)
        Me.BtnCompleteReceipt2.SuperTip = superToolTip5
        Me.BtnSpecialOrder.Caption = "Special Order"
        Me.BtnSpecialOrder.CausesValidation = True
        Me.BtnSpecialOrder.Id = 5
        Me.BtnSpecialOrder.ImageOptions.Image = CType(resources.GetObject("BtnSpecialOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSpecialOrder.ImageOptions.LargeImage = CType(resources.GetObject("BtnSpecialOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSpecialOrder.ImageOptions.LargeImageIndex = 1
        Me.BtnSpecialOrder.Name = "BtnSpecialOrder"
        toolTipTitleItem6.Text = "Special Order"
        toolTipItem6.LeftIndent = 6
        toolTipItem6.Text = "Raises a Special Order on a supplier against a Customer or Workshop Repair Order"
        superToolTip6.Items.Add(toolTipTitleItem6)
        superToolTip6.Items.Add(toolTipItem6)
        Me.BtnSpecialOrder.SuperTip = superToolTip6
        Me.BtnOrders.Caption = "Orders List"
        Me.BtnOrders.CausesValidation = True
        Me.BtnOrders.Id = 6
        Me.BtnOrders.ImageOptions.Image = CType(resources.GetObject("BtnOrders.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnOrders.ImageOptions.LargeImage = CType(resources.GetObject("BtnOrders.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnOrders.ImageOptions.LargeImageIndex = 16
        Me.BtnOrders.Name = "BtnOrders"
        toolTipTitleItem7.Text = "Orders"
        toolTipItem7.LeftIndent = 6
        toolTipItem7.Text = "Displays a list of outstanding Customer Orders. Also allows orders that are arriv" &
            "ed to be booked out to customers."
        superToolTip7.Items.Add(toolTipTitleItem7)
        superToolTip7.Items.Add(toolTipItem7)
        Me.BtnOrders.SuperTip = superToolTip7
        Me.BtnVanDelivery.Caption = "Delivery Report"
        Me.BtnVanDelivery.CausesValidation = True
        Me.BtnVanDelivery.Id = 7
        Me.BtnVanDelivery.ImageOptions.Image = CType(resources.GetObject("BtnVanDelivery.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnVanDelivery.ImageOptions.ImageIndex = 20
        Me.BtnVanDelivery.ImageOptions.LargeImage = CType(resources.GetObject("BtnVanDelivery.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnVanDelivery.ImageOptions.LargeImageIndex = 20
        Me.BtnVanDelivery.Name = "BtnVanDelivery"
        toolTipTitleItem8.Text = "Delivery Report"
        toolTipItem8.LeftIndent = 6
        toolTipItem8.Text = "Prints Reports of all Delivery Items"
        superToolTip8.Items.Add(toolTipTitleItem8)
        superToolTip8.Items.Add(toolTipItem8)
        Me.BtnVanDelivery.SuperTip = superToolTip8
        Me.BtnCreditExchange.Caption = "Credit Exchange Unit"
        Me.BtnCreditExchange.CausesValidation = True
        Me.BtnCreditExchange.Id = 8
        Me.BtnCreditExchange.ImageOptions.LargeImageIndex = 17
        Me.BtnCreditExchange.Name = "BtnCreditExchange"
        toolTipTitleItem9.Text = "Credit Exchange"
        toolTipItem9.LeftIndent = 6
        toolTipItem9.Text = "For products that have an ""exchange"" unit , this option wil process the exchange" &
            " against the new unit being sold."
        superToolTip9.Items.Add(toolTipTitleItem9)
        superToolTip9.Items.Add(toolTipItem9)
        Me.BtnCreditExchange.SuperTip = superToolTip9
        Me.BarButtonItem2.Caption = "Reverse Invoice"
        Me.BarButtonItem2.CausesValidation = True
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImageIndex = 20
        Me.BarButtonItem2.Name = "BarButtonItem2"
        toolTipTitleItem10.Text = "Reverse Invoice"
        toolTipItem10.LeftIndent = 6
        toolTipItem10.Text = "Turns a complete invoice into a credit note. The original invoice/document no is " &
            "required."
        superToolTip10.Items.Add(toolTipTitleItem10)
        superToolTip10.Items.Add(toolTipItem10)
        Me.BarButtonItem2.SuperTip = superToolTip10
        Me.BtnCancelSale.Caption = "Cancel Sale (F5)"
        Me.BtnCancelSale.CausesValidation = True
        Me.BtnCancelSale.Id = 10
        Me.BtnCancelSale.ImageOptions.Image = CType(resources.GetObject("BtnCancelSale.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCancelSale.ImageOptions.LargeImage = CType(resources.GetObject("BtnCancelSale.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCancelSale.ImageOptions.LargeImageIndex = 2
        Me.BtnCancelSale.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.BtnCancelSale.Name = "BtnCancelSale"
        toolTipTitleItem11.Text = "Cancel Sale"
        toolTipItem11.LeftIndent = 6
        toolTipItem11.Text = "Clears the Sale screen of all products ready for the next sale"
        superToolTip11.Items.Add(toolTipTitleItem11)
        superToolTip11.Items.Add(toolTipItem11)
        Me.BtnCancelSale.SuperTip = superToolTip11
        Me.BarButtonItem3.Caption = "Close"
        Me.BarButtonItem3.CausesValidation = True
        Me.BarButtonItem3.Id = 11
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImageIndex = 0
        Me.BarButtonItem3.Name = "BarButtonItem3"
        toolTipTitleItem12.Text = "Close"
        toolTipItem12.LeftIndent = 6
        toolTipItem12.Text = "Exits the EPOS screen"
        superToolTip12.Items.Add(toolTipTitleItem12)
        superToolTip12.Items.Add(toolTipItem12)
        Me.BarButtonItem3.SuperTip = superToolTip12
        Me.BtnLogout.Caption = "Logout"
        Me.BtnLogout.CausesValidation = True
        Me.BtnLogout.Id = 12
        Me.BtnLogout.ImageOptions.Image = CType(resources.GetObject("BtnLogout.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnLogout.ImageOptions.LargeImage = CType(resources.GetObject("BtnLogout.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnLogout.ImageOptions.LargeImageIndex = 10
        Me.BtnLogout.Name = "BtnLogout"
        toolTipTitleItem13.Text = "Logout"
        toolTipItem13.LeftIndent = 6
        toolTipItem13.Text = "Logs User out of the EPOS, locking the screen and forcing the next user to log in."
        superToolTip13.Items.Add(toolTipTitleItem13)
        superToolTip13.Items.Add(toolTipItem13)
        Me.BtnLogout.SuperTip = superToolTip13
        Me.BtnPrePickReport.Caption = "PrePick Report"
        Me.BtnPrePickReport.CausesValidation = True
        Me.BtnPrePickReport.Id = 13
        Me.BtnPrePickReport.ImageOptions.Image = CType(resources.GetObject("BtnPrePickReport.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPrePickReport.ImageOptions.LargeImage = CType(resources.GetObject("BtnPrePickReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPrePickReport.ImageOptions.LargeImageIndex = 16
        Me.BtnPrePickReport.Name = "BtnPrePickReport"
        toolTipTitleItem14.Text = "PrePick Report"
        toolTipItem14.LeftIndent = 6
        toolTipItem14.Text = "Prints a report of all workshop jobs up to a certain appointment date that have n" &
            "ot already been prepicked."
        superToolTip14.Items.Add(toolTipTitleItem14)
        superToolTip14.Items.Add(toolTipItem14)
        Me.BtnPrePickReport.SuperTip = superToolTip14
        Me.BtnBottomLinePrice2.Caption = "Bottom Line Price (F6)"
        Me.BtnBottomLinePrice2.CausesValidation = True
        Me.BtnBottomLinePrice2.Id = 14
        Me.BtnBottomLinePrice2.ImageOptions.Image = CType(resources.GetObject("BtnBottomLinePrice2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnBottomLinePrice2.ImageOptions.LargeImage = CType(resources.GetObject("BtnBottomLinePrice2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnBottomLinePrice2.ImageOptions.LargeImageIndex = 14
        Me.BtnBottomLinePrice2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.BtnBottomLinePrice2.Name = "BtnBottomLinePrice2"
        Me.BtnPxAwning.Caption = "PX Awning"
        Me.BtnPxAwning.CausesValidation = True
        Me.BtnPxAwning.Id = 15
        Me.BtnPxAwning.ImageOptions.Image = CType(resources.GetObject("BtnPxAwning.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPxAwning.ImageOptions.LargeImage = CType(resources.GetObject("BtnPxAwning.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPxAwning.ImageOptions.LargeImageIndex = 13
        Me.BtnPxAwning.Name = "BtnPxAwning"
        toolTipTitleItem15.Text = "PX Awning"
        toolTipItem15.LeftIndent = 6
        toolTipItem15.Text = "Processes a Part Exchange of an Awning"
        superToolTip15.Items.Add(toolTipTitleItem15)
        superToolTip15.Items.Add(toolTipItem15)
        Me.BtnPxAwning.SuperTip = superToolTip15
        Me.BtnSelectCustomer2.Caption = "Customer (F4)"
        Me.BtnSelectCustomer2.CausesValidation = True
        Me.BtnSelectCustomer2.Id = 16
        Me.BtnSelectCustomer2.ImageOptions.Image = CType(resources.GetObject("BtnSelectCustomer2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSelectCustomer2.ImageOptions.LargeImage = CType(resources.GetObject("BtnSelectCustomer2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSelectCustomer2.ImageOptions.LargeImageIndex = 4
        Me.BtnSelectCustomer2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.BtnSelectCustomer2.Name = "BtnSelectCustomer2"
        toolTipTitleItem16.Text = "Select Customer"
        toolTipItem16.LeftIndent = 6
        toolTipItem16.Text = "Select Customer for next sale - shows automated customer discount on screen."
        superToolTip16.Items.Add(toolTipTitleItem16)
        superToolTip16.Items.Add(toolTipItem16)
        Me.BtnSelectCustomer2.SuperTip = superToolTip16
        Me.BtnSelectJob2.Caption = "Job (Shift F4)"
        Me.BtnSelectJob2.CausesValidation = True
        Me.BtnSelectJob2.Id = 17
        Me.BtnSelectJob2.ImageOptions.Image = CType(resources.GetObject("BtnSelectJob2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSelectJob2.ImageOptions.LargeImage = CType(resources.GetObject("BtnSelectJob2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSelectJob2.ImageOptions.LargeImageIndex = 12
        Me.BtnSelectJob2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys))
        Me.BtnSelectJob2.Name = "BtnSelectJob2"
        toolTipTitleItem17.Text = "Select Job"
        toolTipItem17.LeftIndent = 6
        toolTipItem17.Text = "Select Workshop Repair Order to book to - allows the parts already booked to the " &
            "job to be viewed and credited if required"
        superToolTip17.Items.Add(toolTipTitleItem17)
        superToolTip17.Items.Add(toolTipItem17)
        Me.BtnSelectJob2.SuperTip = superToolTip17
        Me.BtnQty2.Caption = "Qty (F1)"
        Me.BtnQty2.CausesValidation = True
        Me.BtnQty2.Id = 18
        Me.BtnQty2.ImageOptions.Image = CType(resources.GetObject("BtnQty2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnQty2.ImageOptions.LargeImage = CType(resources.GetObject("BtnQty2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnQty2.ImageOptions.LargeImageIndex = 1
        Me.BtnQty2.Name = "BtnQty2"
        toolTipTitleItem18.Text = "Qty"
        toolTipItem18.LeftIndent = 6
        toolTipItem18.Text = "Select Quantity of Parts for next Product"
        superToolTip18.Items.Add(toolTipTitleItem18)
        superToolTip18.Items.Add(toolTipItem18)
        Me.BtnQty2.SuperTip = superToolTip18
        Me.BtnPrice.Caption = "Price (F2)"
        Me.BtnPrice.CausesValidation = True
        Me.BtnPrice.Id = 19
        Me.BtnPrice.ImageOptions.Image = CType(resources.GetObject("BtnPrice.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPrice.ImageOptions.LargeImage = CType(resources.GetObject("BtnPrice.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPrice.ImageOptions.LargeImageIndex = 14
        Me.BtnPrice.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.BtnPrice.Name = "BtnPrice"
        toolTipTitleItem19.Text = "Price"
        toolTipItem19.LeftIndent = 6
        toolTipItem19.Text = "Allow Manual Entry of Price/Discount on next Product sold"
        superToolTip19.Items.Add(toolTipTitleItem19)
        superToolTip19.Items.Add(toolTipItem19)
        Me.BtnPrice.SuperTip = superToolTip19
        Me.BtnSearch2.Caption = "Search (F7)"
        Me.BtnSearch2.CausesValidation = True
        Me.BtnSearch2.Id = 20
        Me.BtnSearch2.ImageOptions.Image = CType(resources.GetObject("BtnSearch2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSearch2.ImageOptions.LargeImage = CType(resources.GetObject("BtnSearch2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSearch2.ImageOptions.LargeImageIndex = 18
        Me.BtnSearch2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F7)
        Me.BtnSearch2.Name = "BtnSearch2"
        toolTipTitleItem20.Text = "Search"
        toolTipItem20.LeftIndent = 6
        toolTipItem20.Text = "Search for a Product by Description"
        superToolTip20.Items.Add(toolTipTitleItem20)
        superToolTip20.Items.Add(toolTipItem20)
        Me.BtnSearch2.SuperTip = superToolTip20
        Me.BtnVrmLookup2.Caption = "VRM Lookup (Shift F5)"
        Me.BtnVrmLookup2.CausesValidation = True
        Me.BtnVrmLookup2.Id = 21
        Me.BtnVrmLookup2.ImageOptions.Image = CType(resources.GetObject("BtnVrmLookup2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnVrmLookup2.ImageOptions.LargeImage = CType(resources.GetObject("BtnVrmLookup2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnVrmLookup2.ImageOptions.LargeImageIndex = 16
        Me.BtnVrmLookup2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys))
        Me.BtnVrmLookup2.Name = "BtnVrmLookup2"
        Me.BtnPrintBarCode.Caption = "Print Barcode"
        Me.BtnPrintBarCode.CausesValidation = True
        Me.BtnPrintBarCode.Id = 22
        Me.BtnPrintBarCode.ImageOptions.Image = CType(resources.GetObject("BtnPrintBarCode.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnPrintBarCode.ImageOptions.ImageIndex = 15
        Me.BtnPrintBarCode.ImageOptions.LargeImage = CType(resources.GetObject("BtnPrintBarCode.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnPrintBarCode.ImageOptions.LargeImageIndex = 15
        Me.BtnPrintBarCode.Name = "BtnPrintBarCode"
        toolTipTitleItem21.Text = "Print Barcode"
        toolTipItem21.LeftIndent = 6
        toolTipItem21.Text = "For Epos Systems with Barcoding - prints barcodes out for products"
        superToolTip21.Items.Add(toolTipTitleItem21)
        superToolTip21.Items.Add(toolTipItem21)
        Me.BtnPrintBarCode.SuperTip = superToolTip21
        Me.BtnCheckGroupStock.Caption = "Check Group Stock"
        Me.BtnCheckGroupStock.CausesValidation = True
        Me.BtnCheckGroupStock.Id = 23
        Me.BtnCheckGroupStock.ImageOptions.Image = CType(resources.GetObject("BtnCheckGroupStock.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCheckGroupStock.ImageOptions.LargeImage = CType(resources.GetObject("BtnCheckGroupStock.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCheckGroupStock.ImageOptions.LargeImageIndex = 9
        Me.BtnCheckGroupStock.Name = "BtnCheckGroupStock"
        toolTipTitleItem22.Text = "Check Group Stock"
        toolTipItem22.LeftIndent = 6
        toolTipItem22.Text = "View stock of a product across all branches"
        superToolTip22.Items.Add(toolTipTitleItem22)
        superToolTip22.Items.Add(toolTipItem22)
        Me.BtnCheckGroupStock.SuperTip = superToolTip22
        Me.BtnAddPart2.Caption = "Add (F3)"
        Me.BtnAddPart2.CausesValidation = True
        Me.BtnAddPart2.Id = 24
        Me.BtnAddPart2.ImageOptions.Image = CType(resources.GetObject("BtnAddPart2.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnAddPart2.ImageOptions.LargeImage = CType(resources.GetObject("BtnAddPart2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnAddPart2.ImageOptions.LargeImageIndex = 1
        Me.BtnAddPart2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.BtnAddPart2.Name = "BtnAddPart2"
        toolTipTitleItem23.Text = "Add"
        toolTipItem23.LeftIndent = 6
        toolTipItem23.Text = "Add Part to Invoice"
        superToolTip23.Items.Add(toolTipTitleItem23)
        superToolTip23.Items.Add(toolTipItem23)
        Me.BtnAddPart2.SuperTip = superToolTip23
        Me.BtnCarriageCharge.Caption = "Carriage Charge"
        Me.BtnCarriageCharge.CausesValidation = True
        Me.BtnCarriageCharge.Id = 25
        Me.BtnCarriageCharge.ImageOptions.Image = CType(resources.GetObject("BtnCarriageCharge.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCarriageCharge.ImageOptions.LargeImage = CType(resources.GetObject("BtnCarriageCharge.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCarriageCharge.ImageOptions.LargeImageIndex = 13
        Me.BtnCarriageCharge.Name = "BtnCarriageCharge"
        toolTipTitleItem24.Text = "Carriage Charge"
        toolTipItem24.LeftIndent = 6
        toolTipItem24.Text = "Adds Carriage Charge to Receipt"
        superToolTip24.Items.Add(toolTipTitleItem24)
        superToolTip24.Items.Add(toolTipItem24)
        Me.BtnCarriageCharge.SuperTip = superToolTip24
        Me.BtnMailOrder.Caption = "Mail Order (Shift+F12)"
        Me.BtnMailOrder.CausesValidation = True
        Me.BtnMailOrder.Id = 27
        Me.BtnMailOrder.ImageOptions.Image = CType(resources.GetObject("BtnMailOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnMailOrder.ImageOptions.LargeImage = CType(resources.GetObject("BtnMailOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnMailOrder.ImageOptions.LargeImageIndex = 13
        Me.BtnMailOrder.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys))
        Me.BtnMailOrder.Name = "BtnMailOrder"
        toolTipTitleItem25.Text = "Mail Order"
        toolTipItem25.LeftIndent = 6
        toolTipItem25.Text = "Processes Sale for Mail Order despatch. "
        superToolTip25.Items.Add(toolTipTitleItem25)
        superToolTip25.Items.Add(toolTipItem25)
        Me.BtnMailOrder.SuperTip = superToolTip25
        Me.BtnMailOrder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BtnMailOrderProcessing.Caption = "Mail Order Processing"
        Me.BtnMailOrderProcessing.CausesValidation = True
        Me.BtnMailOrderProcessing.Id = 28
        Me.BtnMailOrderProcessing.ImageOptions.Image = CType(resources.GetObject("BtnMailOrderProcessing.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnMailOrderProcessing.ImageOptions.LargeImage = CType(resources.GetObject("BtnMailOrderProcessing.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnMailOrderProcessing.ImageOptions.LargeImageIndex = 13
        Me.BtnMailOrderProcessing.Name = "BtnMailOrderProcessing"
        Me.BtnViewOrders.Caption = "View Orders"
        Me.BtnViewOrders.CausesValidation = True
        Me.BtnViewOrders.Id = 30

    End Sub
End Class
