<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobCodeSetup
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtJobPage As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents rptJobs As DorleVo.DmsReport
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents btnMoveUp As DorleVo.DmsButton
    Friend WithEvents btnMoveDown As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtJobPage = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.rptJobs = New DorleVo.DmsReport()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.btnMoveUp = New DorleVo.DmsButton()
        Me.btnMoveDown = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 502)
        Me.StatusBar1.Size = New System.Drawing.Size(731, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Job Page"
        Me.Label1.TextAlign = Nothing
        '
        'txtJobPage
        '
        Me.txtJobPage.AllowCreate = True
        Me.txtJobPage.Amc = 1
        Me.txtJobPage.DefaultValue = Nothing
        Me.txtJobPage.Description = Nothing
        Me.txtJobPage.DmsRecordName = "JobPage"
        Me.txtJobPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobPage.Location = New System.Drawing.Point(112, 16)
        Me.txtJobPage.LookupAmc = "1"
        Me.txtJobPage.LookupFileName = "PROFILE.TABLES"
        Me.txtJobPage.LookupItemName = "JOB.GROUPS"
        Me.txtJobPage.Name = "txtJobPage"
        Me.txtJobPage.Size = New System.Drawing.Size(400, 24)
        Me.txtJobPage.Svmc = 0
        Me.txtJobPage.TabIndex = 2
        Me.txtJobPage.Value = Nothing
        Me.txtJobPage.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Jobs"
        Me.Label2.TextAlign = Nothing
        '
        'rptJobs
        '
        Me.rptJobs.AllowColumnMove = False
        Me.rptJobs.AllowSort = True
        Me.rptJobs.AllowUpdate = False
        Me.rptJobs.AllowUpdateOnBlur = False
        Me.rptJobs.AlternatingRows = False
        Me.rptJobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobs.Appearance.Options.UseFont = True
        Me.rptJobs.AutoFilter = True
        Me.rptJobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobs.CaptionHeight = 17
        Me.rptJobs.CollapseColor = System.Drawing.Color.Black
        Me.rptJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobs.DataMember = ""
        Me.rptJobs.DataSource = Nothing
        Me.rptJobs.DataView = Nothing
        Me.rptJobs.DmsDataControl = Nothing
        Me.rptJobs.ExpandColor = System.Drawing.Color.Black
        Me.rptJobs.FetchRowStyles = True
        Me.rptJobs.FilterBar = False
        Me.rptJobs.GroupBar = False
        Me.rptJobs.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[True]
        Me.rptJobs.Heading = "Report"
        Me.rptJobs.Location = New System.Drawing.Point(112, 52)
        Me.rptJobs.MarqueeStyle = Nothing
        Me.rptJobs.MultiSelect = False
        Me.rptJobs.Name = "rptJobs"
        Me.rptJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobs.ScrollTrack = False
        Me.rptJobs.ShowSelectedCell = True
        Me.rptJobs.Size = New System.Drawing.Size(500, 432)
        Me.rptJobs.SourceDataView = Nothing
        Me.rptJobs.TabIndex = 4
        Me.rptJobs.WrapCellPointer = True
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(638, 64)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 5
        Me.btnCreate.Text = "Create Job"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(638, 104)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete Job"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoveUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoveUp.Appearance.Options.UseFont = True
        Me.btnMoveUp.DefaultButton = False
        Me.btnMoveUp.Enabled = False
        Me.btnMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoveUp.Location = New System.Drawing.Point(638, 248)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnMoveUp.TabIndex = 7
        Me.btnMoveUp.Text = "Move Up"
        Me.btnMoveUp.UseVisualStyleBackColor = False
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoveDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoveDown.Appearance.Options.UseFont = True
        Me.btnMoveDown.DefaultButton = False
        Me.btnMoveDown.Enabled = False
        Me.btnMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoveDown.Location = New System.Drawing.Point(638, 280)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(75, 23)
        Me.btnMoveDown.TabIndex = 8
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.UseVisualStyleBackColor = False
        '
        'frmJobCodeSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(731, 526)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.rptJobs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJobPage)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmJobCodeSetup"
        Me.Text = "Job Code Setup"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtJobPage, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.rptJobs, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnMoveUp, 0)
        Me.Controls.SetChildIndex(Me.btnMoveDown, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
