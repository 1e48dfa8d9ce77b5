<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCourtesyCars
    Inherits TalvoTia.frmDmsBase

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents rptCourtesyCars As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCourtesyCars))
        Dim clsDmsData33 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptCourtesyCars = New DorleVo.DmsReport()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 685)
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
        'rptCourtesyCars
        '
        Me.rptCourtesyCars.AllowColumnMove = False
        Me.rptCourtesyCars.AllowSort = True
        Me.rptCourtesyCars.AllowUpdate = False
        Me.rptCourtesyCars.AllowUpdateOnBlur = False
        Me.rptCourtesyCars.AlternatingRows = False
        Me.rptCourtesyCars.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptCourtesyCars.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptCourtesyCars.Appearance.Options.UseFont = True
        Me.rptCourtesyCars.AutoFilter = True
        Me.rptCourtesyCars.CaptionHeight = 17
        Me.rptCourtesyCars.CollapseColor = System.Drawing.Color.Black
        Me.rptCourtesyCars.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCourtesyCars.DataMember = ""
        Me.rptCourtesyCars.DataSource = Nothing
        Me.rptCourtesyCars.DataView = Nothing
        clsDmsData33.NoEvents = False
        clsDmsData33.OperatingSilent = False
        clsDmsData33.SessionId = ""
        Me.rptCourtesyCars.DmsDataControl = clsDmsData33
        Me.rptCourtesyCars.ExpandColor = System.Drawing.Color.Black
        Me.rptCourtesyCars.ExportInProgress = False
        Me.rptCourtesyCars.FetchRowStyles = True
        Me.rptCourtesyCars.FilterBar = False
        Me.rptCourtesyCars.GroupBar = False
        Me.rptCourtesyCars.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptCourtesyCars.GroupSummary = DorleVo.DmsReport.GroupFooterMode.BottomLeft
        Me.rptCourtesyCars.Heading = "Report"
        Me.rptCourtesyCars.Location = New System.Drawing.Point(9, 9)
        Me.rptCourtesyCars.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptCourtesyCars.MarqueeStyle = Nothing
        Me.rptCourtesyCars.MultiSelect = False
        Me.rptCourtesyCars.Name = "rptCourtesyCars"
        Me.rptCourtesyCars.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCourtesyCars.ScrollTrack = False
        Me.rptCourtesyCars.ShowSelectedCell = True
        Me.rptCourtesyCars.Size = New System.Drawing.Size(1201, 691)
        Me.rptCourtesyCars.SourceDataView = Nothing
        Me.rptCourtesyCars.TabIndex = 1
        Me.rptCourtesyCars.ToolTipController = Nothing
        Me.rptCourtesyCars.WrapCellPointer = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(1243, 24)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(1243, 56)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Delete"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmCourtesyCars
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.rptCourtesyCars)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCourtesyCars"
        Me.Text = "Courtesy Cars"
        Me.Controls.SetChildIndex(Me.rptCourtesyCars, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
