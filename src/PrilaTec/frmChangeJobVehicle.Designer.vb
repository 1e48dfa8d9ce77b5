<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmChangeJobVehicle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChangeJobVehicle))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        tableVehicle = New DorleVo.DmsReport()
        DmsButton1 = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' tableVehicle
        ' 
        tableVehicle.AllowColumnMove = True
        tableVehicle.AllowSort = True
        tableVehicle.AllowUpdate = False
        tableVehicle.AllowUpdateOnBlur = False
        tableVehicle.AlternatingRows = False
        tableVehicle.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        tableVehicle.AutoFilter = True
        tableVehicle.CaptionHeight = 17
        tableVehicle.CollapseColor = Color.Black
        tableVehicle.ComboBoxSource = Nothing
        tableVehicle.Cursor = Cursors.Default
        tableVehicle.DataMember = ""
        tableVehicle.DataSource = Nothing
        tableVehicle.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        tableVehicle.DmsDataControl = DmsDataControl1
        tableVehicle.ExpandColor = Color.Black
        tableVehicle.ExportInProgress = False
        tableVehicle.FetchRowStyles = True
        tableVehicle.FilterBar = False
        tableVehicle.GroupBar = False
        tableVehicle.GroupByCaption = "Drag a column header here to group by that column"
        tableVehicle.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
        tableVehicle.Heading = "Report"
        tableVehicle.Location = New Point(12, 12)
        tableVehicle.LookupDataSource = Nothing
        tableVehicle.MainViewStyle = DorleVo.DmsReport.ViewStyles.Table
        tableVehicle.MarqueeStyle = Nothing
        tableVehicle.MultiSelect = False
        tableVehicle.Name = "tableVehicle"
        tableVehicle.ReportFont = New Font("Tahoma", 8.25F)
        tableVehicle.ScrollTrack = False
        tableVehicle.ShowSelectedCell = True
        tableVehicle.Size = New Size(776, 348)
        tableVehicle.SourceDataView = Nothing
        tableVehicle.TabIndex = 5
        tableVehicle.ToolTipController = Nothing
        tableVehicle.WrapCellPointer = True
        ' 
        ' DmsButton1
        ' 
        DmsButton1.Appearance.BackColor = Color.Transparent
        DmsButton1.Appearance.BorderColor = Color.FromArgb(CByte(72), CByte(82), CByte(135))
        DmsButton1.Appearance.ForeColor = Color.Black
        DmsButton1.Appearance.Options.UseBackColor = True
        DmsButton1.Appearance.Options.UseBorderColor = True
        DmsButton1.Appearance.Options.UseForeColor = True
        DmsButton1.Appearance.Options.UseTextOptions = True
        DmsButton1.AppearanceHovered.BackColor = Color.FromArgb(CByte(72), CByte(82), CByte(135))
        DmsButton1.AppearanceHovered.ForeColor = Color.White
        DmsButton1.AppearanceHovered.Options.UseBackColor = True
        DmsButton1.AppearanceHovered.Options.UseForeColor = True
        DmsButton1.DefaultButton = False
        DmsButton1.DmsDataControl = Nothing
        DmsButton1.Location = New Point(713, 381)
        DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        DmsButton1.LookAndFeel.UseDefaultLookAndFeel = False
        DmsButton1.Name = "DmsButton1"
        DmsButton1.Size = New Size(75, 23)
        DmsButton1.TabIndex = 6
        DmsButton1.Text = "Close"
        DmsButton1.UseVisualStyleBackColor = False
        ' 
        ' frmChangeJobVehicle
        ' 
        Appearance.BackColor = Color.AliceBlue
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(800, 445)
        Controls.Add(DmsButton1)
        Controls.Add(tableVehicle)
        FormBorderStyle = FormBorderStyle.FixedDialog
        IconOptions.Icon = CType(resources.GetObject("frmChangeJobVehicle.IconOptions.Icon"), Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmChangeJobVehicle.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmChangeJobVehicle"
        Text = "frmChangeJobVehicle [BR: 0 CO: ]"
        Controls.SetChildIndex(tableVehicle, 0)
        Controls.SetChildIndex(DmsButton1, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents tableVehicle As DorleVo.DmsReport
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
