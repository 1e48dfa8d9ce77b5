Partial Public Class frmStockOrderParameters
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabParams As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabUpdate As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptParams As DorleVo.DmsReport
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtSalesFrom As DorleVo.DmsTextBox
    Friend WithEvents txtSalesTo As DorleVo.DmsTextBox
    Friend WithEvents txtCostFrom As DorleVo.DmsTextBox
    Friend WithEvents txtCostTo As DorleVo.DmsTextBox
    Friend WithEvents txtAgeTo As DorleVo.DmsTextBox
    Friend WithEvents txtAgeFrom As DorleVo.DmsTextBox
    Friend WithEvents txtTopUpDays As DorleVo.DmsTextBox
    Friend WithEvents txtSafetyDays As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents txtWeeks As DorleVo.DmsTextBox
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents tabFranchise As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblFranchise As DorleVo.DmsTable
    Private components As System.ComponentModel.IContainer

#End Region

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockOrderParameters))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabParams = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.rptParams = New DorleVo.DmsReport()
        Me.tabUpdate = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.txtWeeks = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.txtTopUpDays = New DorleVo.DmsTextBox()
        Me.txtSafetyDays = New DorleVo.DmsTextBox()
        Me.txtAgeTo = New DorleVo.DmsTextBox()
        Me.txtAgeFrom = New DorleVo.DmsTextBox()
        Me.txtCostTo = New DorleVo.DmsTextBox()
        Me.txtCostFrom = New DorleVo.DmsTextBox()
        Me.txtSalesTo = New DorleVo.DmsTextBox()
        Me.txtSalesFrom = New DorleVo.DmsTextBox()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabFranchise = New DevExpress.XtraTab.XtraTabPage()
        Me.tblFranchise = New DorleVo.DmsTable()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabParams.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUpdate.SuspendLayout()
        Me.tabFranchise.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 424)
        Me.StatusBar1.Size = New System.Drawing.Size(624, 24)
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabParams
        Me.TabControl1.Size = New System.Drawing.Size(624, 424)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabParams, Me.tabUpdate, Me.tabFranchise})
        '
        'tabParams
        '
        Me.tabParams.Controls.Add(Me.btnCreate)
        Me.tabParams.Controls.Add(Me.DmsCheckBox1)
        Me.tabParams.Controls.Add(Me.btnClose)
        Me.tabParams.Controls.Add(Me.rptParams)
        Me.tabParams.Name = "tabParams"
        Me.tabParams.Size = New System.Drawing.Size(618, 396)
        Me.tabParams.Text = "Order Parameters"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(522, 16)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 3
        Me.btnCreate.Text = "Add Line"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(16, 358)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Exclude Min && Max Sales from Calculation"
        Me.DmsCheckBox1.RecordName = "MinMax"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(530, 358)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'rptParams
        '
        Me.rptParams.AllowColumnMove = False
        Me.rptParams.AllowSort = False
        Me.rptParams.AllowUpdate = False
        Me.rptParams.AllowUpdateOnBlur = False
        Me.rptParams.AlternatingRows = False
        Me.rptParams.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptParams.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptParams.Appearance.Options.UseFont = True
        Me.rptParams.AutoFilter = True
        Me.rptParams.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptParams.CaptionHeight = 17
        Me.rptParams.CollapseColor = System.Drawing.Color.Black
        Me.rptParams.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptParams.DataMember = ""
        Me.rptParams.DataSource = Nothing
        Me.rptParams.DataView = Nothing
        Me.rptParams.DmsDataControl = Nothing
        Me.rptParams.ExpandColor = System.Drawing.Color.Black
        Me.rptParams.FetchRowStyles = True
        Me.rptParams.FilterBar = False
        Me.rptParams.GroupBar = False
        Me.rptParams.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptParams.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummarySelected
        Me.rptParams.Heading = "Report"
        Me.rptParams.Location = New System.Drawing.Point(4, 5)
        Me.rptParams.MarqueeStyle = Nothing
        Me.rptParams.MultiSelect = False
        Me.rptParams.Name = "rptParams"
        Me.rptParams.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptParams.ScrollTrack = False
        Me.rptParams.ShowSelectedCell = True
        Me.rptParams.Size = New System.Drawing.Size(506, 348)
        Me.rptParams.SourceDataView = Nothing
        Me.rptParams.TabIndex = 0
        Me.rptParams.WrapCellPointer = True
        '
        'tabUpdate
        '
        Me.tabUpdate.Controls.Add(Me.btnDelete)
        Me.tabUpdate.Controls.Add(Me.txtWeeks)
        Me.tabUpdate.Controls.Add(Me.Label10)
        Me.tabUpdate.Controls.Add(Me.txtTopUpDays)
        Me.tabUpdate.Controls.Add(Me.txtSafetyDays)
        Me.tabUpdate.Controls.Add(Me.txtAgeTo)
        Me.tabUpdate.Controls.Add(Me.txtAgeFrom)
        Me.tabUpdate.Controls.Add(Me.txtCostTo)
        Me.tabUpdate.Controls.Add(Me.txtCostFrom)
        Me.tabUpdate.Controls.Add(Me.txtSalesTo)
        Me.tabUpdate.Controls.Add(Me.txtSalesFrom)
        Me.tabUpdate.Controls.Add(Me.txtDescription)
        Me.tabUpdate.Controls.Add(Me.btnUpdate)
        Me.tabUpdate.Controls.Add(Me.Label9)
        Me.tabUpdate.Controls.Add(Me.Label8)
        Me.tabUpdate.Controls.Add(Me.Label7)
        Me.tabUpdate.Controls.Add(Me.Label6)
        Me.tabUpdate.Controls.Add(Me.Label5)
        Me.tabUpdate.Controls.Add(Me.Label4)
        Me.tabUpdate.Controls.Add(Me.Label3)
        Me.tabUpdate.Controls.Add(Me.Label2)
        Me.tabUpdate.Controls.Add(Me.Label1)
        Me.tabUpdate.Name = "tabUpdate"
        Me.tabUpdate.Size = New System.Drawing.Size(618, 396)
        Me.tabUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(384, 320)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 21
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'txtWeeks
        '
        Me.txtWeeks.Amc = 10
        Me.txtWeeks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeeks.IsSage = False
        Me.txtWeeks.Location = New System.Drawing.Point(184, 320)
        Me.txtWeeks.MultiLine = False
        Me.txtWeeks.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtWeeks.Name = "txtWeeks"
        Me.txtWeeks.Password = False
        Me.txtWeeks.RecordName = "OrderParams"
        Me.txtWeeks.SelectionStart = 0
        Me.txtWeeks.Size = New System.Drawing.Size(72, 24)
        Me.txtWeeks.Svmc = 0
        Me.txtWeeks.TabIndex = 20
        Me.txtWeeks.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtWeeks.Vmc = 1
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Weeks to Calc. Avg Sales"
        Me.Label10.TextAlign = Nothing
        '
        'txtTopUpDays
        '
        Me.txtTopUpDays.Amc = 9
        Me.txtTopUpDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTopUpDays.IsSage = False
        Me.txtTopUpDays.Location = New System.Drawing.Point(184, 288)
        Me.txtTopUpDays.MultiLine = False
        Me.txtTopUpDays.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtTopUpDays.Name = "txtTopUpDays"
        Me.txtTopUpDays.Password = False
        Me.txtTopUpDays.RecordName = "OrderParams"
        Me.txtTopUpDays.SelectionStart = 0
        Me.txtTopUpDays.Size = New System.Drawing.Size(72, 24)
        Me.txtTopUpDays.Svmc = 0
        Me.txtTopUpDays.TabIndex = 18
        Me.txtTopUpDays.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtTopUpDays.Vmc = 1
        '
        'txtSafetyDays
        '
        Me.txtSafetyDays.Amc = 8
        Me.txtSafetyDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSafetyDays.IsSage = False
        Me.txtSafetyDays.Location = New System.Drawing.Point(184, 256)
        Me.txtSafetyDays.MultiLine = False
        Me.txtSafetyDays.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSafetyDays.Name = "txtSafetyDays"
        Me.txtSafetyDays.Password = False
        Me.txtSafetyDays.RecordName = "OrderParams"
        Me.txtSafetyDays.SelectionStart = 0
        Me.txtSafetyDays.Size = New System.Drawing.Size(72, 24)
        Me.txtSafetyDays.Svmc = 0
        Me.txtSafetyDays.TabIndex = 17
        Me.txtSafetyDays.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtSafetyDays.Vmc = 1
        '
        'txtAgeTo
        '
        Me.txtAgeTo.Amc = 7
        Me.txtAgeTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgeTo.IsSage = False
        Me.txtAgeTo.Location = New System.Drawing.Point(184, 224)
        Me.txtAgeTo.MultiLine = False
        Me.txtAgeTo.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtAgeTo.Name = "txtAgeTo"
        Me.txtAgeTo.Password = False
        Me.txtAgeTo.RecordName = "OrderParams"
        Me.txtAgeTo.SelectionStart = 0
        Me.txtAgeTo.Size = New System.Drawing.Size(72, 24)
        Me.txtAgeTo.Svmc = 0
        Me.txtAgeTo.TabIndex = 16
        Me.txtAgeTo.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtAgeTo.Vmc = 1
        '
        'txtAgeFrom
        '
        Me.txtAgeFrom.Amc = 6
        Me.txtAgeFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgeFrom.IsSage = False
        Me.txtAgeFrom.Location = New System.Drawing.Point(184, 192)
        Me.txtAgeFrom.MultiLine = False
        Me.txtAgeFrom.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtAgeFrom.Name = "txtAgeFrom"
        Me.txtAgeFrom.Password = False
        Me.txtAgeFrom.RecordName = "OrderParams"
        Me.txtAgeFrom.SelectionStart = 0
        Me.txtAgeFrom.Size = New System.Drawing.Size(72, 24)
        Me.txtAgeFrom.Svmc = 0
        Me.txtAgeFrom.TabIndex = 15
        Me.txtAgeFrom.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtAgeFrom.Vmc = 1
        '
        'txtCostTo
        '
        Me.txtCostTo.Amc = 5
        Me.txtCostTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostTo.IsSage = False
        Me.txtCostTo.Location = New System.Drawing.Point(184, 160)
        Me.txtCostTo.MultiLine = False
        Me.txtCostTo.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtCostTo.Name = "txtCostTo"
        Me.txtCostTo.Password = False
        Me.txtCostTo.RecordName = "OrderParams"
        Me.txtCostTo.SelectionStart = 0
        Me.txtCostTo.Size = New System.Drawing.Size(88, 24)
        Me.txtCostTo.Svmc = 0
        Me.txtCostTo.TabIndex = 14
        Me.txtCostTo.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtCostTo.Vmc = 1
        '
        'txtCostFrom
        '
        Me.txtCostFrom.Amc = 4
        Me.txtCostFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostFrom.IsSage = False
        Me.txtCostFrom.Location = New System.Drawing.Point(184, 128)
        Me.txtCostFrom.MultiLine = False
        Me.txtCostFrom.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtCostFrom.Name = "txtCostFrom"
        Me.txtCostFrom.Password = False
        Me.txtCostFrom.RecordName = "OrderParams"
        Me.txtCostFrom.SelectionStart = 0
        Me.txtCostFrom.Size = New System.Drawing.Size(88, 24)
        Me.txtCostFrom.Svmc = 0
        Me.txtCostFrom.TabIndex = 13
        Me.txtCostFrom.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtCostFrom.Vmc = 1
        '
        'txtSalesTo
        '
        Me.txtSalesTo.Amc = 3
        Me.txtSalesTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesTo.IsSage = False
        Me.txtSalesTo.Location = New System.Drawing.Point(184, 96)
        Me.txtSalesTo.MultiLine = False
        Me.txtSalesTo.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSalesTo.Name = "txtSalesTo"
        Me.txtSalesTo.Password = False
        Me.txtSalesTo.RecordName = "OrderParams"
        Me.txtSalesTo.SelectionStart = 0
        Me.txtSalesTo.Size = New System.Drawing.Size(72, 24)
        Me.txtSalesTo.Svmc = 0
        Me.txtSalesTo.TabIndex = 12
        Me.txtSalesTo.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtSalesTo.Vmc = 1
        '
        'txtSalesFrom
        '
        Me.txtSalesFrom.Amc = 2
        Me.txtSalesFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesFrom.IsSage = False
        Me.txtSalesFrom.Location = New System.Drawing.Point(184, 64)
        Me.txtSalesFrom.MultiLine = False
        Me.txtSalesFrom.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSalesFrom.Name = "txtSalesFrom"
        Me.txtSalesFrom.Password = False
        Me.txtSalesFrom.RecordName = "OrderParams"
        Me.txtSalesFrom.SelectionStart = 0
        Me.txtSalesFrom.Size = New System.Drawing.Size(72, 24)
        Me.txtSalesFrom.Svmc = 0
        Me.txtSalesFrom.TabIndex = 11
        Me.txtSalesFrom.Type = DorleVo.DmsTextBox.DataType.ftDbNumber
        Me.txtSalesFrom.Vmc = 1
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 1
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(184, 32)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "OrderParams"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(264, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 10
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.ftDbCharacter
        Me.txtDescription.Vmc = 1
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(296, 320)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 9
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Top Up Level (Days)"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Safety Stock  (days cover)"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Age To (months)"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Age From (months)"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cost To"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Cost From"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sales To (pa)"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Sales From (pa)"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'tabFranchise
        '
        Me.tabFranchise.Controls.Add(Me.tblFranchise)
        Me.tabFranchise.Name = "tabFranchise"
        Me.tabFranchise.Size = New System.Drawing.Size(618, 396)
        Me.tabFranchise.Text = "Franchise Lead"
        '
        'tblFranchise
        '
        Me.tblFranchise.AllowManualSort = False
        Me.tblFranchise.AllowMultiSelect = False
        Me.tblFranchise.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblFranchise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblFranchise.Appearance.Options.UseFont = True
        Me.tblFranchise.Backcolor = System.Drawing.Color.Empty
        Me.tblFranchise.Checked = False
        Me.tblFranchise.Cols = 0
        Me.tblFranchise.ColumnAutoSize = True
        Me.tblFranchise.DmsDataControl = Nothing
        Me.tblFranchise.Location = New System.Drawing.Point(8, 8)
        Me.tblFranchise.Name = "tblFranchise"
        Me.tblFranchise.NoRefresh = False
        Me.tblFranchise.Size = New System.Drawing.Size(602, 382)
        Me.tblFranchise.TabIndex = 0
        Me.tblFranchise.TableStyle = DorleVo.DmsTable.Style.rptLogging
        '
        'frmStockOrderParameters
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(624, 449)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmStockOrderParameters"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabParams.ResumeLayout(False)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUpdate.ResumeLayout(False)
        Me.tabUpdate.PerformLayout()
        Me.tabFranchise.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
