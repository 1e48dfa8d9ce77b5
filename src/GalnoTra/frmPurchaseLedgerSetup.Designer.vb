<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedgerSetup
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
    Friend WithEvents tabEmailRemittance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ChkEnabled As DorleVo.DmsCheckBox
    Friend WithEvents DmsHTMLEmail1 As DorleVo.DmsHTMLEmail
    Friend WithEvents btnSave As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerSetup))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabEmailRemittance = New DevExpress.XtraTab.XtraTabPage()
        Me.ChkEnabled = New DorleVo.DmsCheckBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsHTMLEmail1 = New DorleVo.DmsHTMLEmail()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabEmailRemittance.SuspendLayout()
        CType(Me.ChkEnabled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabEmailRemittance
        Me.TabControl1.Size = New System.Drawing.Size(866, 439)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEmailRemittance})
        '
        'tabEmailRemittance
        '
        Me.tabEmailRemittance.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabEmailRemittance.Appearance.PageClient.Options.UseBackColor = True
        Me.tabEmailRemittance.Controls.Add(Me.DmsHTMLEmail1)
        Me.tabEmailRemittance.Controls.Add(Me.ChkEnabled)
        Me.tabEmailRemittance.Controls.Add(Me.btnSave)
        Me.tabEmailRemittance.Name = "tabEmailRemittance"
        Me.tabEmailRemittance.Size = New System.Drawing.Size(862, 398)
        Me.tabEmailRemittance.Text = "Email Remittance"
        '
        'ChkEnabled
        '
        Me.ChkEnabled.Amc = 3
        Me.ChkEnabled.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkEnabled.DmsDataControl = Nothing
        Me.ChkEnabled.enabled = True
        Me.ChkEnabled.FlatStyle = Nothing
        Me.ChkEnabled.Location = New System.Drawing.Point(3, 374)
        Me.ChkEnabled.Name = "ChkEnabled"
        Me.ChkEnabled.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEnabled.Properties.Appearance.Options.UseFont = True
        Me.ChkEnabled.Properties.Caption = "Enabled"
        Me.ChkEnabled.RecordName = "PlEmail"
        Me.ChkEnabled.Size = New System.Drawing.Size(179, 19)
        Me.ChkEnabled.Svmc = 0
        Me.ChkEnabled.TabIndex = 4
        Me.ChkEnabled.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.ChkEnabled.TextImageRelation = Nothing
        Me.ChkEnabled.UseVisualStyleBackColor = False
        Me.ChkEnabled.Vmc = 1
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(784, 372)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsHTMLEmail1
        '
        Me.DmsHTMLEmail1.DmsDataControl = Nothing
        Me.DmsHTMLEmail1.DmsRecordName = ""
        Me.DmsHTMLEmail1.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><meta " &
    "content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body b" &
    "gcolor=""#ffffff""></body></html>"
        Me.DmsHTMLEmail1.Location = New System.Drawing.Point(18, 3)
        Me.DmsHTMLEmail1.Name = "DmsHTMLEmail1"
        Me.DmsHTMLEmail1.ShowFields = False
        Me.DmsHTMLEmail1.Size = New System.Drawing.Size(841, 344)
        Me.DmsHTMLEmail1.TabIndex = 5
        '
        'frmPurchaseLedgerSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedgerSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPurchaseLedgerSetup"
        Me.Text = "Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabEmailRemittance.ResumeLayout(False)
        CType(Me.ChkEnabled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
