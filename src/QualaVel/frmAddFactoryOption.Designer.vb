Partial Class frmAddFactoryOption
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents rptFactOpts As DorleVo.DmsReport
    Friend WithEvents btnOk As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddFactoryOption))
      Dim clsDmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
      Me.btnOk = New DorleVo.DmsButton()
      Me.rptFactOpts = New DorleVo.DmsReport()
      Me.SuspendLayout()
      '
      'StatusBar1
      '
      Me.StatusBar1.Location = New System.Drawing.Point(0, 237)
      Me.StatusBar1.Size = New System.Drawing.Size(448, 24)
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
      'btnOk
      '
      Me.btnOk.DefaultButton = True
      Me.btnOk.DmsDataControl = Nothing
      Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnOk.Location = New System.Drawing.Point(361, 267)
      Me.btnOk.Name = "btnOk"
      Me.btnOk.Size = New System.Drawing.Size(75, 23)
      Me.btnOk.TabIndex = 2
      Me.btnOk.Text = "Ok"
      Me.btnOk.UseVisualStyleBackColor = False
      '
      'rptFactOpts
      '
      Me.rptFactOpts.AllowColumnMove = True
      Me.rptFactOpts.AllowSort = True
      Me.rptFactOpts.AllowUpdate = False
      Me.rptFactOpts.AllowUpdateOnBlur = False
      Me.rptFactOpts.AlternatingRows = False
      Me.rptFactOpts.Appearance.BorderColor = System.Drawing.Color.Transparent
      Me.rptFactOpts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.rptFactOpts.Appearance.Options.UseBorderColor = True
      Me.rptFactOpts.Appearance.Options.UseFont = True
      Me.rptFactOpts.AutoFilter = True
      Me.rptFactOpts.CaptionHeight = 0
      Me.rptFactOpts.CollapseColor = System.Drawing.Color.Empty
      Me.rptFactOpts.ComboBoxSource = Nothing
      Me.rptFactOpts.Cursor = System.Windows.Forms.Cursors.Default
      Me.rptFactOpts.DataMember = ""
      Me.rptFactOpts.DataSource = Nothing
      Me.rptFactOpts.DataView = Nothing
      clsDmsData5.NoEvents = False
      clsDmsData5.OperatingSilent = False
      clsDmsData5.SessionId = ""
      Me.rptFactOpts.DmsDataControl = clsDmsData5
      Me.rptFactOpts.ExpandColor = System.Drawing.Color.Empty
      Me.rptFactOpts.ExportInProgress = False
      Me.rptFactOpts.FetchRowStyles = False
      Me.rptFactOpts.FilterBar = False
      Me.rptFactOpts.GroupBar = False
      Me.rptFactOpts.GroupByCaption = Nothing
      Me.rptFactOpts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ActiveFilteredRows
      Me.rptFactOpts.Heading = Nothing
      Me.rptFactOpts.Location = New System.Drawing.Point(10, 0)
      Me.rptFactOpts.LookupDataSource = Nothing
      Me.rptFactOpts.MainViewStyle = DorleVo.DmsReport.ViewStyles.Report
      Me.rptFactOpts.MarqueeStyle = Nothing
      Me.rptFactOpts.MultiSelect = False
      Me.rptFactOpts.Name = "rptFactOpts"
      Me.rptFactOpts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
      Me.rptFactOpts.ScrollTrack = False
      Me.rptFactOpts.ShowSelectedCell = True
      Me.rptFactOpts.Size = New System.Drawing.Size(426, 252)
      Me.rptFactOpts.SourceDataView = Nothing
      Me.rptFactOpts.TabIndex = 3
      Me.rptFactOpts.ToolTipController = Nothing
      Me.rptFactOpts.WrapCellPointer = False
      '
      'frmAddFactoryOption
      '
      Me.AcceptButton = Me.btnOk
      Me.Appearance.Options.UseFont = True
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.ClientSize = New System.Drawing.Size(448, 300)
      Me.ControlBox = False
      Me.Controls.Add(Me.rptFactOpts)
      Me.Controls.Add(Me.btnOk)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
      Me.IconOptions.Icon = CType(resources.GetObject("frmAddFactoryOption.IconOptions.Icon"), System.Drawing.Icon)
      Me.Name = "frmAddFactoryOption"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
      Me.Text = "Add Factory Option"
      Me.Controls.SetChildIndex(Me.btnOk, 0)
      Me.Controls.SetChildIndex(Me.StatusBar1, 0)
      Me.Controls.SetChildIndex(Me.rptFactOpts, 0)
      Me.ResumeLayout(False)

   End Sub

End Class
