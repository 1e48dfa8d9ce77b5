<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMerchantServices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMerchantServices))
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.tabTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.webTransactions = New DorleVo.dmsWebBrowser()
        Me.tabDisputes = New DevExpress.XtraTab.XtraTabPage()
        Me.webDisputes = New DorleVo.dmsWebBrowser()
        Me.tabPayouts = New DevExpress.XtraTab.XtraTabPage()
        Me.webPayouts = New DorleVo.dmsWebBrowser()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabTransactions.SuspendLayout()
        Me.tabDisputes.SuspendLayout()
        Me.tabPayouts.SuspendLayout()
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
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabTransactions
        Me.XtraTabControl1.Size = New System.Drawing.Size(1141, 667)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabTransactions, Me.tabDisputes, Me.tabPayouts})
        '
        'tabTransactions
        '
        Me.tabTransactions.Controls.Add(Me.webTransactions)
        Me.tabTransactions.Name = "tabTransactions"
        Me.tabTransactions.Size = New System.Drawing.Size(1135, 639)
        Me.tabTransactions.Text = "transactions"
        '
        'webTransactions
        '
        Me.webTransactions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.webTransactions.Location = New System.Drawing.Point(3, 3)
        Me.webTransactions.Name = "webTransactions"
        Me.webTransactions.Size = New System.Drawing.Size(1129, 633)
        Me.webTransactions.TabIndex = 0
        Me.webTransactions.Url = Nothing
        '
        'tabDisputes
        '
        Me.tabDisputes.Controls.Add(Me.webDisputes)
        Me.tabDisputes.Name = "tabDisputes"
        Me.tabDisputes.Size = New System.Drawing.Size(1135, 639)
        Me.tabDisputes.Text = "Disputes"
        '
        'webDisputes
        '
        Me.webDisputes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.webDisputes.Location = New System.Drawing.Point(3, 3)
        Me.webDisputes.Name = "webDisputes"
        Me.webDisputes.Size = New System.Drawing.Size(1129, 633)
        Me.webDisputes.TabIndex = 1
        Me.webDisputes.Url = Nothing
        '
        'tabPayouts
        '
        Me.tabPayouts.Controls.Add(Me.webPayouts)
        Me.tabPayouts.Name = "tabPayouts"
        Me.tabPayouts.Size = New System.Drawing.Size(1135, 639)
        Me.tabPayouts.Text = "Payouts"
        '
        'webPayouts
        '
        Me.webPayouts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.webPayouts.Location = New System.Drawing.Point(3, 3)
        Me.webPayouts.Name = "webPayouts"
        Me.webPayouts.Size = New System.Drawing.Size(1129, 633)
        Me.webPayouts.TabIndex = 1
        Me.webPayouts.Url = Nothing
        '
        'frmMerchantServices
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 692)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMerchantServices.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmMerchantServices.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmMerchantServices"
        Me.Text = "Merchant Services [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabTransactions.ResumeLayout(False)
        Me.tabDisputes.ResumeLayout(False)
        Me.tabPayouts.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDisputes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents webTransactions As DorleVo.dmsWebBrowser
    Friend WithEvents webDisputes As DorleVo.dmsWebBrowser
    Friend WithEvents tabPayouts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents webPayouts As DorleVo.dmsWebBrowser
End Class
