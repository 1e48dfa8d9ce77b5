Option Strict On

Partial Class frmFgaUkLog
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tblLog As DorleVo.DmsTable
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsrepLeadsIn As DorleVo.DmsReport
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents dmsRepDisp As DorleVo.DmsReport
    Friend WithEvents DmsButton5 As DorleVo.DmsButton
    Friend WithEvents dmsrepUpdates As DorleVo.DmsReport
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton6 As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFgaUkLog))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.tblLog = New DorleVo.DmsTable()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton5 = New DorleVo.DmsButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.dmsrepUpdates = New DorleVo.DmsReport()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.dmsRepDisp = New DorleVo.DmsReport()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.dmsrepLeadsIn = New DorleVo.DmsReport()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton6 = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 724)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 8)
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DmsButton1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 566)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(970, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Log File Maintenance"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(882, 40)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 7
        Me.DmsButton1.Text = "Purge"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(408, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "1 = New Leads, 2 = Activity, 3 = Field Updates"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(480, 40)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "clearlog"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.ePassword
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(368, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Disp Type or ALL"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(304, 40)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "clearlog"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.ePassword
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(200, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Branch No or ALL"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date From"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(80, 40)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "clearlog"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.eDate
        Me.DmsTextBox1.Vmc = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DmsButton2)
        Me.GroupBox2.Controls.Add(Me.txtMsg)
        Me.GroupBox2.Controls.Add(Me.tblLog)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(970, 550)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Log Records"
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(882, 518)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 8
        Me.DmsButton2.Text = "Refresh"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'txtMsg
        '
        Me.txtMsg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMsg.Location = New System.Drawing.Point(472, 24)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMsg.Size = New System.Drawing.Size(482, 486)
        Me.txtMsg.TabIndex = 1
        '
        'tblLog
        '
        Me.tblLog.AllowManualSort = False
        Me.tblLog.AllowMultiSelect = False
        Me.tblLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblLog.Backcolor = System.Drawing.Color.Empty
        Me.tblLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblLog.Checked = False
        Me.tblLog.Cols = 6
        Me.tblLog.ColumnAutoSize = True
        Me.tblLog.DmsDataControl = Nothing
        Me.tblLog.Location = New System.Drawing.Point(8, 24)
        Me.tblLog.Name = "tblLog"
        Me.tblLog.NoRefresh = False
        Me.tblLog.Size = New System.Drawing.Size(464, 486)
        Me.tblLog.TabIndex = 0
        Me.tblLog.TableStyle = DorleVo.DmsTable.Style.eCustomReport
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(992, 704)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsButton5)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(986, 676)
        Me.TabPage1.Text = "Overall"
        '
        'DmsButton5
        '
        Me.DmsButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(890, 646)
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton5.TabIndex = 3
        Me.DmsButton5.Text = "Refresh"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.dmsrepUpdates)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 488)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(968, 152)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Customer Data Updates"
        '
        'dmsrepUpdates
        '
        Me.dmsrepUpdates.AllowColumnMove = True
        Me.dmsrepUpdates.AllowSort = True
        Me.dmsrepUpdates.AllowUpdate = False
        Me.dmsrepUpdates.AllowUpdateOnBlur = False
        Me.dmsrepUpdates.AlternatingRows = False
        Me.dmsrepUpdates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsrepUpdates.AutoFilter = True
        Me.dmsrepUpdates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsrepUpdates.CaptionHeight = 17
        Me.dmsrepUpdates.CollapseColor = System.Drawing.Color.Black
        Me.dmsrepUpdates.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsrepUpdates.DataMember = ""
        Me.dmsrepUpdates.DataSource = Nothing
        Me.dmsrepUpdates.DataView = Nothing
        Me.dmsrepUpdates.DmsDataControl = Nothing
        Me.dmsrepUpdates.ExpandColor = System.Drawing.Color.Black
        Me.dmsrepUpdates.FetchRowStyles = True
        Me.dmsrepUpdates.FilterBar = False
        Me.dmsrepUpdates.GroupBar = False
        Me.dmsrepUpdates.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsrepUpdates.GroupSummary = DorleVo.DmsReport.GroupFooterMode.eSum
        Me.dmsrepUpdates.Heading = "Report"
        Me.dmsrepUpdates.Location = New System.Drawing.Point(8, 24)
        Me.dmsrepUpdates.MarqueeStyle = Nothing
        Me.dmsrepUpdates.MultiSelect = False
        Me.dmsrepUpdates.Name = "dmsrepUpdates"
        Me.dmsrepUpdates.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsrepUpdates.ScrollTrack = False
        Me.dmsrepUpdates.ShowSelectedCell = True
        Me.dmsrepUpdates.Size = New System.Drawing.Size(952, 112)
        Me.dmsrepUpdates.SourceDataView = Nothing
        Me.dmsrepUpdates.TabIndex = 2
        Me.dmsrepUpdates.WrapCellPointer = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DmsButton4)
        Me.GroupBox4.Controls.Add(Me.dmsRepDisp)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(968, 192)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Disposition Results"
        '
        'DmsButton4
        '
        Me.DmsButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(880, 160)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton4.TabIndex = 2
        Me.DmsButton4.Text = "Refresh"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'dmsRepDisp
        '
        Me.dmsRepDisp.AllowColumnMove = True
        Me.dmsRepDisp.AllowSort = True
        Me.dmsRepDisp.AllowUpdate = False
        Me.dmsRepDisp.AllowUpdateOnBlur = False
        Me.dmsRepDisp.AlternatingRows = False
        Me.dmsRepDisp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsRepDisp.AutoFilter = True
        Me.dmsRepDisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsRepDisp.CaptionHeight = 17
        Me.dmsRepDisp.CollapseColor = System.Drawing.Color.Black
        Me.dmsRepDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsRepDisp.DataMember = ""
        Me.dmsRepDisp.DataSource = Nothing
        Me.dmsRepDisp.DataView = Nothing
        Me.dmsRepDisp.DmsDataControl = Nothing
        Me.dmsRepDisp.ExpandColor = System.Drawing.Color.Black
        Me.dmsRepDisp.FetchRowStyles = True
        Me.dmsRepDisp.FilterBar = False
        Me.dmsRepDisp.GroupBar = False
        Me.dmsRepDisp.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsRepDisp.GroupSummary = DorleVo.DmsReport.GroupFooterMode.eSum
        Me.dmsRepDisp.Heading = "Report"
        Me.dmsRepDisp.Location = New System.Drawing.Point(8, 24)
        Me.dmsRepDisp.MarqueeStyle = Nothing
        Me.dmsRepDisp.MultiSelect = False
        Me.dmsRepDisp.Name = "dmsRepDisp"
        Me.dmsRepDisp.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsRepDisp.ScrollTrack = False
        Me.dmsRepDisp.ShowSelectedCell = True
        Me.dmsRepDisp.Size = New System.Drawing.Size(952, 128)
        Me.dmsRepDisp.SourceDataView = Nothing
        Me.dmsRepDisp.TabIndex = 1
        Me.dmsRepDisp.WrapCellPointer = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.DmsButton3)
        Me.GroupBox3.Controls.Add(Me.dmsrepLeadsIn)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(970, 264)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Incoming Leads"
        '
        'DmsButton3
        '
        Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(882, 232)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 1
        Me.DmsButton3.Text = "Refresh"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'dmsrepLeadsIn
        '
        Me.dmsrepLeadsIn.AllowColumnMove = True
        Me.dmsrepLeadsIn.AllowSort = True
        Me.dmsrepLeadsIn.AllowUpdate = False
        Me.dmsrepLeadsIn.AllowUpdateOnBlur = False
        Me.dmsrepLeadsIn.AlternatingRows = False
        Me.dmsrepLeadsIn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsrepLeadsIn.AutoFilter = True
        Me.dmsrepLeadsIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsrepLeadsIn.CaptionHeight = 17
        Me.dmsrepLeadsIn.CollapseColor = System.Drawing.Color.Black
        Me.dmsrepLeadsIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsrepLeadsIn.DataMember = ""
        Me.dmsrepLeadsIn.DataSource = Nothing
        Me.dmsrepLeadsIn.DataView = Nothing
        Me.dmsrepLeadsIn.DmsDataControl = Nothing
        Me.dmsrepLeadsIn.ExpandColor = System.Drawing.Color.Black
        Me.dmsrepLeadsIn.FetchRowStyles = True
        Me.dmsrepLeadsIn.FilterBar = False
        Me.dmsrepLeadsIn.GroupBar = False
        Me.dmsrepLeadsIn.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsrepLeadsIn.GroupSummary = DorleVo.DmsReport.GroupFooterMode.eSum
        Me.dmsrepLeadsIn.Heading = "Report"
        Me.dmsrepLeadsIn.Location = New System.Drawing.Point(8, 24)
        Me.dmsrepLeadsIn.MarqueeStyle = Nothing
        Me.dmsrepLeadsIn.MultiSelect = False
        Me.dmsrepLeadsIn.Name = "dmsrepLeadsIn"
        Me.dmsrepLeadsIn.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsrepLeadsIn.ScrollTrack = False
        Me.dmsrepLeadsIn.ShowSelectedCell = True
        Me.dmsrepLeadsIn.Size = New System.Drawing.Size(954, 200)
        Me.dmsrepLeadsIn.SourceDataView = Nothing
        Me.dmsrepLeadsIn.TabIndex = 0
        Me.dmsrepLeadsIn.WrapCellPointer = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(986, 676)
        Me.TabPage2.Text = "Navigator Out -->"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DmsButton6)
        Me.TabPage3.Controls.Add(Me.DmsTextBox4)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(986, 676)
        Me.TabPage3.Text = "Lead Tracker"
        '
        'DmsButton6
        '
        Me.DmsButton6.DefaultButton = False
        Me.DmsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton6.Location = New System.Drawing.Point(184, 16)
        Me.DmsButton6.Name = "DmsButton6"
        Me.DmsButton6.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton6.TabIndex = 2
        Me.DmsButton6.Text = "Track It"
        Me.DmsButton6.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(64, 16)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "lead"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 1
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.ePassword
        Me.DmsTextBox4.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Lead ID"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'frmFgaUkLog
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFgaUkLog"
        Me.Text = "FGAUK Log"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
