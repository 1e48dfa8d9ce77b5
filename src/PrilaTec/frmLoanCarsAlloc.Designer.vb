Partial Class frmLoanCarsAlloc
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents dmsBtnTemp As DorleVo.DmsButton
    Friend WithEvents dmsBtnAllocate As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents pnlSelected As System.Windows.Forms.Panel
    Friend WithEvents lblSelected As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lblRequired As DorleVo.DmsLabel
    Friend WithEvents dmsRepCars As DorleVo.DmsReport
    Friend WithEvents pnlDate As System.Windows.Forms.Panel
    Friend WithEvents lblDate As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoanCarsAlloc))
        Me.dmsBtnTemp = New DorleVo.DmsButton()
        Me.dmsBtnAllocate = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.pnlSelected = New System.Windows.Forms.Panel()
        Me.lblSelected = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.pnlDate = New System.Windows.Forms.Panel()
        Me.lblRequired = New DorleVo.DmsLabel()
        Me.dmsRepCars = New DorleVo.DmsReport()
        Me.lblDate = New DorleVo.DmsLabel()
        Me.pnlSelected.SuspendLayout()
        Me.pnlDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(16, 345)
        Me.StatusBar1.Size = New System.Drawing.Size(721, 24)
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
        'dmsBtnTemp
        '
        Me.dmsBtnTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnTemp.DefaultButton = False
        Me.dmsBtnTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTemp.Location = New System.Drawing.Point(617, 305)
        Me.dmsBtnTemp.Name = "dmsBtnTemp"
        Me.dmsBtnTemp.Size = New System.Drawing.Size(92, 23)
        Me.dmsBtnTemp.TabIndex = 2
        Me.dmsBtnTemp.Text = "Temp Vehicle"
        Me.dmsBtnTemp.UseVisualStyleBackColor = False
        '
        'dmsBtnAllocate
        '
        Me.dmsBtnAllocate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnAllocate.DefaultButton = False
        Me.dmsBtnAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAllocate.Location = New System.Drawing.Point(513, 305)
        Me.dmsBtnAllocate.Name = "dmsBtnAllocate"
        Me.dmsBtnAllocate.Size = New System.Drawing.Size(92, 23)
        Me.dmsBtnAllocate.TabIndex = 3
        Me.dmsBtnAllocate.Text = "Allocate"
        Me.dmsBtnAllocate.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 311)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Selected Vehicle:"
        Me.Label1.TextAlign = Nothing
        '
        'pnlSelected
        '
        Me.pnlSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSelected.Controls.Add(Me.lblSelected)
        Me.pnlSelected.Location = New System.Drawing.Point(112, 305)
        Me.pnlSelected.Name = "pnlSelected"
        Me.pnlSelected.Size = New System.Drawing.Size(372, 24)
        Me.pnlSelected.TabIndex = 5
        '
        'lblSelected
        '
        Me.lblSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblSelected.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblSelected.Appearance.Options.UseBackColor = True
        Me.lblSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSelected.ImageAlign = Nothing
        Me.lblSelected.Location = New System.Drawing.Point(4, 4)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(25, 13)
        Me.lblSelected.TabIndex = 0
        Me.lblSelected.Text = "None"
        Me.lblSelected.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Date Required:"
        Me.Label2.TextAlign = Nothing
        '
        'pnlDate
        '
        Me.pnlDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDate.Controls.Add(Me.lblRequired)
        Me.pnlDate.Location = New System.Drawing.Point(112, 12)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(136, 24)
        Me.pnlDate.TabIndex = 7
        '
        'lblRequired
        '
        Me.lblRequired.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblRequired.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblRequired.Appearance.Options.UseBackColor = True
        Me.lblRequired.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRequired.ImageAlign = Nothing
        Me.lblRequired.Location = New System.Drawing.Point(4, 4)
        Me.lblRequired.Name = "lblRequired"
        Me.lblRequired.Size = New System.Drawing.Size(25, 13)
        Me.lblRequired.TabIndex = 0
        Me.lblRequired.Text = "None"
        Me.lblRequired.TextAlign = "MiddleLeft"
        '
        'dmsRepCars
        '
        Me.dmsRepCars.AllowColumnMove = True
        Me.dmsRepCars.AllowSort = True
        Me.dmsRepCars.AllowUpdate = False
        Me.dmsRepCars.AllowUpdateOnBlur = False
        Me.dmsRepCars.AlternatingRows = True
        Me.dmsRepCars.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsRepCars.AutoFilter = True
        Me.dmsRepCars.CaptionHeight = 17
        Me.dmsRepCars.CollapseColor = System.Drawing.Color.Black
        Me.dmsRepCars.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsRepCars.DataMember = ""
        Me.dmsRepCars.DataSource = Nothing
        Me.dmsRepCars.DataView = Nothing
        Me.dmsRepCars.DmsDataControl = Nothing
        Me.dmsRepCars.ExpandColor = System.Drawing.Color.Black
        Me.dmsRepCars.FetchRowStyles = True
        Me.dmsRepCars.FilterBar = False
        Me.dmsRepCars.GroupBar = False
        Me.dmsRepCars.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsRepCars.GroupSummary = DorleVo.DmsReport.GroupFooterMode.OnExpanded
        Me.dmsRepCars.Heading = "Report"
        Me.dmsRepCars.Location = New System.Drawing.Point(9, 54)
        Me.dmsRepCars.MainViewStyle = DorleVo.DmsReport.ViewStyles.BandedGridView
        Me.dmsRepCars.MarqueeStyle = Nothing
        Me.dmsRepCars.MultiSelect = False
        Me.dmsRepCars.Name = "dmsRepCars"
        Me.dmsRepCars.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsRepCars.ScrollTrack = False
        Me.dmsRepCars.ShowSelectedCell = True
        Me.dmsRepCars.Size = New System.Drawing.Size(701, 229)
        Me.dmsRepCars.SourceDataView = Nothing
        Me.dmsRepCars.TabIndex = 8
        Me.dmsRepCars.ToolTipController = Nothing
        Me.dmsRepCars.WrapCellPointer = True
        '
        'lblDate
        '
        Me.lblDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDate.ImageAlign = Nothing
        Me.lblDate.Location = New System.Drawing.Point(8, 8)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(0, 13)
        Me.lblDate.TabIndex = 9
        Me.lblDate.TextAlign = Nothing
        Me.lblDate.Visible = False
        '
        'frmLoanCarsAlloc
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(721, 347)
        Me.Controls.Add(Me.dmsRepCars)
        Me.Controls.Add(Me.pnlDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlSelected)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dmsBtnAllocate)
        Me.Controls.Add(Me.dmsBtnTemp)
        Me.Controls.Add(Me.lblDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLoanCarsAlloc"
        Me.Text = "Allocate Loan Car"
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnTemp, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnAllocate, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.pnlSelected, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.pnlDate, 0)
        Me.Controls.SetChildIndex(Me.dmsRepCars, 0)
        Me.pnlSelected.ResumeLayout(False)
        Me.pnlSelected.PerformLayout()
        Me.pnlDate.ResumeLayout(False)
        Me.pnlDate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
