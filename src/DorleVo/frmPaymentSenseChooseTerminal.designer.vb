<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentSenseChooseTerminal
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.rptChooseTerminal = New DorleVo.DmsReport()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'rptChooseTerminal
        '
        Me.rptChooseTerminal.AllowColumnMove = True
        Me.rptChooseTerminal.AllowSort = True
        Me.rptChooseTerminal.AllowUpdate = False
        Me.rptChooseTerminal.AllowUpdateOnBlur = False
        Me.rptChooseTerminal.AlternatingRows = False
        Me.rptChooseTerminal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptChooseTerminal.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptChooseTerminal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptChooseTerminal.Appearance.Options.UseBorderColor = True
        Me.rptChooseTerminal.Appearance.Options.UseFont = True
        Me.rptChooseTerminal.AutoFilter = True
        Me.rptChooseTerminal.CaptionHeight = 0
        Me.rptChooseTerminal.CollapseColor = System.Drawing.Color.Empty
        Me.rptChooseTerminal.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptChooseTerminal.DataMember = ""
        Me.rptChooseTerminal.DataSource = Nothing
        Me.rptChooseTerminal.DataView = Nothing
        Me.rptChooseTerminal.DmsDataControl = Nothing
        Me.rptChooseTerminal.ExpandColor = System.Drawing.Color.Empty
        Me.rptChooseTerminal.FetchRowStyles = False
        Me.rptChooseTerminal.FilterBar = False
        Me.rptChooseTerminal.GroupBar = False
        Me.rptChooseTerminal.GroupByCaption = Nothing
        Me.rptChooseTerminal.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.rptChooseTerminal.Heading = Nothing
        Me.rptChooseTerminal.Location = New System.Drawing.Point(9, 9)
        Me.rptChooseTerminal.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptChooseTerminal.MarqueeStyle = Nothing
        Me.rptChooseTerminal.MultiSelect = False
        Me.rptChooseTerminal.Name = "rptChooseTerminal"
        Me.rptChooseTerminal.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptChooseTerminal.ScrollTrack = False
        Me.rptChooseTerminal.ShowSelectedCell = True
        Me.rptChooseTerminal.Size = New System.Drawing.Size(521, 168)
        Me.rptChooseTerminal.SourceDataView = Nothing
        Me.rptChooseTerminal.TabIndex = 0
        Me.rptChooseTerminal.ToolTipController = Nothing
        Me.rptChooseTerminal.WrapCellPointer = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.Enabled = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(454, 199)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(76, 24)
        Me.btnCancel.TabIndex = 46
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmPaymentSenseChooseTerminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 232)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rptChooseTerminal)
        Me.Name = "frmPaymentSenseChooseTerminal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PaymentSense - Choose Terminal"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptChooseTerminal As DmsReport
    Friend WithEvents btnCancel As DmsButton
End Class
