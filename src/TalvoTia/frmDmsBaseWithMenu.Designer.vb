Imports DevExpress.XtraEditors
Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsBaseWithMenu
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_Dispose - Error: " & ex.Message)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As PanelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Friend WithEvents tbUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbCompanyNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbBranchNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbVersionNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl3 As PanelControl
    Protected WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MessageButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents UserName As StatusBarPanel
    Friend WithEvents BranchNo As StatusBarPanel
    Friend WithEvents CompanyNo As StatusBarPanel
    Friend WithEvents Comment As StatusBarPanel
    Friend WithEvents Version As StatusBarPanel
    Friend WithEvents DmsPopUpMenu2 As StatusBarPanel
    Friend WithEvents DmsUserInterfaceEnhancements1 As DorleVo.DmsUserInterfaceEnhancements
    Friend WithEvents msgFlag As StatusBarPanel
    Protected WithEvents imgIcons As System.Windows.Forms.ImageList
    Public WithEvents BaseClassToolTip As DevExpress.Utils.ToolTipController
    Friend WithEvents LinkLabelUpdateRestart As System.Windows.Forms.LinkLabel
    Friend WithEvents PageURLButton As DmsButton
    Friend WithEvents VideoURLButton As DmsButton
    Friend WithEvents AddFormHelplinksButton As DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsBaseWithMenu))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.DmsPopUpMenu2 = New System.Windows.Forms.StatusBarPanel()
        Me.UserName = New System.Windows.Forms.StatusBarPanel()
        Me.BranchNo = New System.Windows.Forms.StatusBarPanel()
        Me.CompanyNo = New System.Windows.Forms.StatusBarPanel()
        Me.msgFlag = New System.Windows.Forms.StatusBarPanel()
        Me.Comment = New System.Windows.Forms.StatusBarPanel()
        Me.Version = New System.Windows.Forms.StatusBarPanel()
        Me.imgIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabelUpdateRestart = New System.Windows.Forms.LinkLabel()
        Me.MessageButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.tbBranchNo = New DevExpress.XtraEditors.TextEdit()
        Me.tbUserName = New DevExpress.XtraEditors.TextEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.tbCompanyNo = New DevExpress.XtraEditors.TextEdit()
        Me.tbVersionNo = New DevExpress.XtraEditors.TextEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BaseClassToolTip = New DevExpress.Utils.ToolTipController(Me.components)
        Me.AddFormHelplinksButton = New DorleVo.DmsButton()
        Me.PageURLButton = New DorleVo.DmsButton()
        Me.VideoURLButton = New DorleVo.DmsButton()
        Me.DmsUserInterfaceEnhancements1 = New DorleVo.DmsUserInterfaceEnhancements(Me.components)
        CType(Me.DmsPopUpMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Version, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.tbBranchNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbCompanyNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbVersionNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Location = New System.Drawing.Point(0, 0)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DmsPopUpMenu2, Me.UserName, Me.BranchNo, Me.CompanyNo, Me.msgFlag, Me.Comment, Me.Version})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Visible = False
        '
        'DmsPopUpMenu2
        '
        Me.DmsPopUpMenu2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.DmsPopUpMenu2.MinWidth = 85
        Me.DmsPopUpMenu2.Name = "DmsPopUpMenu2"
        Me.DmsPopUpMenu2.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.DmsPopUpMenu2.Width = 85
        '
        'UserName
        '
        Me.UserName.Name = "UserName"
        Me.UserName.Width = 175
        '
        'BranchNo
        '
        Me.BranchNo.Name = "BranchNo"
        Me.BranchNo.Width = 75
        '
        'CompanyNo
        '
        Me.CompanyNo.Name = "CompanyNo"
        Me.CompanyNo.Width = 75
        '
        'msgFlag
        '
        Me.msgFlag.MinWidth = 0
        Me.msgFlag.Name = "msgFlag"
        Me.msgFlag.Width = 0
        '
        'Comment
        '
        Me.Comment.Name = "Comment"
        Me.Comment.Width = 200
        '
        'Version
        '
        Me.Version.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.Version.Name = "Version"
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.TransparentColor = System.Drawing.Color.Transparent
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
        'PanelControl1
        '
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl1.Controls.Add(Me.AddFormHelplinksButton)
        Me.PanelControl1.Controls.Add(Me.PageURLButton)
        Me.PanelControl1.Controls.Add(Me.VideoURLButton)
        Me.PanelControl1.Controls.Add(Me.XtraScrollableControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.MaximumSize = New System.Drawing.Size(245, 0)
        Me.PanelControl1.MinimumSize = New System.Drawing.Size(245, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(245, 729)
        Me.PanelControl1.TabIndex = 1
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(2, 218)
        Me.XtraScrollableControl1.MaximumSize = New System.Drawing.Size(240, 0)
        Me.XtraScrollableControl1.MinimumSize = New System.Drawing.Size(240, 0)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(240, 438)
        Me.XtraScrollableControl1.TabIndex = 1
        Me.XtraScrollableControl1.TabStop = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl3.Controls.Add(Me.LinkLabelUpdateRestart)
        Me.PanelControl3.Controls.Add(Me.MessageButton)
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.tbBranchNo)
        Me.PanelControl3.Controls.Add(Me.tbUserName)
        Me.PanelControl3.Controls.Add(Me.PictureBox1)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Controls.Add(Me.tbCompanyNo)
        Me.PanelControl3.Controls.Add(Me.tbVersionNo)
        Me.PanelControl3.Location = New System.Drawing.Point(0, 1)
        Me.PanelControl3.MaximumSize = New System.Drawing.Size(245, 210)
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(245, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(245, 210)
        Me.PanelControl3.TabIndex = 0
        '
        'LinkLabelUpdateRestart
        '
        Me.LinkLabelUpdateRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelUpdateRestart.Enabled = False
        Me.LinkLabelUpdateRestart.Location = New System.Drawing.Point(18, 181)
        Me.LinkLabelUpdateRestart.Name = "LinkLabelUpdateRestart"
        Me.LinkLabelUpdateRestart.Size = New System.Drawing.Size(209, 27)
        Me.LinkLabelUpdateRestart.TabIndex = 13
        Me.LinkLabelUpdateRestart.TabStop = True
        Me.LinkLabelUpdateRestart.Text = "Up to date, no action required"
        Me.LinkLabelUpdateRestart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageButton
        '
        Me.MessageButton.Appearance.Image = CType(resources.GetObject("MessageButton.Appearance.Image"), System.Drawing.Image)
        Me.MessageButton.Appearance.Options.UseImage = True
        Me.MessageButton.ImageOptions.Image = CType(resources.GetObject("MessageButton.ImageOptions.Image"), System.Drawing.Image)
        Me.MessageButton.Location = New System.Drawing.Point(119, 123)
        Me.MessageButton.Name = "MessageButton"
        Me.MessageButton.Size = New System.Drawing.Size(121, 25)
        Me.MessageButton.TabIndex = 12
        Me.MessageButton.TabStop = False
        Me.MessageButton.Text = "Messages 0/0"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(5, 155)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(235, 23)
        Me.SimpleButton2.TabIndex = 11
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Contact Helpdesk"
        '
        'tbBranchNo
        '
        Me.tbBranchNo.Location = New System.Drawing.Point(119, 100)
        Me.tbBranchNo.Name = "tbBranchNo"
        Me.tbBranchNo.Properties.Appearance.Options.UseTextOptions = True
        Me.tbBranchNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbBranchNo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tbBranchNo.Properties.ReadOnly = True
        Me.tbBranchNo.Size = New System.Drawing.Size(121, 20)
        Me.tbBranchNo.TabIndex = 5
        Me.tbBranchNo.TabStop = False
        '
        'tbUserName
        '
        Me.tbUserName.Location = New System.Drawing.Point(5, 100)
        Me.tbUserName.Name = "tbUserName"
        Me.tbUserName.Properties.Appearance.Options.UseTextOptions = True
        Me.tbUserName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbUserName.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tbUserName.Properties.ReadOnly = True
        Me.tbUserName.Size = New System.Drawing.Size(104, 20)
        Me.tbUserName.TabIndex = 4
        Me.tbUserName.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(21, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 66)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 126)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(104, 23)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Log Off"
        '
        'tbCompanyNo
        '
        Me.tbCompanyNo.Location = New System.Drawing.Point(119, 74)
        Me.tbCompanyNo.Name = "tbCompanyNo"
        Me.tbCompanyNo.Properties.Appearance.Options.UseTextOptions = True
        Me.tbCompanyNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbCompanyNo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tbCompanyNo.Properties.ReadOnly = True
        Me.tbCompanyNo.Size = New System.Drawing.Size(121, 20)
        Me.tbCompanyNo.TabIndex = 6
        Me.tbCompanyNo.TabStop = False
        '
        'tbVersionNo
        '
        Me.tbVersionNo.Location = New System.Drawing.Point(5, 74)
        Me.tbVersionNo.Name = "tbVersionNo"
        Me.tbVersionNo.Properties.Appearance.Options.UseTextOptions = True
        Me.tbVersionNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbVersionNo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tbVersionNo.Properties.ReadOnly = True
        Me.tbVersionNo.Size = New System.Drawing.Size(104, 20)
        Me.tbVersionNo.TabIndex = 7
        Me.tbVersionNo.TabStop = False
        '
        'AddFormHelplinksButton
        '
        Me.AddFormHelplinksButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddFormHelplinksButton.DefaultButton = False
        Me.AddFormHelplinksButton.DmsDataControl = Nothing
        Me.AddFormHelplinksButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddFormHelplinksButton.ImageOptions.SvgImage = CType(resources.GetObject("AddFormHelplinksButton.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AddFormHelplinksButton.Location = New System.Drawing.Point(207, 682)
        Me.AddFormHelplinksButton.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.AddFormHelplinksButton.Name = "AddFormHelplinksButton"
        Me.AddFormHelplinksButton.Size = New System.Drawing.Size(37, 35)
        Me.AddFormHelplinksButton.TabIndex = 2
        Me.AddFormHelplinksButton.UseVisualStyleBackColor = False
        Me.AddFormHelplinksButton.Visible = False
        '
        'PageURLButton
        '
        Me.PageURLButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PageURLButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PageURLButton.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PageURLButton.Appearance.Options.UseBackColor = True
        Me.PageURLButton.Appearance.Options.UseForeColor = True
        Me.PageURLButton.DefaultButton = False
        Me.PageURLButton.DmsDataControl = Nothing
        Me.PageURLButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageURLButton.ImageOptions.SvgImage = CType(resources.GetObject("PageURLButton.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.PageURLButton.Location = New System.Drawing.Point(105, 682)
        Me.PageURLButton.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.PageURLButton.Name = "PageURLButton"
        Me.PageURLButton.Size = New System.Drawing.Size(96, 35)
        Me.PageURLButton.TabIndex = 2
        Me.PageURLButton.Text = "View Help"
        Me.PageURLButton.UseVisualStyleBackColor = False
        Me.PageURLButton.Visible = False
        '
        'VideoURLButton
        '
        Me.VideoURLButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VideoURLButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.VideoURLButton.Appearance.ForeColor = System.Drawing.Color.Black
        Me.VideoURLButton.Appearance.Options.UseBackColor = True
        Me.VideoURLButton.Appearance.Options.UseForeColor = True
        Me.VideoURLButton.DefaultButton = False
        Me.VideoURLButton.DmsDataControl = Nothing
        Me.VideoURLButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoURLButton.ImageOptions.SvgImage = CType(resources.GetObject("VideoURLButton.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.VideoURLButton.Location = New System.Drawing.Point(2, 682)
        Me.VideoURLButton.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.VideoURLButton.Name = "VideoURLButton"
        Me.VideoURLButton.Size = New System.Drawing.Size(97, 35)
        Me.VideoURLButton.TabIndex = 2
        Me.VideoURLButton.Text = "View Video"
        Me.VideoURLButton.UseVisualStyleBackColor = False
        Me.VideoURLButton.Visible = False
        '
        'frmDmsBaseWithMenu
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsBaseWithMenu.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDmsBaseWithMenu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDmsBase"
        CType(Me.DmsPopUpMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Version, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.tbBranchNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbCompanyNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbVersionNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
