<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoReports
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

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents dmsTxtDateFrom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtDateTo As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents dmsRepSummary As DorleVo.DmsReport
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoReports))
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.Label4 = New DorleVo.DmsLabel
        Me.dmsRepSummary = New DorleVo.DmsReport
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.dmsTxtDateTo = New DorleVo.DmsTextBox
        Me.dmsTxtDateFrom = New DorleVo.DmsTextBox
        Me.DmsReport1 = New DorleVo.DmsReport
        Me.Label3 = New DorleVo.DmsLabel
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 538)
        Me.StatusBar1.Size = New System.Drawing.Size(784, 24)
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
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.Controls.Add(Me.Label4)
        Me.pnlTop.Controls.Add(Me.dmsRepSummary)
        Me.pnlTop.Controls.Add(Me.DmsButton1)
        Me.pnlTop.Controls.Add(Me.Label2)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Controls.Add(Me.dmsTxtDateTo)
        Me.pnlTop.Controls.Add(Me.dmsTxtDateFrom)
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(784, 160)
        Me.pnlTop.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Summary Report:"
        Me.Label4.TextAlign = Nothing
        '
        'dmsRepSummary
        '
        Me.dmsRepSummary.AllowColumnMove = True
        Me.dmsRepSummary.AllowSort = True
        Me.dmsRepSummary.AllowUpdate = False
        Me.dmsRepSummary.AllowUpdateOnBlur = False
        Me.dmsRepSummary.AlternatingRows = True
        Me.dmsRepSummary.AutoFilter = True
        Me.dmsRepSummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsRepSummary.CaptionHeight = 17
        Me.dmsRepSummary.CollapseColor = System.Drawing.Color.Black
        Me.dmsRepSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsRepSummary.DataMember = ""
        Me.dmsRepSummary.DataSource = Nothing
        Me.dmsRepSummary.DataView = Nothing
        Me.dmsRepSummary.DmsDataControl = Nothing
        Me.dmsRepSummary.ExpandColor = System.Drawing.Color.Black
        Me.dmsRepSummary.FetchRowStyles = True
        Me.dmsRepSummary.FilterBar = False
        Me.dmsRepSummary.GroupBar = False
        Me.dmsRepSummary.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsRepSummary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.dmsRepSummary.Heading = "Report"
        Me.dmsRepSummary.Location = New System.Drawing.Point(248, 8)
        Me.dmsRepSummary.MarqueeStyle = Nothing
        Me.dmsRepSummary.MultiSelect = False
        Me.dmsRepSummary.Name = "dmsRepSummary"
        Me.dmsRepSummary.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsRepSummary.ScrollTrack = False
        Me.dmsRepSummary.ShowSelectedCell = True
        Me.dmsRepSummary.Size = New System.Drawing.Size(528, 144)
        Me.dmsRepSummary.SourceDataView = Nothing
        Me.dmsRepSummary.TabIndex = 5
        Me.dmsRepSummary.WrapCellPointer = True
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(144, 120)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Report"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = "TopLeft"
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Date To"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = "MiddleLeft"
        Me.Label1.Location = New System.Drawing.Point(32, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date From"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'dmsTxtDateTo
        '
        Me.dmsTxtDateTo.Amc = 2
        Me.dmsTxtDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDateTo.IsSage = False
        Me.dmsTxtDateTo.Location = New System.Drawing.Point(104, 72)
        Me.dmsTxtDateTo.MultiLine = False
        Me.dmsTxtDateTo.MultiLineSeperator = "ü"
        Me.dmsTxtDateTo.Name = "dmsTxtDateTo"
        Me.dmsTxtDateTo.Password = False
        Me.dmsTxtDateTo.RecordName = "reportargs"
        Me.dmsTxtDateTo.SelectionStart = 0
        Me.dmsTxtDateTo.Size = New System.Drawing.Size(128, 24)
        Me.dmsTxtDateTo.Svmc = 0
        Me.dmsTxtDateTo.TabIndex = 1
        Me.dmsTxtDateTo.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtDateTo.Vmc = 0
        '
        'dmsTxtDateFrom
        '
        Me.dmsTxtDateFrom.Amc = 1
        Me.dmsTxtDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDateFrom.IsSage = False
        Me.dmsTxtDateFrom.Location = New System.Drawing.Point(104, 40)
        Me.dmsTxtDateFrom.MultiLine = False
        Me.dmsTxtDateFrom.MultiLineSeperator = "ü"
        Me.dmsTxtDateFrom.Name = "dmsTxtDateFrom"
        Me.dmsTxtDateFrom.Password = False
        Me.dmsTxtDateFrom.RecordName = "reportargs"
        Me.dmsTxtDateFrom.SelectionStart = 0
        Me.dmsTxtDateFrom.Size = New System.Drawing.Size(128, 24)
        Me.dmsTxtDateFrom.Svmc = 0
        Me.dmsTxtDateFrom.TabIndex = 0
        Me.dmsTxtDateFrom.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtDateFrom.Vmc = 0
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = True
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DmsDataControl = Nothing
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(8, 200)
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(768, 336)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 2
        Me.DmsReport1.WrapCellPointer = True
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Double-Click an item in the Summary Report to populate more details below"
        Me.Label3.TextAlign = Nothing
        '
        'frmMimetoReports
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMimetoReports"
        Me.Text = "Aftersales Contact Management Reports"
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.DmsReport1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
