<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsGdpr
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.SFoll = New DevExpress.XtraEditors.CheckEdit()
        Me.MMess = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.CFTPAll = New DevExpress.XtraEditors.CheckEdit()
        Me.PSMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.PTelephone = New DevExpress.XtraEditors.CheckEdit()
        Me.PLetter = New DevExpress.XtraEditors.CheckEdit()
        Me.PSms = New DevExpress.XtraEditors.CheckEdit()
        Me.PEmail = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.CFUAll = New DevExpress.XtraEditors.CheckEdit()
        Me.USMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.UTelephone = New DevExpress.XtraEditors.CheckEdit()
        Me.ULetter = New DevExpress.XtraEditors.CheckEdit()
        Me.USms = New DevExpress.XtraEditors.CheckEdit()
        Me.UEmail = New DevExpress.XtraEditors.CheckEdit()
        Me.anonymousChk = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.SFoll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CFTPAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLetter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CFUAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ULetter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anonymousChk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Controls.Add(Me.SFoll)
        Me.GroupControl3.Controls.Add(Me.MMess)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 181)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(357, 59)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Contact allowed "
        '
        'SFoll
        '
        Me.SFoll.Location = New System.Drawing.Point(200, 28)
        Me.SFoll.Name = "SFoll"
        Me.SFoll.Properties.Caption = "Service Dept. Follow up"
        Me.SFoll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SFoll.Size = New System.Drawing.Size(143, 20)
        Me.SFoll.TabIndex = 6
        '
        'MMess
        '
        Me.MMess.Location = New System.Drawing.Point(10, 28)
        Me.MMess.Name = "MMess"
        Me.MMess.Properties.Caption = "Marketing Messages "
        Me.MMess.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MMess.Size = New System.Drawing.Size(131, 20)
        Me.MMess.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.CFTPAll)
        Me.GroupControl2.Controls.Add(Me.PSMedia)
        Me.GroupControl2.Controls.Add(Me.PTelephone)
        Me.GroupControl2.Controls.Add(Me.PLetter)
        Me.GroupControl2.Controls.Add(Me.PSms)
        Me.GroupControl2.Controls.Add(Me.PEmail)
        Me.GroupControl2.Location = New System.Drawing.Point(184, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(191, 127)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Contact from Franchise"
        '
        'CFTPAll
        '
        Me.CFTPAll.Location = New System.Drawing.Point(150, 0)
        Me.CFTPAll.Name = "CFTPAll"
        Me.CFTPAll.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.CFTPAll.Properties.Appearance.Options.UseForeColor = True
        Me.CFTPAll.Properties.Caption = "All"
        Me.CFTPAll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CFTPAll.Size = New System.Drawing.Size(34, 20)
        Me.CFTPAll.TabIndex = 10
        '
        'PSMedia
        '
        Me.PSMedia.Location = New System.Drawing.Point(11, 102)
        Me.PSMedia.Name = "PSMedia"
        Me.PSMedia.Properties.Caption = "Social Media"
        Me.PSMedia.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PSMedia.Size = New System.Drawing.Size(173, 20)
        Me.PSMedia.TabIndex = 9
        '
        'PTelephone
        '
        Me.PTelephone.Location = New System.Drawing.Point(11, 83)
        Me.PTelephone.Name = "PTelephone"
        Me.PTelephone.Properties.Caption = "Telephone"
        Me.PTelephone.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PTelephone.Size = New System.Drawing.Size(173, 20)
        Me.PTelephone.TabIndex = 8
        '
        'PLetter
        '
        Me.PLetter.Location = New System.Drawing.Point(11, 64)
        Me.PLetter.Name = "PLetter"
        Me.PLetter.Properties.Caption = "Letter"
        Me.PLetter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PLetter.Size = New System.Drawing.Size(173, 20)
        Me.PLetter.TabIndex = 7
        '
        'PSms
        '
        Me.PSms.Location = New System.Drawing.Point(11, 45)
        Me.PSms.Name = "PSms"
        Me.PSms.Properties.Caption = "SMS"
        Me.PSms.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PSms.Size = New System.Drawing.Size(173, 20)
        Me.PSms.TabIndex = 6
        '
        'PEmail
        '
        Me.PEmail.Location = New System.Drawing.Point(11, 26)
        Me.PEmail.Name = "PEmail"
        Me.PEmail.Properties.Caption = "Email"
        Me.PEmail.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PEmail.Size = New System.Drawing.Size(173, 20)
        Me.PEmail.TabIndex = 5
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.CFUAll)
        Me.GroupControl1.Controls.Add(Me.USMedia)
        Me.GroupControl1.Controls.Add(Me.UTelephone)
        Me.GroupControl1.Controls.Add(Me.ULetter)
        Me.GroupControl1.Controls.Add(Me.USms)
        Me.GroupControl1.Controls.Add(Me.UEmail)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(175, 127)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Contact from Us"
        '
        'CFUAll
        '
        Me.CFUAll.Location = New System.Drawing.Point(129, 0)
        Me.CFUAll.Name = "CFUAll"
        Me.CFUAll.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.CFUAll.Properties.Appearance.Options.UseForeColor = True
        Me.CFUAll.Properties.Caption = "All"
        Me.CFUAll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CFUAll.Size = New System.Drawing.Size(33, 20)
        Me.CFUAll.TabIndex = 5
        '
        'USMedia
        '
        Me.USMedia.Location = New System.Drawing.Point(8, 102)
        Me.USMedia.Name = "USMedia"
        Me.USMedia.Properties.Caption = "Social Media"
        Me.USMedia.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.USMedia.Size = New System.Drawing.Size(154, 20)
        Me.USMedia.TabIndex = 4
        '
        'UTelephone
        '
        Me.UTelephone.Location = New System.Drawing.Point(8, 83)
        Me.UTelephone.Name = "UTelephone"
        Me.UTelephone.Properties.Caption = "Telephone"
        Me.UTelephone.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UTelephone.Size = New System.Drawing.Size(154, 20)
        Me.UTelephone.TabIndex = 3
        '
        'ULetter
        '
        Me.ULetter.Location = New System.Drawing.Point(8, 64)
        Me.ULetter.Name = "ULetter"
        Me.ULetter.Properties.Caption = "Letter"
        Me.ULetter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ULetter.Size = New System.Drawing.Size(154, 20)
        Me.ULetter.TabIndex = 2
        '
        'USms
        '
        Me.USms.Location = New System.Drawing.Point(8, 45)
        Me.USms.Name = "USms"
        Me.USms.Properties.Caption = "SMS"
        Me.USms.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.USms.Size = New System.Drawing.Size(154, 20)
        Me.USms.TabIndex = 1
        '
        'UEmail
        '
        Me.UEmail.Location = New System.Drawing.Point(8, 26)
        Me.UEmail.Name = "UEmail"
        Me.UEmail.Properties.Caption = "Email"
        Me.UEmail.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UEmail.Size = New System.Drawing.Size(154, 20)
        Me.UEmail.TabIndex = 0
        '
        'anonymousChk
        '
        Me.anonymousChk.Location = New System.Drawing.Point(275, 136)
        Me.anonymousChk.Name = "anonymousChk"
        Me.anonymousChk.Properties.Caption = "Anonymous"
        Me.anonymousChk.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.anonymousChk.Size = New System.Drawing.Size(93, 20)
        Me.anonymousChk.TabIndex = 11
        Me.anonymousChk.Visible = False
        '
        'DmsGdpr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.anonymousChk)
        Me.Name = "DmsGdpr"
        Me.Size = New System.Drawing.Size(378, 255)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.SFoll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CFTPAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLetter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CFUAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ULetter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anonymousChk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl3 As DmsGroupControl
    Friend WithEvents SFoll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MMess As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DmsGroupControl
    Friend WithEvents PSMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PTelephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PLetter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PSms As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DmsGroupControl
    Friend WithEvents USMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UTelephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ULetter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents USms As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CFTPAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CFUAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents anonymousChk As DevExpress.XtraEditors.CheckEdit

End Class
