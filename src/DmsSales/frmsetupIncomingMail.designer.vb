<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsetupIncomingMail
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmsetupIncomingMail))
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptIncomingMail = New DorleVo.DmsReport()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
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
        'rptIncomingMail
        '
        Me.rptIncomingMail.AllowColumnMove = True
        Me.rptIncomingMail.AllowSort = True
        Me.rptIncomingMail.AllowUpdate = False
        Me.rptIncomingMail.AllowUpdateOnBlur = False
        Me.rptIncomingMail.AlternatingRows = False
        Me.rptIncomingMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptIncomingMail.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptIncomingMail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptIncomingMail.Appearance.Options.UseBorderColor = True
        Me.rptIncomingMail.Appearance.Options.UseFont = True
        Me.rptIncomingMail.AutoFilter = True
        Me.rptIncomingMail.CaptionHeight = 0
        Me.rptIncomingMail.CollapseColor = System.Drawing.Color.Empty
        Me.rptIncomingMail.ComboBoxSource = Nothing
        Me.rptIncomingMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptIncomingMail.DataMember = ""
        Me.rptIncomingMail.DataSource = Nothing
        Me.rptIncomingMail.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptIncomingMail.DmsDataControl = clsDmsData2
        Me.rptIncomingMail.ExpandColor = System.Drawing.Color.Empty
        Me.rptIncomingMail.ExportInProgress = False
        Me.rptIncomingMail.FetchRowStyles = False
        Me.rptIncomingMail.FilterBar = False
        Me.rptIncomingMail.GroupBar = False
        Me.rptIncomingMail.GroupByCaption = Nothing
        Me.rptIncomingMail.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Click
        Me.rptIncomingMail.Heading = Nothing
        Me.rptIncomingMail.Location = New System.Drawing.Point(12, 12)
        Me.rptIncomingMail.LookupDataSource = Nothing
        Me.rptIncomingMail.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptIncomingMail.MarqueeStyle = Nothing
        Me.rptIncomingMail.MultiSelect = False
        Me.rptIncomingMail.Name = "rptIncomingMail"
        Me.rptIncomingMail.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptIncomingMail.ScrollTrack = False
        Me.rptIncomingMail.ShowSelectedCell = True
        Me.rptIncomingMail.Size = New System.Drawing.Size(1196, 432)
        Me.rptIncomingMail.SourceDataView = Nothing
        Me.rptIncomingMail.TabIndex = 2
        Me.rptIncomingMail.ToolTipController = Nothing
        Me.rptIncomingMail.WrapCellPointer = False
        '
        'btnCreate
        '
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(1031, 474)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 3
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1133, 474)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmsetupIncomingMail
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1220, 549)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.rptIncomingMail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmsetupIncomingMail.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmsetupIncomingMail"
        Me.Text = "Incoming Mail Setup"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptIncomingMail, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptIncomingMail As DorleVo.DmsReport
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
