<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRenaultJobs
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtOpCode As DorleVo.DmsTextBox
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtJobPage As DorleVo.DmsLookup
    Friend WithEvents rptJobs As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRenaultJobs))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtOpCode = New DorleVo.DmsTextBox()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.txtJobPage = New DorleVo.DmsLookup()
        Me.rptJobs = New DorleVo.DmsReport()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 361)
        Me.StatusBar1.Size = New System.Drawing.Size(616, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Operation Code"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Job Description"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Job Page"
        Me.Label3.TextAlign = Nothing
        '
        'txtOpCode
        '
        Me.txtOpCode.Amc = 1
        Me.txtOpCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpCode.IsSage = False
        Me.txtOpCode.Location = New System.Drawing.Point(120, 24)
        Me.txtOpCode.MultiLine = False
        Me.txtOpCode.MultiLineSeperator = "ü"
        Me.txtOpCode.Name = "txtOpCode"
        Me.txtOpCode.Password = False
        Me.txtOpCode.RecordName = "Search"
        Me.txtOpCode.SelectionStart = 0
        Me.txtOpCode.Size = New System.Drawing.Size(96, 24)
        Me.txtOpCode.Svmc = 0
        Me.txtOpCode.TabIndex = 4
        Me.txtOpCode.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtOpCode.Vmc = 0
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 2
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(120, 56)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "Search"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(256, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 5
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDescription.Vmc = 0
        '
        'txtJobPage
        '
        Me.txtJobPage.AllowCreate = False
        Me.txtJobPage.Amc = 3
        Me.txtJobPage.DefaultValue = Nothing
        Me.txtJobPage.Description = Nothing
        Me.txtJobPage.DmsRecordName = "Search"
        Me.txtJobPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobPage.Location = New System.Drawing.Point(120, 88)
        Me.txtJobPage.LookupAmc = "1"
        Me.txtJobPage.LookupFileName = "TEXT"
        Me.txtJobPage.LookupItemName = "RENAULT.TIME.PAGES"
        Me.txtJobPage.Name = "txtJobPage"
        Me.txtJobPage.Size = New System.Drawing.Size(312, 24)
        Me.txtJobPage.Svmc = 0
        Me.txtJobPage.TabIndex = 6
        Me.txtJobPage.Value = Nothing
        Me.txtJobPage.Vmc = 0
        '
        'rptJobs
        '
        Me.rptJobs.AllowColumnMove = True
        Me.rptJobs.AllowSort = True
        Me.rptJobs.AllowUpdate = False
        Me.rptJobs.AllowUpdateOnBlur = False
        Me.rptJobs.AlternatingRows = False
        Me.rptJobs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptJobs.AutoFilter = True
        Me.rptJobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobs.CaptionHeight = 0
        Me.rptJobs.CollapseColor = System.Drawing.Color.Empty
        Me.rptJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobs.DataMember = ""
        Me.rptJobs.DataSource = Nothing
        Me.rptJobs.DataView = Nothing
        Me.rptJobs.DmsDataControl = Nothing
        Me.rptJobs.ExpandColor = System.Drawing.Color.Empty
        Me.rptJobs.FetchRowStyles = False
        Me.rptJobs.FilterBar = False
        Me.rptJobs.GroupBar = False
        Me.rptJobs.GroupByCaption = Nothing
        Me.rptJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Average
        Me.rptJobs.Heading = Nothing
        Me.rptJobs.Location = New System.Drawing.Point(8, 160)
        Me.rptJobs.MarqueeStyle = Nothing
        Me.rptJobs.MultiSelect = False
        Me.rptJobs.Name = "rptJobs"
        Me.rptJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobs.ScrollTrack = False
        Me.rptJobs.ShowSelectedCell = True
        Me.rptJobs.Size = New System.Drawing.Size(600, 192)
        Me.rptJobs.SourceDataView = Nothing
        Me.rptJobs.TabIndex = 7
        Me.rptJobs.WrapCellPointer = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Jobs:"
        Me.Label4.TextAlign = Nothing
        '
        'frmRenaultJobs
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rptJobs)
        Me.Controls.Add(Me.txtJobPage)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtOpCode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRenaultJobs"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtOpCode, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtJobPage, 0)
        Me.Controls.SetChildIndex(Me.rptJobs, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
