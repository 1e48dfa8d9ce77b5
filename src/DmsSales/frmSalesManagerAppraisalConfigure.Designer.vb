<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSalesManagerAppraisalConfigure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesManagerAppraisalConfigure))
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.lblTitle = New DorleVo.DmsLabel()
        Me.btnPrevPage = New DorleVo.DmsButton()
        Me.btnNextPage = New DorleVo.DmsButton()
        Me.btnAddPage = New DorleVo.DmsButton()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.txtTitle = New DorleVo.DmsTextBox()
        Me.rptPage = New DorleVo.DmsReport()
        Me.rptColumns = New DorleVo.DmsReport()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.btnNewField = New DorleVo.DmsButton()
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 42)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Vehicle Type"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Car", "Van", "Motorhome", "Caravan"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "VehicleType"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(95, 42)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(284, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = New String() {"Car", "Van", "Motorhome", "Caravan"}
        Me.DmsLookup1.Vmc = 0
        '
        'lblTitle
        '
        Me.lblTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle.ImageAlign = Nothing
        Me.lblTitle.Location = New System.Drawing.Point(166, 121)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(55, 13)
        Me.lblTitle.TabIndex = 6
        Me.lblTitle.Text = "Page x of y"
        Me.lblTitle.TextAlign = Nothing
        '
        'btnPrevPage
        '
        Me.btnPrevPage.DefaultButton = False
        Me.btnPrevPage.DmsDataControl = Nothing
        Me.btnPrevPage.Enabled = False
        Me.btnPrevPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevPage.Location = New System.Drawing.Point(81, 116)
        Me.btnPrevPage.Name = "btnPrevPage"
        Me.btnPrevPage.Size = New System.Drawing.Size(54, 23)
        Me.btnPrevPage.TabIndex = 7
        Me.btnPrevPage.Text = "<<<"
        Me.btnPrevPage.UseVisualStyleBackColor = False
        '
        'btnNextPage
        '
        Me.btnNextPage.DefaultButton = False
        Me.btnNextPage.DmsDataControl = Nothing
        Me.btnNextPage.Enabled = False
        Me.btnNextPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextPage.Location = New System.Drawing.Point(248, 116)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(54, 23)
        Me.btnNextPage.TabIndex = 8
        Me.btnNextPage.Text = ">>>"
        Me.btnNextPage.UseVisualStyleBackColor = False
        '
        'btnAddPage
        '
        Me.btnAddPage.DefaultButton = False
        Me.btnAddPage.DmsDataControl = Nothing
        Me.btnAddPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPage.Location = New System.Drawing.Point(335, 116)
        Me.btnAddPage.Name = "btnAddPage"
        Me.btnAddPage.Size = New System.Drawing.Size(54, 23)
        Me.btnAddPage.TabIndex = 9
        Me.btnAddPage.Text = "Add Page"
        Me.btnAddPage.UseVisualStyleBackColor = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(29, 149)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(20, 13)
        Me.DmsLabel3.TabIndex = 10
        Me.DmsLabel3.Text = "Title"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'txtTitle
        '
        Me.txtTitle.AIPrompt = ""
        Me.txtTitle.Amc = 1
        Me.txtTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTitle.DmsDataControl = Nothing
        Me.txtTitle.IsModified = False
        Me.txtTitle.IsSage = False
        Me.txtTitle.Location = New System.Drawing.Point(79, 145)
        Me.txtTitle.MultiLine = False
        Me.txtTitle.MultiLineSeperator = "ü"
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Password = False
        Me.txtTitle.RecordName = "PageList"
        Me.txtTitle.SelectionStart = 0
        Me.txtTitle.Size = New System.Drawing.Size(310, 26)
        Me.txtTitle.Svmc = 0
        Me.txtTitle.TabIndex = 11
        Me.txtTitle.Type = CType(0, DorleVo.DmsTextBox.DataType)
        Me.txtTitle.Vmc = 0
        Me.txtTitle.WordWrap = False
        '
        'rptPage
        '
        Me.rptPage.AllowColumnMove = True
        Me.rptPage.AllowSort = True
        Me.rptPage.AllowUpdate = False
        Me.rptPage.AllowUpdateOnBlur = False
        Me.rptPage.AlternatingRows = False
        Me.rptPage.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptPage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPage.Appearance.Options.UseBorderColor = True
        Me.rptPage.Appearance.Options.UseFont = True
        Me.rptPage.AutoFilter = True
        Me.rptPage.CaptionHeight = 0
        Me.rptPage.CollapseColor = System.Drawing.Color.Empty
        Me.rptPage.ComboBoxSource = Nothing
        Me.rptPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPage.DataMember = ""
        Me.rptPage.DataSource = Nothing
        Me.rptPage.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptPage.DmsDataControl = clsDmsData2
        Me.rptPage.ExpandColor = System.Drawing.Color.Empty
        Me.rptPage.ExportInProgress = False
        Me.rptPage.FetchRowStyles = False
        Me.rptPage.FilterBar = False
        Me.rptPage.GroupBar = False
        Me.rptPage.GroupByCaption = Nothing
        Me.rptPage.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Summary
        Me.rptPage.Heading = Nothing
        Me.rptPage.Location = New System.Drawing.Point(12, 196)
        Me.rptPage.LookupDataSource = Nothing
        Me.rptPage.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptPage.MarqueeStyle = Nothing
        Me.rptPage.MultiSelect = False
        Me.rptPage.Name = "rptPage"
        Me.rptPage.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPage.ScrollTrack = False
        Me.rptPage.ShowSelectedCell = True
        Me.rptPage.Size = New System.Drawing.Size(533, 433)
        Me.rptPage.SourceDataView = Nothing
        Me.rptPage.TabIndex = 12
        Me.rptPage.ToolTipController = Nothing
        Me.rptPage.WrapCellPointer = False
        '
        'rptColumns
        '
        Me.rptColumns.AllowColumnMove = True
        Me.rptColumns.AllowSort = True
        Me.rptColumns.AllowUpdate = False
        Me.rptColumns.AllowUpdateOnBlur = False
        Me.rptColumns.AlternatingRows = False
        Me.rptColumns.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptColumns.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptColumns.Appearance.Options.UseBorderColor = True
        Me.rptColumns.Appearance.Options.UseFont = True
        Me.rptColumns.AutoFilter = True
        Me.rptColumns.CaptionHeight = 0
        Me.rptColumns.CollapseColor = System.Drawing.Color.Empty
        Me.rptColumns.ComboBoxSource = Nothing
        Me.rptColumns.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptColumns.DataMember = ""
        Me.rptColumns.DataSource = Nothing
        Me.rptColumns.DataView = Nothing
        clsDmsData3.NoEvents = False
        clsDmsData3.OperatingSilent = False
        clsDmsData3.SessionId = ""
        Me.rptColumns.DmsDataControl = clsDmsData3
        Me.rptColumns.ExpandColor = System.Drawing.Color.Empty
        Me.rptColumns.ExportInProgress = False
        Me.rptColumns.FetchRowStyles = False
        Me.rptColumns.FilterBar = False
        Me.rptColumns.GroupBar = False
        Me.rptColumns.GroupByCaption = Nothing
        Me.rptColumns.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Summary
        Me.rptColumns.Heading = Nothing
        Me.rptColumns.Location = New System.Drawing.Point(682, 196)
        Me.rptColumns.LookupDataSource = Nothing
        Me.rptColumns.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptColumns.MarqueeStyle = Nothing
        Me.rptColumns.MultiSelect = False
        Me.rptColumns.Name = "rptColumns"
        Me.rptColumns.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptColumns.ScrollTrack = False
        Me.rptColumns.ShowSelectedCell = True
        Me.rptColumns.Size = New System.Drawing.Size(361, 433)
        Me.rptColumns.SourceDataView = Nothing
        Me.rptColumns.TabIndex = 13
        Me.rptColumns.ToolTipController = Nothing
        Me.rptColumns.WrapCellPointer = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(682, 161)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(86, 13)
        Me.DmsLabel2.TabIndex = 14
        Me.DmsLabel2.Text = "Available Columns"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'btnNewField
        '
        Me.btnNewField.DefaultButton = False
        Me.btnNewField.DmsDataControl = Nothing
        Me.btnNewField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewField.ImageOptions.SvgImage = CType(resources.GetObject("btnNewField.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewField.Location = New System.Drawing.Point(1049, 590)
        Me.btnNewField.Name = "btnNewField"
        Me.btnNewField.Size = New System.Drawing.Size(96, 39)
        Me.btnNewField.TabIndex = 15
        Me.btnNewField.Text = "New Field"
        Me.btnNewField.UseVisualStyleBackColor = False
        '
        'frmSalesManagerAppraisalConfigure
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1147, 725)
        Me.Controls.Add(Me.btnNewField)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.rptColumns)
        Me.Controls.Add(Me.rptPage)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.btnAddPage)
        Me.Controls.Add(Me.btnNextPage)
        Me.Controls.Add(Me.btnPrevPage)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesManagerAppraisalConfigure.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSalesManagerAppraisalConfigure"
        Me.Text = "Appraisals Configure"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnPrevPage, 0)
        Me.Controls.SetChildIndex(Me.btnNextPage, 0)
        Me.Controls.SetChildIndex(Me.btnAddPage, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtTitle, 0)
        Me.Controls.SetChildIndex(Me.rptPage, 0)
        Me.Controls.SetChildIndex(Me.rptColumns, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.btnNewField, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents lblTitle As DorleVo.DmsLabel
    Friend WithEvents btnPrevPage As DorleVo.DmsButton
    Friend WithEvents btnNextPage As DorleVo.DmsButton
    Friend WithEvents btnAddPage As DorleVo.DmsButton
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents txtTitle As DorleVo.DmsTextBox
    Friend WithEvents rptPage As DorleVo.DmsReport
    Friend WithEvents rptColumns As DorleVo.DmsReport
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents btnNewField As DorleVo.DmsButton
End Class
