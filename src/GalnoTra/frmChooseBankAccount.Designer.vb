<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChooseBankAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChooseBankAccount))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptAccounts = New DorleVo.DmsReport()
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
        'rptAccounts
        '
        Me.rptAccounts.AllowColumnMove = True
        Me.rptAccounts.AllowSort = True
        Me.rptAccounts.AllowUpdate = False
        Me.rptAccounts.AllowUpdateOnBlur = False
        Me.rptAccounts.AlternatingRows = False
        Me.rptAccounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptAccounts.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptAccounts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAccounts.Appearance.Options.UseBorderColor = True
        Me.rptAccounts.Appearance.Options.UseFont = True
        Me.rptAccounts.AutoFilter = True
        Me.rptAccounts.CaptionHeight = 0
        Me.rptAccounts.CollapseColor = System.Drawing.Color.Empty
        Me.rptAccounts.ComboBoxSource = Nothing
        Me.rptAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAccounts.DataMember = ""
        Me.rptAccounts.DataSource = Nothing
        Me.rptAccounts.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.rptAccounts.DmsDataControl = DmsDataControl1
        Me.rptAccounts.ExpandColor = System.Drawing.Color.Empty
        Me.rptAccounts.ExportInProgress = False
        Me.rptAccounts.FetchRowStyles = False
        Me.rptAccounts.FilterBar = False
        Me.rptAccounts.GroupBar = False
        Me.rptAccounts.GroupByCaption = Nothing
        Me.rptAccounts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.rptAccounts.Heading = Nothing
        Me.rptAccounts.Location = New System.Drawing.Point(2, -2)
        Me.rptAccounts.LookupDataSource = Nothing
        Me.rptAccounts.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptAccounts.MarqueeStyle = Nothing
        Me.rptAccounts.MultiSelect = False
        Me.rptAccounts.Name = "rptAccounts"
        Me.rptAccounts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAccounts.ScrollTrack = False
        Me.rptAccounts.ShowSelectedCell = True
        Me.rptAccounts.Size = New System.Drawing.Size(412, 310)
        Me.rptAccounts.SourceDataView = Nothing
        Me.rptAccounts.TabIndex = 2
        Me.rptAccounts.ToolTipController = Nothing
        Me.rptAccounts.WrapCellPointer = False
        '
        'frmChooseBankAccount
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 311)
        Me.Controls.Add(Me.rptAccounts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmChooseBankAccount.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmChooseBankAccount"
        Me.Text = "Select Bank Account to Reconcile"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptAccounts, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptAccounts As DorleVo.DmsReport
End Class
