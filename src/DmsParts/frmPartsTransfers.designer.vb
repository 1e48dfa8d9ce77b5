<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsTransfers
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
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabAuthorised As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabToAuthorise As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAwaitingAuthorisation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptAuthorisedTransfers As DorleVo.DmsReport
    Friend WithEvents rptToAuthorise As DorleVo.DmsReport
    Friend WithEvents rptAwaitingAuthorisation As DorleVo.DmsReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsTransfers))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabAuthorised = New DevExpress.XtraTab.XtraTabPage()
        Me.rptAuthorisedTransfers = New DorleVo.DmsReport()
        Me.tabToAuthorise = New DevExpress.XtraTab.XtraTabPage()
        Me.rptToAuthorise = New DorleVo.DmsReport()
        Me.tabAwaitingAuthorisation = New DevExpress.XtraTab.XtraTabPage()
        Me.rptAwaitingAuthorisation = New DorleVo.DmsReport()
        Me.TabControl1.SuspendLayout()
        Me.tabAuthorised.SuspendLayout()
        Me.tabToAuthorise.SuspendLayout()
        Me.tabAwaitingAuthorisation.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.TabPages.Add(Me.tabAuthorised)
        Me.TabControl1.TabPages.Add(Me.tabToAuthorise)
        Me.TabControl1.TabPages.Add(Me.tabAwaitingAuthorisation)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1008, 704)
        Me.TabControl1.TabIndex = 1
        '
        'tabAuthorised
        '
        Me.tabAuthorised.Controls.Add(Me.rptAuthorisedTransfers)
        Me.tabAuthorised.Location = New System.Drawing.Point(4, 22)
        Me.tabAuthorised.Name = "tabAuthorised"
        Me.tabAuthorised.Size = New System.Drawing.Size(1000, 678)
        Me.tabAuthorised.TabIndex = 0
        Me.tabAuthorised.Text = "Authorised Transfers"
        '
        'rptAuthorisedTransfers
        '
        Me.rptAuthorisedTransfers.AllowColumnMove = False
        Me.rptAuthorisedTransfers.AllowSort = True
        Me.rptAuthorisedTransfers.AllowUpdate = False
        Me.rptAuthorisedTransfers.AllowUpdateOnBlur = False
        Me.rptAuthorisedTransfers.AlternatingRows = False
        Me.rptAuthorisedTransfers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptAuthorisedTransfers.AutoFilter = True
        Me.rptAuthorisedTransfers.CaptionHeight = 17
        Me.rptAuthorisedTransfers.CollapseColor = System.Drawing.Color.Black
        Me.rptAuthorisedTransfers.DataMember = ""
        Me.rptAuthorisedTransfers.DataSource = Nothing
        Me.rptAuthorisedTransfers.DataView = Nothing
        Me.rptAuthorisedTransfers.DmsDataControl = Nothing
        Me.rptAuthorisedTransfers.ExpandColor = System.Drawing.Color.Black
        Me.rptAuthorisedTransfers.FetchRowStyles = True
        Me.rptAuthorisedTransfers.FilterBar = False
        Me.rptAuthorisedTransfers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAuthorisedTransfers.GroupBar = False
        Me.rptAuthorisedTransfers.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAuthorisedTransfers.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptAuthorisedTransfers.Heading = "Report"
        Me.rptAuthorisedTransfers.Location = New System.Drawing.Point(6, 8)
        Me.rptAuthorisedTransfers.MarqueeStyle = Nothing
        Me.rptAuthorisedTransfers.MultiSelect = False
        Me.rptAuthorisedTransfers.Name = "rptAuthorisedTransfers"
        Me.rptAuthorisedTransfers.ScrollTrack = False
        Me.rptAuthorisedTransfers.ShowSelectedCell = True
        Me.rptAuthorisedTransfers.Size = New System.Drawing.Size(989, 656)
        Me.rptAuthorisedTransfers.SourceDataView = Nothing
        Me.rptAuthorisedTransfers.TabIndex = 0
        Me.rptAuthorisedTransfers.WrapCellPointer = True
        '
        'tabToAuthorise
        '
        Me.tabToAuthorise.Controls.Add(Me.rptToAuthorise)
        Me.tabToAuthorise.Location = New System.Drawing.Point(4, 22)
        Me.tabToAuthorise.Name = "tabToAuthorise"
        Me.tabToAuthorise.Size = New System.Drawing.Size(1000, 678)
        Me.tabToAuthorise.TabIndex = 1
        Me.tabToAuthorise.Text = "to Authorise"
        '
        'rptToAuthorise
        '
        Me.rptToAuthorise.AllowColumnMove = False
        Me.rptToAuthorise.AllowSort = True
        Me.rptToAuthorise.AllowUpdate = False
        Me.rptToAuthorise.AllowUpdateOnBlur = False
        Me.rptToAuthorise.AlternatingRows = False
        Me.rptToAuthorise.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptToAuthorise.AutoFilter = True
        Me.rptToAuthorise.CaptionHeight = 17
        Me.rptToAuthorise.CollapseColor = System.Drawing.Color.Black
        Me.rptToAuthorise.DataMember = ""
        Me.rptToAuthorise.DataSource = Nothing
        Me.rptToAuthorise.DataView = Nothing
        Me.rptToAuthorise.DmsDataControl = Nothing
        Me.rptToAuthorise.ExpandColor = System.Drawing.Color.Black
        Me.rptToAuthorise.FetchRowStyles = True
        Me.rptToAuthorise.FilterBar = False
        Me.rptToAuthorise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptToAuthorise.GroupBar = False
        Me.rptToAuthorise.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptToAuthorise.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptToAuthorise.Heading = "Report"
        Me.rptToAuthorise.Location = New System.Drawing.Point(8, 8)
        Me.rptToAuthorise.MarqueeStyle = Nothing
        Me.rptToAuthorise.MultiSelect = False
        Me.rptToAuthorise.Name = "rptToAuthorise"
        Me.rptToAuthorise.ScrollTrack = False
        Me.rptToAuthorise.ShowSelectedCell = True
        Me.rptToAuthorise.Size = New System.Drawing.Size(989, 656)
        Me.rptToAuthorise.SourceDataView = Nothing
        Me.rptToAuthorise.TabIndex = 1
        Me.rptToAuthorise.WrapCellPointer = True
        '
        'tabAwaitingAuthorisation
        '
        Me.tabAwaitingAuthorisation.Controls.Add(Me.rptAwaitingAuthorisation)
        Me.tabAwaitingAuthorisation.Location = New System.Drawing.Point(4, 22)
        Me.tabAwaitingAuthorisation.Name = "tabAwaitingAuthorisation"
        Me.tabAwaitingAuthorisation.Size = New System.Drawing.Size(1000, 678)
        Me.tabAwaitingAuthorisation.TabIndex = 2
        Me.tabAwaitingAuthorisation.Text = "Awaiting Authorisation"
        '
        'rptAwaitingAuthorisation
        '
        Me.rptAwaitingAuthorisation.AllowColumnMove = False
        Me.rptAwaitingAuthorisation.AllowSort = True
        Me.rptAwaitingAuthorisation.AllowUpdate = False
        Me.rptAwaitingAuthorisation.AllowUpdateOnBlur = False
        Me.rptAwaitingAuthorisation.AlternatingRows = False
        Me.rptAwaitingAuthorisation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptAwaitingAuthorisation.AutoFilter = True
        Me.rptAwaitingAuthorisation.CaptionHeight = 17
        Me.rptAwaitingAuthorisation.CollapseColor = System.Drawing.Color.Black
        Me.rptAwaitingAuthorisation.DataMember = ""
        Me.rptAwaitingAuthorisation.DataSource = Nothing
        Me.rptAwaitingAuthorisation.DataView = Nothing
        Me.rptAwaitingAuthorisation.DmsDataControl = Nothing
        Me.rptAwaitingAuthorisation.ExpandColor = System.Drawing.Color.Black
        Me.rptAwaitingAuthorisation.FetchRowStyles = True
        Me.rptAwaitingAuthorisation.FilterBar = False
        Me.rptAwaitingAuthorisation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAwaitingAuthorisation.GroupBar = False
        Me.rptAwaitingAuthorisation.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAwaitingAuthorisation.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptAwaitingAuthorisation.Heading = "Report"
        Me.rptAwaitingAuthorisation.Location = New System.Drawing.Point(8, 8)
        Me.rptAwaitingAuthorisation.MarqueeStyle = Nothing
        Me.rptAwaitingAuthorisation.MultiSelect = False
        Me.rptAwaitingAuthorisation.Name = "rptAwaitingAuthorisation"
        Me.rptAwaitingAuthorisation.ScrollTrack = False
        Me.rptAwaitingAuthorisation.ShowSelectedCell = True
        Me.rptAwaitingAuthorisation.Size = New System.Drawing.Size(989, 656)
        Me.rptAwaitingAuthorisation.SourceDataView = Nothing
        Me.rptAwaitingAuthorisation.TabIndex = 1
        Me.rptAwaitingAuthorisation.WrapCellPointer = True
        '
        'frmPartsTransfers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmPartsTransfers"
        Me.Text = "Transfers"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabAuthorised.ResumeLayout(False)
        Me.tabToAuthorise.ResumeLayout(False)
        Me.tabAwaitingAuthorisation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
