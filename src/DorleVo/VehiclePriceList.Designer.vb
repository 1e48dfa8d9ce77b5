<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VehiclePriceList
    Inherits frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As DmsButton
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QualaVelType21 As QualaVelType
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SolrifenLookup1 As DmsLookup
    Friend WithEvents btnClearMake As DmsButton
    Friend WithEvents rptModelList As DmsReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SolrifenData1 As New DorleVo.clsDmsData
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehiclePriceList))
        Me.Button1 = New DorleVo.DmsButton
        Me.Label4 = New DevExpress.XtraEditors.LabelControl
        Me.rptModelList = New DorleVo.DmsReport
        Me.QualaVelType21 = New DorleVo.QualaVelType
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.SolrifenLookup1 = New DorleVo.DmsLookup
        Me.btnClearMake = New DorleVo.DmsButton
        Me.BtnBuildVehicleWithCapService = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 390)
        Me.StatusBar1.Size = New System.Drawing.Size(792, 0)
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.DefaultButton = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(679, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 26)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Type"
        '
        'rptModelList
        '
        Me.rptModelList.AllowColumnMove = False
        Me.rptModelList.AllowSort = True
        Me.rptModelList.AllowUpdate = False
        Me.rptModelList.AllowUpdateOnBlur = False
        Me.rptModelList.AlternatingRows = False
        Me.rptModelList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptModelList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptModelList.Appearance.Options.UseFont = True
        Me.rptModelList.AutoFilter = True
        Me.rptModelList.CaptionHeight = 17
        Me.rptModelList.CollapseColor = System.Drawing.Color.Black
        Me.rptModelList.ComboBoxSource = Nothing
        Me.rptModelList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptModelList.DataMember = ""
        Me.rptModelList.DataSource = Nothing
        Me.rptModelList.DataView = Nothing
        SolrifenData1.NoEvents = False
        SolrifenData1.OperatingSilent = False
        SolrifenData1.SessionId = ""
        Me.rptModelList.DmsDataControl = SolrifenData1
        Me.rptModelList.ExpandColor = System.Drawing.Color.Black
        Me.rptModelList.ExportInProgress = False
        Me.rptModelList.FetchRowStyles = True
        Me.rptModelList.FilterBar = False
        Me.rptModelList.GroupBar = False
        Me.rptModelList.GroupByCaption = "Right-Click a column header to group by that column"
        Me.rptModelList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.rptModelList.Heading = "Report"
        Me.rptModelList.Location = New System.Drawing.Point(9, 61)
        Me.rptModelList.LookupDataSource = Nothing
        Me.rptModelList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptModelList.MarqueeStyle = Nothing
        Me.rptModelList.MultiSelect = False
        Me.rptModelList.Name = "rptModelList"
        Me.rptModelList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptModelList.ScrollTrack = False
        Me.rptModelList.ShowSelectedCell = True
        Me.rptModelList.Size = New System.Drawing.Size(774, 320)
        Me.rptModelList.SourceDataView = Nothing
        Me.rptModelList.TabIndex = 23
        Me.rptModelList.ToolTipController = Nothing
        Me.rptModelList.WrapCellPointer = True
        '
        'QualaVelType21
        '
        Me.QualaVelType21.allowAll = False
        Me.QualaVelType21.Amc = 1
        Me.QualaVelType21.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType21.DefaultValue = "0"
        Me.QualaVelType21.DmsDataControl = Nothing
        Me.QualaVelType21.DmsRecordName = "Vehicle"
        Me.QualaVelType21.Location = New System.Drawing.Point(61, 18)
        Me.QualaVelType21.Name = "QualaVelType21"
        Me.QualaVelType21.Size = New System.Drawing.Size(138, 26)
        Me.QualaVelType21.Svmc = 0
        Me.QualaVelType21.TabIndex = 25
        Me.QualaVelType21.Vmc = 9
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(240, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Make"
        '
        'SolrifenLookup1
        '
        Me.SolrifenLookup1.AllowCreate = False
        Me.SolrifenLookup1.Amc = 1
        Me.SolrifenLookup1.DefaultValue = Nothing
        Me.SolrifenLookup1.Description = Nothing
        Me.SolrifenLookup1.DmsDataControl = Nothing
        Me.SolrifenLookup1.DmsRecordName = "Vehicle"
        Me.SolrifenLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenLookup1.IsCompany = False
        Me.SolrifenLookup1.Location = New System.Drawing.Point(283, 18)
        Me.SolrifenLookup1.LookupAmc = "1"
        Me.SolrifenLookup1.LookupFileName = "MODEL.DATA"
        Me.SolrifenLookup1.LookupItemName = "MAKES"
        Me.SolrifenLookup1.Name = "SolrifenLookup1"
        Me.SolrifenLookup1.Size = New System.Drawing.Size(138, 24)
        Me.SolrifenLookup1.Svmc = 0
        Me.SolrifenLookup1.TabIndex = 27
        Me.SolrifenLookup1.Value = Nothing
        Me.SolrifenLookup1.Vmc = 10
        '
        'btnClearMake
        '
        Me.btnClearMake.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearMake.Appearance.Options.UseFont = True
        Me.btnClearMake.DefaultButton = True
        Me.btnClearMake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearMake.Location = New System.Drawing.Point(427, 17)
        Me.btnClearMake.Name = "btnClearMake"
        Me.btnClearMake.Size = New System.Drawing.Size(43, 24)
        Me.btnClearMake.TabIndex = 28
        Me.btnClearMake.Text = "Clear"
        Me.btnClearMake.UseVisualStyleBackColor = False
        '
        'BtnBuildVehicleWithCapService
        '
        Me.BtnBuildVehicleWithCapService.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBuildVehicleWithCapService.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseFont = True
        Me.BtnBuildVehicleWithCapService.DefaultButton = True
        Me.BtnBuildVehicleWithCapService.Enabled = False
        Me.BtnBuildVehicleWithCapService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBuildVehicleWithCapService.Location = New System.Drawing.Point(551, 18)
        Me.BtnBuildVehicleWithCapService.Name = "BtnBuildVehicleWithCapService"
        Me.BtnBuildVehicleWithCapService.Size = New System.Drawing.Size(96, 26)
        Me.BtnBuildVehicleWithCapService.TabIndex = 137
        Me.BtnBuildVehicleWithCapService.Text = "Build Vehicle"
        Me.BtnBuildVehicleWithCapService.UseVisualStyleBackColor = False
        Me.BtnBuildVehicleWithCapService.Visible = False
        '
        'VehiclePriceList
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(792, 390)
        Me.Controls.Add(Me.BtnBuildVehicleWithCapService)
        Me.Controls.Add(Me.btnClearMake)
        Me.Controls.Add(Me.SolrifenLookup1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.QualaVelType21)
        Me.Controls.Add(Me.rptModelList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.IconOptions.Icon = CType(resources.GetObject("VehiclePriceList.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "VehiclePriceList"
        Me.Text = "Vehicle"
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.rptModelList, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType21, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.SolrifenLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnClearMake, 0)
        Me.Controls.SetChildIndex(Me.BtnBuildVehicleWithCapService, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnBuildVehicleWithCapService As DmsButton
End Class
