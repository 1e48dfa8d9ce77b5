<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentSenseTransaction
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaymentSenseTransaction))
        Me.transProgressPanel = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.imgTransFailed = New DevExpress.XtraEditors.PictureEdit()
        Me.imgTransOk = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTranResultMessage = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblTransStatus = New DevExpress.XtraEditors.LabelControl()
        CType(Me.imgTransFailed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTransOk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'transProgressPanel
        '
        Me.transProgressPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.transProgressPanel.AnimationToTextDistance = 10
        Me.transProgressPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.transProgressPanel.Appearance.Options.UseBackColor = True
        Me.transProgressPanel.BarAnimationElementLength = 90
        Me.transProgressPanel.BarAnimationElementThickness = 2
        Me.transProgressPanel.Caption = ""
        Me.transProgressPanel.CaptionToDescriptionDistance = 2
        Me.transProgressPanel.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.transProgressPanel.Description = " "
        Me.transProgressPanel.FrameCount = 250
        Me.transProgressPanel.FrameInterval = 100000
        Me.transProgressPanel.ImageHorzOffset = 20
        Me.transProgressPanel.Location = New System.Drawing.Point(6, 15)
        Me.transProgressPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.transProgressPanel.Name = "transProgressPanel"
        Me.transProgressPanel.Padding = New System.Windows.Forms.Padding(0, 25, 0, 0)
        Me.transProgressPanel.ShowCaption = False
        Me.transProgressPanel.Size = New System.Drawing.Size(486, 34)
        Me.transProgressPanel.TabIndex = 2
        Me.transProgressPanel.Text = "ProgressPanel1"
        Me.transProgressPanel.Visible = False
        Me.transProgressPanel.WaitAnimationType = DevExpress.Utils.Animation.WaitingAnimatorType.Line
        '
        'imgTransFailed
        '
        Me.imgTransFailed.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTransFailed.EditValue = CType(resources.GetObject("imgTransFailed.EditValue"), Object)
        Me.imgTransFailed.Location = New System.Drawing.Point(19, 80)
        Me.imgTransFailed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.imgTransFailed.Name = "imgTransFailed"
        Me.imgTransFailed.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.imgTransFailed.Properties.Appearance.Options.UseBackColor = True
        Me.imgTransFailed.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.imgTransFailed.Properties.Caption.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.imgTransFailed.Properties.Caption.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.imgTransFailed.Properties.Caption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.25!)
        Me.imgTransFailed.Properties.Caption.Appearance.ForeColor = System.Drawing.Color.Black
        Me.imgTransFailed.Properties.Caption.Appearance.Options.UseBackColor = True
        Me.imgTransFailed.Properties.Caption.Appearance.Options.UseFont = True
        Me.imgTransFailed.Properties.Caption.Appearance.Options.UseForeColor = True
        Me.imgTransFailed.Properties.Caption.Visible = False
        Me.imgTransFailed.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.imgTransFailed.Size = New System.Drawing.Size(47, 49)
        Me.imgTransFailed.TabIndex = 5
        Me.imgTransFailed.TabStop = True
        Me.imgTransFailed.Visible = False
        '
        'imgTransOk
        '
        Me.imgTransOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTransOk.EditValue = CType(resources.GetObject("imgTransOk.EditValue"), Object)
        Me.imgTransOk.Location = New System.Drawing.Point(19, 80)
        Me.imgTransOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.imgTransOk.Name = "imgTransOk"
        Me.imgTransOk.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.imgTransOk.Properties.Appearance.Options.UseBackColor = True
        Me.imgTransOk.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.imgTransOk.Properties.Caption.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.imgTransOk.Properties.Caption.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.imgTransOk.Properties.Caption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.25!)
        Me.imgTransOk.Properties.Caption.Appearance.ForeColor = System.Drawing.Color.Black
        Me.imgTransOk.Properties.Caption.Appearance.Options.UseBackColor = True
        Me.imgTransOk.Properties.Caption.Appearance.Options.UseFont = True
        Me.imgTransOk.Properties.Caption.Appearance.Options.UseForeColor = True
        Me.imgTransOk.Properties.Caption.Visible = False
        Me.imgTransOk.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.imgTransOk.Size = New System.Drawing.Size(47, 49)
        Me.imgTransOk.TabIndex = 6
        Me.imgTransOk.TabStop = True
        Me.imgTransOk.Visible = False
        '
        'lblTranResultMessage
        '
        Me.lblTranResultMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTranResultMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTranResultMessage.Location = New System.Drawing.Point(86, 96)
        Me.lblTranResultMessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTranResultMessage.Name = "lblTranResultMessage"
        Me.lblTranResultMessage.Size = New System.Drawing.Size(406, 0)
        Me.lblTranResultMessage.TabIndex = 7
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(415, 182)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 28)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Close"
        Me.btnClose.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblTransStatus)
        Me.PanelControl1.Controls.Add(Me.transProgressPanel)
        Me.PanelControl1.Controls.Add(Me.imgTransOk)
        Me.PanelControl1.Controls.Add(Me.imgTransFailed)
        Me.PanelControl1.Controls.Add(Me.btnClose)
        Me.PanelControl1.Controls.Add(Me.lblTranResultMessage)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(498, 218)
        Me.PanelControl1.TabIndex = 10
        '
        'lblTransStatus
        '
        Me.lblTransStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTransStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTransStatus.Appearance.Options.UseFont = True
        Me.lblTransStatus.Appearance.Options.UseTextOptions = True
        Me.lblTransStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTransStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTransStatus.Location = New System.Drawing.Point(6, 55)
        Me.lblTransStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTransStatus.Name = "lblTransStatus"
        Me.lblTransStatus.Size = New System.Drawing.Size(486, 24)
        Me.lblTransStatus.TabIndex = 10
        Me.lblTransStatus.Text = "Transaction Started ..."
        '
        'frmPaymentSenseTransaction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 218)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPaymentSenseTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PaymentSense - Transaction"
        CType(Me.imgTransFailed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTransOk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents transProgressPanel As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents imgTransFailed As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents imgTransOk As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTranResultMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTransStatus As DevExpress.XtraEditors.LabelControl
End Class
