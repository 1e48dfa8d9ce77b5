<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarsAllocMultiple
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoanCarsAllocMultiple))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.lblBookDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblReturnDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelectedVehicle = New DevExpress.XtraEditors.LabelControl()
        Me.dmsBtnAllocate = New DorleVo.DmsButton()
        Me.dmsBtnTemp = New DorleVo.DmsButton()
        Me.rptAllocate = New DorleVo.DmsReport()
        Me.pnlDate = New System.Windows.Forms.Panel()
        Me.lblRequired = New DorleVo.DmsLabel()
        Me.txtBookDate = New DorleVo.DmsTextBox()
        Me.txtBookTime = New DorleVo.DmsTextBox()
        Me.txtReturnTime = New DorleVo.DmsTextBox()
        Me.txtReturnDate = New DorleVo.DmsTextBox()
        Me.pnlDate.SuspendLayout()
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
        'lblBookDate
        '
        Me.lblBookDate.Location = New System.Drawing.Point(13, 14)
        Me.lblBookDate.Name = "lblBookDate"
        Me.lblBookDate.Size = New System.Drawing.Size(23, 13)
        Me.lblBookDate.TabIndex = 2
        Me.lblBookDate.Text = "Book"
        '
        'lblReturnDate
        '
        Me.lblReturnDate.Location = New System.Drawing.Point(164, 14)
        Me.lblReturnDate.Name = "lblReturnDate"
        Me.lblReturnDate.Size = New System.Drawing.Size(33, 13)
        Me.lblReturnDate.TabIndex = 3
        Me.lblReturnDate.Text = "Return"
        '
        'lblSelectedVehicle
        '
        Me.lblSelectedVehicle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedVehicle.Location = New System.Drawing.Point(12, 395)
        Me.lblSelectedVehicle.Name = "lblSelectedVehicle"
        Me.lblSelectedVehicle.Size = New System.Drawing.Size(81, 13)
        Me.lblSelectedVehicle.TabIndex = 4
        Me.lblSelectedVehicle.Text = "Selected Vehicle:"
        '
        'dmsBtnAllocate
        '
        Me.dmsBtnAllocate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnAllocate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnAllocate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnAllocate.Appearance.Options.UseBackColor = True
        Me.dmsBtnAllocate.Appearance.Options.UseForeColor = True
        Me.dmsBtnAllocate.DefaultButton = False
        Me.dmsBtnAllocate.DmsDataControl = Nothing
        Me.dmsBtnAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAllocate.Location = New System.Drawing.Point(547, 390)
        Me.dmsBtnAllocate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnAllocate.Name = "dmsBtnAllocate"
        Me.dmsBtnAllocate.Size = New System.Drawing.Size(92, 23)
        Me.dmsBtnAllocate.TabIndex = 9
        Me.dmsBtnAllocate.Text = "Allocate"
        Me.dmsBtnAllocate.UseVisualStyleBackColor = False
        '
        'dmsBtnTemp
        '
        Me.dmsBtnTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnTemp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnTemp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnTemp.Appearance.Options.UseBackColor = True
        Me.dmsBtnTemp.Appearance.Options.UseForeColor = True
        Me.dmsBtnTemp.DefaultButton = False
        Me.dmsBtnTemp.DmsDataControl = Nothing
        Me.dmsBtnTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTemp.Location = New System.Drawing.Point(651, 390)
        Me.dmsBtnTemp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnTemp.Name = "dmsBtnTemp"
        Me.dmsBtnTemp.Size = New System.Drawing.Size(92, 23)
        Me.dmsBtnTemp.TabIndex = 8
        Me.dmsBtnTemp.Text = "Temp Vehicle"
        Me.dmsBtnTemp.UseVisualStyleBackColor = False
        '
        'rptAllocate
        '
        Me.rptAllocate.AllowColumnMove = True
        Me.rptAllocate.AllowSort = True
        Me.rptAllocate.AllowUpdate = False
        Me.rptAllocate.AllowUpdateOnBlur = False
        Me.rptAllocate.AlternatingRows = False
        Me.rptAllocate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptAllocate.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptAllocate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAllocate.Appearance.Options.UseBorderColor = True
        Me.rptAllocate.Appearance.Options.UseFont = True
        Me.rptAllocate.AutoFilter = True
        Me.rptAllocate.CaptionHeight = 0
        Me.rptAllocate.CollapseColor = System.Drawing.Color.Empty
        Me.rptAllocate.ComboBoxSource = Nothing
        Me.rptAllocate.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAllocate.DataMember = ""
        Me.rptAllocate.DataSource = Nothing
        Me.rptAllocate.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptAllocate.DmsDataControl = clsDmsData1
        Me.rptAllocate.ExpandColor = System.Drawing.Color.Empty
        Me.rptAllocate.ExportInProgress = False
        Me.rptAllocate.FetchRowStyles = False
        Me.rptAllocate.FilterBar = False
        Me.rptAllocate.GroupBar = False
        Me.rptAllocate.GroupByCaption = Nothing
        Me.rptAllocate.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[False]
        Me.rptAllocate.Heading = Nothing
        Me.rptAllocate.Location = New System.Drawing.Point(9, 81)
        Me.rptAllocate.LookupDataSource = Nothing
        Me.rptAllocate.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptAllocate.MarqueeStyle = Nothing
        Me.rptAllocate.MultiSelect = False
        Me.rptAllocate.Name = "rptAllocate"
        Me.rptAllocate.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAllocate.ScrollTrack = False
        Me.rptAllocate.ShowSelectedCell = True
        Me.rptAllocate.Size = New System.Drawing.Size(739, 284)
        Me.rptAllocate.SourceDataView = Nothing
        Me.rptAllocate.TabIndex = 10
        Me.rptAllocate.ToolTipController = Nothing
        Me.rptAllocate.WrapCellPointer = False
        '
        'pnlDate
        '
        Me.pnlDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDate.Controls.Add(Me.lblRequired)
        Me.pnlDate.Location = New System.Drawing.Point(101, 390)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(425, 24)
        Me.pnlDate.TabIndex = 13
        '
        'lblRequired
        '
        Me.lblRequired.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        'txtBookDate
        '
        Me.txtBookDate.AIPrompt = ""
        Me.txtBookDate.Amc = CType(1, Short)
        Me.txtBookDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBookDate.DmsDataControl = Nothing
        Me.txtBookDate.HintText = ""
        Me.txtBookDate.IsModified = False
        Me.txtBookDate.IsSage = False
        Me.txtBookDate.Location = New System.Drawing.Point(42, 14)
        Me.txtBookDate.MultiLine = False
        Me.txtBookDate.MultiLineSeperator = "ü"
        Me.txtBookDate.Name = "txtBookDate"
        Me.txtBookDate.Password = False
        Me.txtBookDate.ReadOnly = False
        Me.txtBookDate.RecordName = "DateTime"
        Me.txtBookDate.SelectionStart = 0
        Me.txtBookDate.Size = New System.Drawing.Size(90, 26)
        Me.txtBookDate.Svmc = CType(0, Short)
        Me.txtBookDate.TabIndex = 14
        Me.txtBookDate.Type = DorleVo.DmsTextBox.DataType.BUDate
        Me.txtBookDate.Vmc = CType(0, Short)
        Me.txtBookDate.WordWrap = False
        '
        'txtBookTime
        '
        Me.txtBookTime.AIPrompt = ""
        Me.txtBookTime.Amc = CType(2, Short)
        Me.txtBookTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBookTime.DmsDataControl = Nothing
        Me.txtBookTime.HintText = ""
        Me.txtBookTime.IsModified = False
        Me.txtBookTime.IsSage = False
        Me.txtBookTime.Location = New System.Drawing.Point(41, 46)
        Me.txtBookTime.MultiLine = False
        Me.txtBookTime.MultiLineSeperator = "ü"
        Me.txtBookTime.Name = "txtBookTime"
        Me.txtBookTime.Password = False
        Me.txtBookTime.ReadOnly = False
        Me.txtBookTime.RecordName = "DateTime"
        Me.txtBookTime.SelectionStart = 0
        Me.txtBookTime.Size = New System.Drawing.Size(90, 26)
        Me.txtBookTime.Svmc = CType(0, Short)
        Me.txtBookTime.TabIndex = 15
        Me.txtBookTime.Type = DorleVo.DmsTextBox.DataType.BUTime
        Me.txtBookTime.Vmc = CType(0, Short)
        Me.txtBookTime.WordWrap = False
        '
        'txtReturnTime
        '
        Me.txtReturnTime.AIPrompt = ""
        Me.txtReturnTime.Amc = CType(4, Short)
        Me.txtReturnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReturnTime.DmsDataControl = Nothing
        Me.txtReturnTime.HintText = ""
        Me.txtReturnTime.IsModified = False
        Me.txtReturnTime.IsSage = False
        Me.txtReturnTime.Location = New System.Drawing.Point(202, 44)
        Me.txtReturnTime.MultiLine = False
        Me.txtReturnTime.MultiLineSeperator = "ü"
        Me.txtReturnTime.Name = "txtReturnTime"
        Me.txtReturnTime.Password = False
        Me.txtReturnTime.ReadOnly = False
        Me.txtReturnTime.RecordName = "DateTime"
        Me.txtReturnTime.SelectionStart = 0
        Me.txtReturnTime.Size = New System.Drawing.Size(90, 26)
        Me.txtReturnTime.Svmc = CType(0, Short)
        Me.txtReturnTime.TabIndex = 17
        Me.txtReturnTime.Type = DorleVo.DmsTextBox.DataType.BUTime
        Me.txtReturnTime.Vmc = CType(0, Short)
        Me.txtReturnTime.WordWrap = False
        '
        'txtReturnDate
        '
        Me.txtReturnDate.AIPrompt = ""
        Me.txtReturnDate.Amc = CType(3, Short)
        Me.txtReturnDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReturnDate.DmsDataControl = Nothing
        Me.txtReturnDate.HintText = ""
        Me.txtReturnDate.IsModified = False
        Me.txtReturnDate.IsSage = False
        Me.txtReturnDate.Location = New System.Drawing.Point(203, 12)
        Me.txtReturnDate.MultiLine = False
        Me.txtReturnDate.MultiLineSeperator = "ü"
        Me.txtReturnDate.Name = "txtReturnDate"
        Me.txtReturnDate.Password = False
        Me.txtReturnDate.ReadOnly = False
        Me.txtReturnDate.RecordName = "DateTime"
        Me.txtReturnDate.SelectionStart = 0
        Me.txtReturnDate.Size = New System.Drawing.Size(90, 26)
        Me.txtReturnDate.Svmc = CType(0, Short)
        Me.txtReturnDate.TabIndex = 16
        Me.txtReturnDate.Type = DorleVo.DmsTextBox.DataType.BUDate
        Me.txtReturnDate.Vmc = CType(0, Short)
        Me.txtReturnDate.WordWrap = False
        '
        'frmLoanCarsAllocMultiple
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 426)
        Me.Controls.Add(Me.txtReturnTime)
        Me.Controls.Add(Me.txtReturnDate)
        Me.Controls.Add(Me.txtBookTime)
        Me.Controls.Add(Me.txtBookDate)
        Me.Controls.Add(Me.pnlDate)
        Me.Controls.Add(Me.rptAllocate)
        Me.Controls.Add(Me.dmsBtnAllocate)
        Me.Controls.Add(Me.dmsBtnTemp)
        Me.Controls.Add(Me.lblSelectedVehicle)
        Me.Controls.Add(Me.lblReturnDate)
        Me.Controls.Add(Me.lblBookDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmLoanCarsAllocMultiple.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmLoanCarsAllocMultiple.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmLoanCarsAllocMultiple"
        Me.Text = "Allocate Loan Car [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblBookDate, 0)
        Me.Controls.SetChildIndex(Me.lblReturnDate, 0)
        Me.Controls.SetChildIndex(Me.lblSelectedVehicle, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnTemp, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnAllocate, 0)
        Me.Controls.SetChildIndex(Me.rptAllocate, 0)
        Me.Controls.SetChildIndex(Me.pnlDate, 0)
        Me.Controls.SetChildIndex(Me.txtBookDate, 0)
        Me.Controls.SetChildIndex(Me.txtBookTime, 0)
        Me.Controls.SetChildIndex(Me.txtReturnDate, 0)
        Me.Controls.SetChildIndex(Me.txtReturnTime, 0)
        Me.pnlDate.ResumeLayout(False)
        Me.pnlDate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblBookDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReturnDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelectedVehicle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dmsBtnAllocate As DorleVo.DmsButton
    Friend WithEvents dmsBtnTemp As DorleVo.DmsButton
    Friend WithEvents rptAllocate As DorleVo.DmsReport
    Friend WithEvents pnlDate As System.Windows.Forms.Panel
    Friend WithEvents lblRequired As DorleVo.DmsLabel
    Friend WithEvents txtBookDate As DorleVo.DmsTextBox
    Friend WithEvents txtBookTime As DorleVo.DmsTextBox
    Friend WithEvents txtReturnTime As DorleVo.DmsTextBox
    Friend WithEvents txtReturnDate As DorleVo.DmsTextBox
End Class
