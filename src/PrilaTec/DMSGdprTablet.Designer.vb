<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsGdprTablet
    Inherits DevExpress.XtraEditors.XtraUserControl

    'XtraUserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DevExpress XtraControls User Control.
    Private components As System.ComponentModel.IContainer

    'Do not modify it in the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.SFoll = New DevExpress.XtraEditors.CheckEdit()
        Me.MMess = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.CFTPAll = New DevExpress.XtraEditors.CheckEdit()
        Me.PSMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.PTelephone = New DevExpress.XtraEditors.CheckEdit()
        Me.PEmail = New DevExpress.XtraEditors.CheckEdit()
        Me.PLetter = New DevExpress.XtraEditors.CheckEdit()
        Me.PSms = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.CFUAll = New DevExpress.XtraEditors.CheckEdit()
        Me.USMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.UTelephone = New DevExpress.XtraEditors.CheckEdit()
        Me.ULetter = New DevExpress.XtraEditors.CheckEdit()
        Me.USms = New DevExpress.XtraEditors.CheckEdit()
        Me.UEmail = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.SFoll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CFTPAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLetter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CFUAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ULetter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.SFoll)
        Me.GroupControl3.Controls.Add(Me.MMess)
        Me.GroupControl3.Location = New System.Drawing.Point(16, 242)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(601, 82)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Contact allowed "
        '
        'SFoll
        '
        Me.SFoll.Location = New System.Drawing.Point(294, 40)
        Me.SFoll.Name = "SFoll"
        Me.SFoll.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.SFoll.Properties.Appearance.Options.UseFont = True
        Me.SFoll.Properties.Caption = "Service Follow up"
        Me.SFoll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SFoll.Size = New System.Drawing.Size(302, 35)
        Me.SFoll.TabIndex = 6
        '
        'MMess
        '
        Me.MMess.Location = New System.Drawing.Point(15, 40)
        Me.MMess.Name = "MMess"
        Me.MMess.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.MMess.Properties.Appearance.Options.UseFont = True
        Me.MMess.Properties.Caption = "Marketing Messages "
        Me.MMess.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MMess.Size = New System.Drawing.Size(238, 35)
        Me.MMess.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.CFTPAll)
        Me.GroupControl2.Controls.Add(Me.PSMedia)
        Me.GroupControl2.Controls.Add(Me.PTelephone)
        Me.GroupControl2.Controls.Add(Me.PEmail)
        Me.GroupControl2.Controls.Add(Me.PLetter)
        Me.GroupControl2.Controls.Add(Me.PSms)
        Me.GroupControl2.Location = New System.Drawing.Point(295, 8)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(322, 225)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Contact from Franchise"
        '
        'CFTPAll
        '
        Me.CFTPAll.Location = New System.Drawing.Point(262, -1)
        Me.CFTPAll.Name = "CFTPAll"
        Me.CFTPAll.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.CFTPAll.Properties.Appearance.Options.UseFont = True
        Me.CFTPAll.Properties.Caption = "All"
        Me.CFTPAll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CFTPAll.Size = New System.Drawing.Size(55, 35)
        Me.CFTPAll.TabIndex = 10
        '
        'PSMedia
        '
        Me.PSMedia.Location = New System.Drawing.Point(13, 180)
        Me.PSMedia.Name = "PSMedia"
        Me.PSMedia.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.PSMedia.Properties.Appearance.Options.UseFont = True
        Me.PSMedia.Properties.Caption = "Social Media"
        Me.PSMedia.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PSMedia.Size = New System.Drawing.Size(304, 35)
        Me.PSMedia.TabIndex = 9
        '
        'PTelephone
        '
        Me.PTelephone.Location = New System.Drawing.Point(13, 145)
        Me.PTelephone.Name = "PTelephone"
        Me.PTelephone.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.PTelephone.Properties.Appearance.Options.UseFont = True
        Me.PTelephone.Properties.Caption = "Telephone"
        Me.PTelephone.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PTelephone.Size = New System.Drawing.Size(304, 35)
        Me.PTelephone.TabIndex = 8
        '
        'PEmail
        '
        Me.PEmail.Location = New System.Drawing.Point(13, 40)
        Me.PEmail.Name = "PEmail"
        Me.PEmail.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.PEmail.Properties.Appearance.Options.UseFont = True
        Me.PEmail.Properties.Caption = "Email"
        Me.PEmail.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PEmail.Size = New System.Drawing.Size(304, 35)
        Me.PEmail.TabIndex = 5
        '
        'PLetter
        '
        Me.PLetter.Location = New System.Drawing.Point(13, 110)
        Me.PLetter.Name = "PLetter"
        Me.PLetter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.PLetter.Properties.Appearance.Options.UseFont = True
        Me.PLetter.Properties.Caption = "Letter"
        Me.PLetter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PLetter.Size = New System.Drawing.Size(304, 35)
        Me.PLetter.TabIndex = 7
        '
        'PSms
        '
        Me.PSms.Location = New System.Drawing.Point(13, 75)
        Me.PSms.Name = "PSms"
        Me.PSms.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.PSms.Properties.Appearance.Options.UseFont = True
        Me.PSms.Properties.Caption = "SMS"
        Me.PSms.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PSms.Size = New System.Drawing.Size(304, 35)
        Me.PSms.TabIndex = 6
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.CFUAll)
        Me.GroupControl1.Controls.Add(Me.USMedia)
        Me.GroupControl1.Controls.Add(Me.UTelephone)
        Me.GroupControl1.Controls.Add(Me.ULetter)
        Me.GroupControl1.Controls.Add(Me.USms)
        Me.GroupControl1.Controls.Add(Me.UEmail)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(262, 225)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Contact from Us"
        '
        'CFUAll
        '
        Me.CFUAll.Location = New System.Drawing.Point(198, 0)
        Me.CFUAll.Name = "CFUAll"
        Me.CFUAll.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.CFUAll.Properties.Appearance.Options.UseFont = True
        Me.CFUAll.Properties.Caption = "All"
        Me.CFUAll.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CFUAll.Size = New System.Drawing.Size(55, 35)
        Me.CFUAll.TabIndex = 5
        '
        'USMedia
        '
        Me.USMedia.Location = New System.Drawing.Point(13, 179)
        Me.USMedia.Name = "USMedia"
        Me.USMedia.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.USMedia.Properties.Appearance.Options.UseFont = True
        Me.USMedia.Properties.Caption = "Social Media"
        Me.USMedia.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.USMedia.Size = New System.Drawing.Size(240, 35)
        Me.USMedia.TabIndex = 4
        '
        'UTelephone
        '
        Me.UTelephone.Location = New System.Drawing.Point(13, 144)
        Me.UTelephone.Name = "UTelephone"
        Me.UTelephone.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.UTelephone.Properties.Appearance.Options.UseFont = True
        Me.UTelephone.Properties.Caption = "Telephone"
        Me.UTelephone.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UTelephone.Size = New System.Drawing.Size(240, 35)
        Me.UTelephone.TabIndex = 3
        '
        'ULetter
        '
        Me.ULetter.Location = New System.Drawing.Point(13, 109)
        Me.ULetter.Name = "ULetter"
        Me.ULetter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.ULetter.Properties.Appearance.Options.UseFont = True
        Me.ULetter.Properties.Caption = "Letter"
        Me.ULetter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ULetter.Size = New System.Drawing.Size(240, 35)
        Me.ULetter.TabIndex = 2
        '
        'USms
        '
        Me.USms.Location = New System.Drawing.Point(13, 74)
        Me.USms.Name = "USms"
        Me.USms.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.USms.Properties.Appearance.Options.UseFont = True
        Me.USms.Properties.Caption = "SMS"
        Me.USms.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.USms.Size = New System.Drawing.Size(240, 35)
        Me.USms.TabIndex = 1
        '
        'UEmail
        '
        Me.UEmail.Location = New System.Drawing.Point(13, 39)
        Me.UEmail.Name = "UEmail"
        Me.UEmail.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.UEmail.Properties.Appearance.Options.UseFont = True
        Me.UEmail.Properties.Caption = "Email"
        Me.UEmail.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UEmail.Size = New System.Drawing.Size(240, 35)
        Me.UEmail.TabIndex = 0
        '
        'DmsGdprTablet
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "DmsGdprTablet"
        Me.Size = New System.Drawing.Size(635, 340)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.SFoll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CFTPAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLetter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CFUAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ULetter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents SFoll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MMess As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents CFTPAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PSMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PTelephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PLetter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PSms As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents CFUAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents USMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UTelephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ULetter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents USms As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UEmail As DevExpress.XtraEditors.CheckEdit

End Class
