<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddJobToKit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtJobPage As DorleVo.DmsLookup

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtJobPage = New DorleVo.DmsLookup
        Me.Label1 = New DorleVo.DmsLabel
        Me.tblJobList = New DorleVo.DmsReport
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 213)
        Me.StatusBar1.Size = New System.Drawing.Size(545, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'txtJobPage
        '
        Me.txtJobPage.AllowCreate = False
        Me.txtJobPage.Amc = 1
        Me.txtJobPage.DefaultValue = "1"
        Me.txtJobPage.Description = Nothing
        Me.txtJobPage.DmsRecordName = "Temp"
        Me.txtJobPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobPage.Location = New System.Drawing.Point(75, 16)
        Me.txtJobPage.LookupAmc = "1"
        Me.txtJobPage.LookupFileName = "PROFILE.TABLES"
        Me.txtJobPage.LookupItemName = "JOB.GROUPS"
        Me.txtJobPage.Name = "txtJobPage"
        Me.txtJobPage.Size = New System.Drawing.Size(248, 24)
        Me.txtJobPage.Svmc = 0
        Me.txtJobPage.TabIndex = 6
        Me.txtJobPage.Value = Nothing
        Me.txtJobPage.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Page"
        Me.Label1.TextAlign = Nothing
        '
        'tblJobList
        '
        Me.tblJobList.AllowColumnMove = False
        Me.tblJobList.AllowSort = False
        Me.tblJobList.AllowUpdate = False
        Me.tblJobList.AllowUpdateOnBlur = False
        Me.tblJobList.AlternatingRows = False
        Me.tblJobList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblJobList.Appearance.Options.UseFont = True
        Me.tblJobList.AutoFilter = True
        Me.tblJobList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblJobList.CaptionHeight = 17
        Me.tblJobList.CollapseColor = System.Drawing.Color.Black
        Me.tblJobList.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblJobList.DataMember = ""
        Me.tblJobList.DataSource = Nothing
        Me.tblJobList.DataView = Nothing
        Me.tblJobList.DmsDataControl = Nothing
        Me.tblJobList.ExpandColor = System.Drawing.Color.Black
        Me.tblJobList.FetchRowStyles = True
        Me.tblJobList.FilterBar = False
        Me.tblJobList.GroupBar = False
        Me.tblJobList.GroupByCaption = "Drag a column header here to group by that column"
        Me.tblJobList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Top
        Me.tblJobList.Heading = "Report"
        Me.tblJobList.Location = New System.Drawing.Point(8, 52)
        Me.tblJobList.MarqueeStyle = Nothing
        Me.tblJobList.MultiSelect = False
        Me.tblJobList.Name = "tblJobList"
        Me.tblJobList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblJobList.ScrollTrack = False
        Me.tblJobList.ShowSelectedCell = True
        Me.tblJobList.Size = New System.Drawing.Size(528, 152)
        Me.tblJobList.SourceDataView = Nothing
        Me.tblJobList.TabIndex = 7
        Me.tblJobList.WrapCellPointer = True
        '
        'frmAddJobToKit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(545, 237)
        Me.Controls.Add(Me.tblJobList)
        Me.Controls.Add(Me.txtJobPage)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAddJobToKit"
        Me.Text = "frmAddJobToKit"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtJobPage, 0)
        Me.Controls.SetChildIndex(Me.tblJobList, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tblJobList As DorleVo.DmsReport
End Class
