<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmViewVehicleUnregisteredAccessories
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewVehicleUnregisteredAccessories))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.AccessoriesReport = New DorleVo.DmsReport()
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
        'AccessoriesReport
        '
        Me.AccessoriesReport.AllowColumnMove = True
        Me.AccessoriesReport.AllowSort = True
        Me.AccessoriesReport.AllowUpdate = False
        Me.AccessoriesReport.AllowUpdateOnBlur = False
        Me.AccessoriesReport.AlternatingRows = False
        Me.AccessoriesReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AccessoriesReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessoriesReport.Appearance.Options.UseBorderColor = True
        Me.AccessoriesReport.Appearance.Options.UseFont = True
        Me.AccessoriesReport.AutoFilter = True
        Me.AccessoriesReport.CaptionHeight = 0
        Me.AccessoriesReport.CollapseColor = System.Drawing.Color.Empty
        Me.AccessoriesReport.ComboBoxSource = Nothing
        Me.AccessoriesReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.AccessoriesReport.DataMember = ""
        Me.AccessoriesReport.DataSource = Nothing
        Me.AccessoriesReport.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.AccessoriesReport.DmsDataControl = clsDmsData1
        Me.AccessoriesReport.ExpandColor = System.Drawing.Color.Empty
        Me.AccessoriesReport.ExportInProgress = False
        Me.AccessoriesReport.FetchRowStyles = False
        Me.AccessoriesReport.FilterBar = False
        Me.AccessoriesReport.GroupBar = False
        Me.AccessoriesReport.GroupByCaption = Nothing
        Me.AccessoriesReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Right
        Me.AccessoriesReport.Heading = Nothing
        Me.AccessoriesReport.Location = New System.Drawing.Point(35, 66)
        Me.AccessoriesReport.LookupDataSource = Nothing
        Me.AccessoriesReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.AccessoriesReport.MarqueeStyle = Nothing
        Me.AccessoriesReport.MultiSelect = False
        Me.AccessoriesReport.Name = "AccessoriesReport"
        Me.AccessoriesReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.AccessoriesReport.ScrollTrack = False
        Me.AccessoriesReport.ShowSelectedCell = True
        Me.AccessoriesReport.Size = New System.Drawing.Size(757, 228)
        Me.AccessoriesReport.SourceDataView = Nothing
        Me.AccessoriesReport.TabIndex = 2
        Me.AccessoriesReport.ToolTipController = Nothing
        Me.AccessoriesReport.WrapCellPointer = False
        '
        'frmViewVehicleUnregisteredAccessories
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(857, 352)
        Me.Controls.Add(Me.AccessoriesReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmViewVehicleUnregisteredAccessories.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmViewVehicleUnregisteredAccessories"
        Me.Text = "Unregistered Accessories"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.AccessoriesReport, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AccessoriesReport As DorleVo.DmsReport
End Class
