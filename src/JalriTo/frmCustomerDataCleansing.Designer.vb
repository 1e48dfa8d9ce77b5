<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCustomerDataCleansing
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerDataCleansing))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnNewCleanse = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.btnRefresh = New DorleVo.DmsButton()
        Me.btnVehicleCleanse = New DorleVo.DmsButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnVehicleWatch = New DorleVo.DmsButton()
        Me.btnMOTCleanse = New DorleVo.DmsButton()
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
        'btnNewCleanse
        '
        Me.btnNewCleanse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewCleanse.DefaultButton = False
        Me.btnNewCleanse.DmsDataControl = Nothing
        Me.btnNewCleanse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewCleanse.ImageOptions.SvgImage = CType(resources.GetObject("btnNewCleanse.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewCleanse.Location = New System.Drawing.Point(667, 2)
        Me.btnNewCleanse.Name = "btnNewCleanse"
        Me.btnNewCleanse.Size = New System.Drawing.Size(156, 52)
        Me.btnNewCleanse.TabIndex = 2
        Me.btnNewCleanse.Text = "New Customer Cleanse"
        Me.btnNewCleanse.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.BackColor = System.Drawing.Color.Blue
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBackColor = True
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.DmsReport1.DmsDataControl = DmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SingleRowAtBottom
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(8, 2)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.ReportView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(645, 443)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 3
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.DefaultButton = False
        Me.btnRefresh.DmsDataControl = Nothing
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Location = New System.Drawing.Point(658, 405)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(156, 40)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'btnVehicleCleanse
        '
        Me.btnVehicleCleanse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVehicleCleanse.DefaultButton = False
        Me.btnVehicleCleanse.DmsDataControl = Nothing
        Me.btnVehicleCleanse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVehicleCleanse.ImageOptions.SvgImage = CType(resources.GetObject("btnVehicleCleanse.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnVehicleCleanse.Location = New System.Drawing.Point(667, 60)
        Me.btnVehicleCleanse.Name = "btnVehicleCleanse"
        Me.btnVehicleCleanse.Size = New System.Drawing.Size(156, 52)
        Me.btnVehicleCleanse.TabIndex = 2
        Me.btnVehicleCleanse.Text = "New Vehicle Cleanse"
        Me.btnVehicleCleanse.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'btnVehicleWatch
        '
        Me.btnVehicleWatch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVehicleWatch.DefaultButton = False
        Me.btnVehicleWatch.DmsDataControl = Nothing
        Me.btnVehicleWatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVehicleWatch.ImageOptions.SvgImage = CType(resources.GetObject("btnVehicleWatch.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnVehicleWatch.Location = New System.Drawing.Point(667, 248)
        Me.btnVehicleWatch.Name = "btnVehicleWatch"
        Me.btnVehicleWatch.Size = New System.Drawing.Size(156, 52)
        Me.btnVehicleWatch.TabIndex = 5
        Me.btnVehicleWatch.Text = "Setup Vehicle Watch"
        Me.btnVehicleWatch.UseVisualStyleBackColor = False
        '
        'btnMOTCleanse
        '
        Me.btnMOTCleanse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMOTCleanse.DefaultButton = False
        Me.btnMOTCleanse.DmsDataControl = Nothing
        Me.btnMOTCleanse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMOTCleanse.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMOTCleanse.Location = New System.Drawing.Point(667, 118)
        Me.btnMOTCleanse.Name = "btnMOTCleanse"
        Me.btnMOTCleanse.Size = New System.Drawing.Size(156, 52)
        Me.btnMOTCleanse.TabIndex = 6
        Me.btnMOTCleanse.Text = "New MOT Cleanse"
        Me.btnMOTCleanse.UseVisualStyleBackColor = False
        '
        'frmCustomerDataCleansing
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 450)
        Me.Controls.Add(Me.btnMOTCleanse)
        Me.Controls.Add(Me.btnVehicleWatch)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.btnVehicleCleanse)
        Me.Controls.Add(Me.btnNewCleanse)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerDataCleansing.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomerDataCleansing"
        Me.Text = "Data Cleansing"
        Me.Controls.SetChildIndex(Me.btnNewCleanse, 0)
        Me.Controls.SetChildIndex(Me.btnVehicleCleanse, 0)
        Me.Controls.SetChildIndex(Me.DmsReport1, 0)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.btnVehicleWatch, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnMOTCleanse, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNewCleanse As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    Friend WithEvents btnVehicleCleanse As DorleVo.DmsButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btnVehicleWatch As DorleVo.DmsButton
    Friend WithEvents btnMOTCleanse As DorleVo.DmsButton
End Class
