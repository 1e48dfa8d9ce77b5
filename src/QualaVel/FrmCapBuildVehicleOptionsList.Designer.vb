<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCapBuildVehicleOptionsList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCapBuildVehicleOptionsList))
        Dim dmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RptVehicleOptions = New DorleVo.DmsReport()
        Me.BtnBuild = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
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
        'RptVehicleOptions
        '
        Me.RptVehicleOptions.AllowColumnMove = True
        Me.RptVehicleOptions.AllowSort = True
        Me.RptVehicleOptions.AllowUpdate = True
        Me.RptVehicleOptions.AllowUpdateOnBlur = False
        Me.RptVehicleOptions.AlternatingRows = False
        Me.RptVehicleOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptVehicleOptions.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVehicleOptions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVehicleOptions.Appearance.Options.UseBorderColor = True
        Me.RptVehicleOptions.Appearance.Options.UseFont = True
        Me.RptVehicleOptions.AutoFilter = True
        Me.RptVehicleOptions.CaptionHeight = 0
        Me.RptVehicleOptions.CollapseColor = System.Drawing.Color.Empty
        Me.RptVehicleOptions.ComboBoxSource = Nothing
        Me.RptVehicleOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVehicleOptions.DataMember = ""
        Me.RptVehicleOptions.DataSource = Nothing
        Me.RptVehicleOptions.DataView = Nothing
        dmsData1.NoEvents = False
        dmsData1.OperatingSilent = False
        dmsData1.SessionId = ""
        Me.RptVehicleOptions.DmsDataControl = dmsData1
        Me.RptVehicleOptions.ExpandColor = System.Drawing.Color.Empty
        Me.RptVehicleOptions.ExportInProgress = False
        Me.RptVehicleOptions.FetchRowStyles = False
        Me.RptVehicleOptions.FilterBar = False
        Me.RptVehicleOptions.GroupBar = False
        Me.RptVehicleOptions.GroupByCaption = Nothing
        Me.RptVehicleOptions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Fixed
        Me.RptVehicleOptions.Heading = Nothing
        Me.RptVehicleOptions.Location = New System.Drawing.Point(10, 10)
        Me.RptVehicleOptions.LookupDataSource = Nothing
        Me.RptVehicleOptions.MainViewStyle = DorleVo.DmsReport.ViewStyles.FlatView
        Me.RptVehicleOptions.MarqueeStyle = Nothing
        Me.RptVehicleOptions.MultiSelect = False
        Me.RptVehicleOptions.Name = "RptVehicleOptions"
        Me.RptVehicleOptions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVehicleOptions.ScrollTrack = False
        Me.RptVehicleOptions.ShowSelectedCell = True
        Me.RptVehicleOptions.Size = New System.Drawing.Size(1002, 470)
        Me.RptVehicleOptions.SourceDataView = Nothing
        Me.RptVehicleOptions.TabIndex = 28
        Me.RptVehicleOptions.ToolTipController = Nothing
        Me.RptVehicleOptions.WrapCellPointer = False
        '
        'BtnBuild
        '
        Me.BtnBuild.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBuild.Location = New System.Drawing.Point(898, 499)
        Me.BtnBuild.Name = "BtnBuild"
        Me.BtnBuild.Size = New System.Drawing.Size(112, 33)
        Me.BtnBuild.TabIndex = 29
        Me.BtnBuild.Text = "Build"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Location = New System.Drawing.Point(752, 499)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(112, 33)
        Me.BtnCancel.TabIndex = 30
        Me.BtnCancel.Text = "Cancel"
        '
        'FrmCapBuildVehicleOptionsList
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 544)
        Me.Controls.Add(Me.RptVehicleOptions)
        Me.Controls.Add(Me.BtnBuild)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmCapBuildVehicleOptionsList.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCapBuildVehicleOptionsList"
        Me.Text = "Build Vehicle Options List"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.Controls.SetChildIndex(Me.BtnBuild, 0)
        Me.Controls.SetChildIndex(Me.RptVehicleOptions, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RptVehicleOptions As DorleVo.DmsReport
    Friend WithEvents BtnBuild As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
