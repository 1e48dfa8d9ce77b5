<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVhcAuthorise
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
        Me.RptVhc = New DorleVo.DmsReport()
        Me.lblTotal = New DorleVo.DmsLabel()
        Me.TxtTotal = New DorleVo.DmsLabel()
        Me.btnRefreshVhc = New DorleVo.DmsButton()
        Me.btnAuthoVhc = New DorleVo.DmsButton()
        Me.btnAuthoriseAllVhc = New DorleVo.DmsButton()
        Me.btnSendVhcEmail = New DorleVo.DmsButton()
        Me.btnSendVhcSms = New DorleVo.DmsButton()
        Me.chkKlarnaAllow = New DevExpress.XtraEditors.CheckEdit()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.chkKlarnaAllow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RptVhc
        '
        Me.RptVhc.AllowColumnMove = True
        Me.RptVhc.AllowSort = True
        Me.RptVhc.AllowUpdate = False
        Me.RptVhc.AllowUpdateOnBlur = False
        Me.RptVhc.AlternatingRows = False
        Me.RptVhc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptVhc.AutoFilter = True
        Me.RptVhc.CaptionHeight = 0
        Me.RptVhc.DataMember = ""
        Me.RptVhc.DataSource = Nothing
        Me.RptVhc.DataView = Nothing
        Me.RptVhc.DmsDataControl = Nothing
        Me.RptVhc.FetchRowStyles = False
        Me.RptVhc.FilterBar = False
        Me.RptVhc.GroupBar = False
        Me.RptVhc.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Total
        Me.RptVhc.Location = New System.Drawing.Point(9, 9)
        Me.RptVhc.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptVhc.MultiSelect = False
        Me.RptVhc.Name = "RptVhc"
        Me.RptVhc.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhc.ScrollTrack = False
        Me.RptVhc.ShowSelectedCell = True
        Me.RptVhc.Size = New System.Drawing.Size(994, 440)
        Me.RptVhc.TabIndex = 0
        Me.RptVhc.WrapCellPointer = False
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotal.Location = New System.Drawing.Point(1013, 180)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 20)
        Me.lblTotal.TabIndex = 8
        Me.lblTotal.Text = "Total"
        '
        'TxtTotal
        '
        Me.TxtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TxtTotal.Appearance.Options.UseFont = True
        Me.TxtTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtTotal.Location = New System.Drawing.Point(1059, 176)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(90, 27)
        Me.TxtTotal.TabIndex = 9
        Me.TxtTotal.Text = "0.00"
        Me.TxtTotal.TextAlign = "MiddleRight"
        '
        'btnRefreshVhc
        '
        Me.btnRefreshVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshVhc.DefaultButton = False
        Me.btnRefreshVhc.DmsDataControl = Nothing
        Me.btnRefreshVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshVhc.Location = New System.Drawing.Point(1013, 12)
        Me.btnRefreshVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRefreshVhc.Name = "btnRefreshVhc"
        Me.btnRefreshVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnRefreshVhc.TabIndex = 1
        Me.btnRefreshVhc.Text = "Refresh"
        Me.btnRefreshVhc.UseVisualStyleBackColor = False
        '
        'chkKlarnaAllow
        '
        Me.chkKlarnaAllow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkKlarnaAllow.Location = New System.Drawing.Point(1013, 213)
        Me.chkKlarnaAllow.Name = "chkKlarnaAllow"
        Me.chkKlarnaAllow.Properties.Caption = "Allow Klarna"
        Me.chkKlarnaAllow.Size = New System.Drawing.Size(140, 19)
        Me.chkKlarnaAllow.TabIndex = 2
        Me.chkKlarnaAllow.Visible = False
        '
        'btnAuthoVhc
        '
        Me.btnAuthoVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthoVhc.DefaultButton = False
        Me.btnAuthoVhc.DmsDataControl = Nothing
        Me.btnAuthoVhc.Enabled = False
        Me.btnAuthoVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthoVhc.Location = New System.Drawing.Point(1013, 243)
        Me.btnAuthoVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthoVhc.Name = "btnAuthoVhc"
        Me.btnAuthoVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnAuthoVhc.TabIndex = 3
        Me.btnAuthoVhc.Text = "Authorise Selected"
        Me.btnAuthoVhc.UseVisualStyleBackColor = False
        '
        'btnAuthoriseAllVhc
        '
        Me.btnAuthoriseAllVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthoriseAllVhc.DefaultButton = False
        Me.btnAuthoriseAllVhc.DmsDataControl = Nothing
        Me.btnAuthoriseAllVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthoriseAllVhc.Location = New System.Drawing.Point(1013, 280)
        Me.btnAuthoriseAllVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthoriseAllVhc.Name = "btnAuthoriseAllVhc"
        Me.btnAuthoriseAllVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnAuthoriseAllVhc.TabIndex = 4
        Me.btnAuthoriseAllVhc.Text = "Authorise All VHC Lines"
        Me.btnAuthoriseAllVhc.UseVisualStyleBackColor = False
        '
        'btnSendVhcEmail
        '
        Me.btnSendVhcEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendVhcEmail.DefaultButton = False
        Me.btnSendVhcEmail.DmsDataControl = Nothing
        Me.btnSendVhcEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendVhcEmail.Location = New System.Drawing.Point(1013, 317)
        Me.btnSendVhcEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendVhcEmail.Name = "btnSendVhcEmail"
        Me.btnSendVhcEmail.Size = New System.Drawing.Size(140, 31)
        Me.btnSendVhcEmail.TabIndex = 5
        Me.btnSendVhcEmail.Text = "Email Authorisation"
        Me.btnSendVhcEmail.UseVisualStyleBackColor = False
        '
        'btnSendVhcSms
        '
        Me.btnSendVhcSms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendVhcSms.DefaultButton = False
        Me.btnSendVhcSms.DmsDataControl = Nothing
        Me.btnSendVhcSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendVhcSms.Location = New System.Drawing.Point(1013, 354)
        Me.btnSendVhcSms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendVhcSms.Name = "btnSendVhcSms"
        Me.btnSendVhcSms.Size = New System.Drawing.Size(140, 31)
        Me.btnSendVhcSms.TabIndex = 6
        Me.btnSendVhcSms.Text = "SMS Authorisation"
        Me.btnSendVhcSms.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1013, 418)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 31)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmVhcAuthorise
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1162, 461)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.chkKlarnaAllow)
        Me.Controls.Add(Me.btnSendVhcSms)
        Me.Controls.Add(Me.btnSendVhcEmail)
        Me.Controls.Add(Me.btnAuthoriseAllVhc)
        Me.Controls.Add(Me.btnAuthoVhc)
        Me.Controls.Add(Me.btnRefreshVhc)
        Me.Controls.Add(Me.TxtTotal)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.RptVhc)
        Me.Name = "frmVhcAuthorise"
        Me.Text = "VHC Authorisation"
        CType(Me.chkKlarnaAllow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RptVhc As DorleVo.DmsReport
    Friend WithEvents lblTotal As DorleVo.DmsLabel
    Friend WithEvents TxtTotal As DorleVo.DmsLabel
    Friend WithEvents btnRefreshVhc As DorleVo.DmsButton
    Friend WithEvents btnAuthoVhc As DorleVo.DmsButton
    Friend WithEvents btnAuthoriseAllVhc As DorleVo.DmsButton
    Friend WithEvents btnSendVhcEmail As DorleVo.DmsButton
    Friend WithEvents btnSendVhcSms As DorleVo.DmsButton
    Friend WithEvents chkKlarnaAllow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
