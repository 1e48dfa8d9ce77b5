<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmManageImages
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManageImages))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Me.EditImageGroup = New DorleVo.DmsGroupControl()
        Me.ToolBarMain = New DevExpress.XtraEditors.PanelControl()
        Me.YTrackBar = New System.Windows.Forms.TrackBar()
        Me.XTrackBar = New System.Windows.Forms.TrackBar()
        Me.PreviewPic = New DorleVo.DmsButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Yposi = New System.Windows.Forms.NumericUpDown()
        Me.Xposi = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.logopic = New System.Windows.Forms.PictureBox()
        Me.logoDel = New DorleVo.DmsButton()
        Me.LogoList = New System.Windows.Forms.ComboBox()
        Me.LogoLoad = New DorleVo.DmsButton()
        Me.LogoCancel = New DorleVo.DmsButton()
        Me.LogoSave = New DorleVo.DmsButton()
        Me.logoPreview = New DorleVo.DmsButton()
        Me.LogoOK = New DorleVo.DmsButton()
        Me.YlogPos = New System.Windows.Forms.NumericUpDown()
        Me.XlogPos = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ZoomBar = New System.Windows.Forms.TrackBar()
        Me.Cancel = New DorleVo.DmsButton()
        Me.Save = New DorleVo.DmsButton()
        Me.R270 = New DorleVo.DmsButton()
        Me.R90 = New DorleVo.DmsButton()
        Me.FName = New System.Windows.Forms.Label()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.picEdit = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.addimage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tab1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tmpPic2 = New System.Windows.Forms.PictureBox()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.UP = New DorleVo.DmsButton()
        Me.DOWN = New DorleVo.DmsButton()
        Me.ADDPic = New DorleVo.DmsButton()
        Me.DELETEPic = New DorleVo.DmsButton()
        Me.deleteAll = New DorleVo.DmsButton()
        Me.tmpPic = New System.Windows.Forms.PictureBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsButton4 = New DorleVo.DmsButton()
        CType(Me.EditImageGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditImageGroup.SuspendLayout()
        CType(Me.ToolBarMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolBarMain.SuspendLayout()
        CType(Me.YTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yposi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Xposi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YlogPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XlogPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl2.SuspendLayout()
        CType(Me.picEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.tab1.SuspendLayout()
        CType(Me.tmpPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmpPic, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'EditImageGroup
        '
        Me.EditImageGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditImageGroup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.EditImageGroup.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.EditImageGroup.Appearance.Options.UseBackColor = True
        Me.EditImageGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.EditImageGroup.ButtonInterval = 1
        Me.EditImageGroup.Controls.Add(Me.ToolBarMain)
        Me.EditImageGroup.Controls.Add(Me.XtraScrollableControl2)
        Me.EditImageGroup.Location = New System.Drawing.Point(548, 2)
        Me.EditImageGroup.Name = "EditImageGroup"
        Me.EditImageGroup.Size = New System.Drawing.Size(798, 719)
        Me.EditImageGroup.TabIndex = 2
        Me.EditImageGroup.Text = "Edit Image Tools"
        Me.EditImageGroup.Visible = False
        '
        'ToolBarMain
        '
        Me.ToolBarMain.Controls.Add(Me.YTrackBar)
        Me.ToolBarMain.Controls.Add(Me.XTrackBar)
        Me.ToolBarMain.Controls.Add(Me.PreviewPic)
        Me.ToolBarMain.Controls.Add(Me.LabelControl4)
        Me.ToolBarMain.Controls.Add(Me.Yposi)
        Me.ToolBarMain.Controls.Add(Me.Xposi)
        Me.ToolBarMain.Controls.Add(Me.LabelControl3)
        Me.ToolBarMain.Controls.Add(Me.LabelControl2)
        Me.ToolBarMain.Controls.Add(Me.GroupControl2)
        Me.ToolBarMain.Controls.Add(Me.TrackBar2)
        Me.ToolBarMain.Controls.Add(Me.LabelControl1)
        Me.ToolBarMain.Controls.Add(Me.ZoomBar)
        Me.ToolBarMain.Controls.Add(Me.Cancel)
        Me.ToolBarMain.Controls.Add(Me.Save)
        Me.ToolBarMain.Controls.Add(Me.R270)
        Me.ToolBarMain.Controls.Add(Me.R90)
        Me.ToolBarMain.Controls.Add(Me.FName)
        Me.ToolBarMain.Location = New System.Drawing.Point(8, 540)
        Me.ToolBarMain.Name = "ToolBarMain"
        Me.ToolBarMain.Size = New System.Drawing.Size(773, 174)
        Me.ToolBarMain.TabIndex = 80
        '
        'YTrackBar
        '
        Me.YTrackBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.YTrackBar.AutoSize = False
        Me.YTrackBar.LargeChange = 2
        Me.YTrackBar.Location = New System.Drawing.Point(593, 7)
        Me.YTrackBar.Maximum = 2000
        Me.YTrackBar.Minimum = -2000
        Me.YTrackBar.Name = "YTrackBar"
        Me.YTrackBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.YTrackBar.Size = New System.Drawing.Size(24, 147)
        Me.YTrackBar.TabIndex = 106
        '
        'XTrackBar
        '
        Me.XTrackBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XTrackBar.AutoSize = False
        Me.XTrackBar.LargeChange = 2
        Me.XTrackBar.Location = New System.Drawing.Point(453, 146)
        Me.XTrackBar.Maximum = 2000
        Me.XTrackBar.Minimum = -2000
        Me.XTrackBar.Name = "XTrackBar"
        Me.XTrackBar.Size = New System.Drawing.Size(146, 24)
        Me.XTrackBar.TabIndex = 105
        '
        'PreviewPic
        '
        Me.PreviewPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PreviewPic.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewPic.Appearance.Options.UseFont = True
        Me.PreviewPic.DefaultButton = False
        Me.PreviewPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviewPic.ImageOptions.Image = CType(resources.GetObject("PreviewPic.ImageOptions.Image"), System.Drawing.Image)
        Me.PreviewPic.Location = New System.Drawing.Point(645, 13)
        Me.PreviewPic.Name = "PreviewPic"
        Me.PreviewPic.Size = New System.Drawing.Size(87, 39)
        Me.PreviewPic.TabIndex = 104
        Me.PreviewPic.Text = "Preview"
        Me.PreviewPic.UseVisualStyleBackColor = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(505, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.ShowLineShadow = False
        Me.LabelControl4.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl4.TabIndex = 103
        Me.LabelControl4.Text = "Position" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Yposi
        '
        Me.Yposi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Yposi.Location = New System.Drawing.Point(505, 70)
        Me.Yposi.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Yposi.Minimum = New Decimal(New Integer() {2000, 0, 0, -2147483648})
        Me.Yposi.Name = "Yposi"
        Me.Yposi.Size = New System.Drawing.Size(50, 21)
        Me.Yposi.TabIndex = 102
        '
        'Xposi
        '
        Me.Xposi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Xposi.Location = New System.Drawing.Point(505, 109)
        Me.Xposi.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Xposi.Minimum = New Decimal(New Integer() {2000, 0, 0, -2147483648})
        Me.Xposi.Name = "Xposi"
        Me.Xposi.Size = New System.Drawing.Size(50, 21)
        Me.Xposi.TabIndex = 101
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(488, 81)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.ShowLineShadow = False
        Me.LabelControl3.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "Y"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(488, 120)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.ShowLineShadow = False
        Me.LabelControl2.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl2.TabIndex = 99
        Me.LabelControl2.Text = "X"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.logopic)
        Me.GroupControl2.Controls.Add(Me.logoDel)
        Me.GroupControl2.Controls.Add(Me.LogoList)
        Me.GroupControl2.Controls.Add(Me.LogoLoad)
        Me.GroupControl2.Controls.Add(Me.LogoCancel)
        Me.GroupControl2.Controls.Add(Me.LogoSave)
        Me.GroupControl2.Controls.Add(Me.logoPreview)
        Me.GroupControl2.Controls.Add(Me.LogoOK)
        Me.GroupControl2.Controls.Add(Me.YlogPos)
        Me.GroupControl2.Controls.Add(Me.XlogPos)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 43)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(376, 127)
        Me.GroupControl2.TabIndex = 98
        Me.GroupControl2.Text = "Logo edit"
        '
        'LabelControl5
        '
        Me.LabelControl5.LineVisible = True
        Me.LabelControl5.Location = New System.Drawing.Point(56, 20)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.ShowLineShadow = False
        Me.LabelControl5.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl5.TabIndex = 93
        Me.LabelControl5.Text = "Logo name"
        '
        'logopic
        '
        Me.logopic.Location = New System.Drawing.Point(15, 69)
        Me.logopic.Name = "logopic"
        Me.logopic.Size = New System.Drawing.Size(120, 53)
        Me.logopic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logopic.TabIndex = 92
        Me.logopic.TabStop = False
        '
        'logoDel
        '
        Me.logoDel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logoDel.Appearance.Options.UseFont = True
        Me.logoDel.DefaultButton = False
        Me.logoDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.logoDel.ImageOptions.Image = CType(resources.GetObject("logoDel.ImageOptions.Image"), System.Drawing.Image)
        Me.logoDel.Location = New System.Drawing.Point(153, 84)
        Me.logoDel.Name = "logoDel"
        Me.logoDel.Size = New System.Drawing.Size(38, 37)
        ToolTipTitleItem1.Text = "Delete Logo"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Remove (delete)  logo from database"
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "-------------------------------------"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.logoDel.SuperTip = SuperToolTip1
        Me.logoDel.TabIndex = 91
        Me.logoDel.UseVisualStyleBackColor = False
        '
        'LogoList
        '
        Me.LogoList.FormattingEnabled = True
        Me.LogoList.Location = New System.Drawing.Point(5, 39)
        Me.LogoList.Name = "LogoList"
        Me.LogoList.Size = New System.Drawing.Size(142, 21)
        Me.LogoList.TabIndex = 90
        '
        'LogoLoad
        '
        Me.LogoLoad.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoLoad.Appearance.Options.UseFont = True
        Me.LogoLoad.DefaultButton = False
        Me.LogoLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoLoad.ImageOptions.Image = CType(resources.GetObject("LogoLoad.ImageOptions.Image"), System.Drawing.Image)
        Me.LogoLoad.Location = New System.Drawing.Point(153, 29)
        Me.LogoLoad.Name = "LogoLoad"
        Me.LogoLoad.Size = New System.Drawing.Size(38, 37)
        ToolTipTitleItem3.Text = "Add New Logo"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Use this option to add new logo to database"
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "-------------------------------------------"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.LogoLoad.SuperTip = SuperToolTip2
        Me.LogoLoad.TabIndex = 89
        Me.LogoLoad.UseVisualStyleBackColor = False
        '
        'LogoCancel
        '
        Me.LogoCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoCancel.Appearance.Options.UseFont = True
        Me.LogoCancel.DefaultButton = False
        Me.LogoCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoCancel.ImageOptions.Image = CType(resources.GetObject("LogoCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.LogoCancel.Location = New System.Drawing.Point(329, 84)
        Me.LogoCancel.Name = "LogoCancel"
        Me.LogoCancel.Size = New System.Drawing.Size(38, 37)
        Me.LogoCancel.TabIndex = 88
        Me.LogoCancel.UseVisualStyleBackColor = False
        '
        'LogoSave
        '
        Me.LogoSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoSave.Appearance.Options.UseFont = True
        Me.LogoSave.DefaultButton = False
        Me.LogoSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoSave.ImageOptions.Image = CType(resources.GetObject("LogoSave.ImageOptions.Image"), System.Drawing.Image)
        Me.LogoSave.Location = New System.Drawing.Point(276, 82)
        Me.LogoSave.Name = "LogoSave"
        Me.LogoSave.Size = New System.Drawing.Size(38, 41)
        ToolTipTitleItem5.Text = "Save logo"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Save logo and settings"
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "-----------------------"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.LogoSave.SuperTip = SuperToolTip3
        Me.LogoSave.TabIndex = 87
        Me.LogoSave.UseVisualStyleBackColor = False
        '
        'logoPreview
        '
        Me.logoPreview.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logoPreview.Appearance.Options.UseFont = True
        Me.logoPreview.DefaultButton = False
        Me.logoPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.logoPreview.ImageOptions.Image = CType(resources.GetObject("logoPreview.ImageOptions.Image"), System.Drawing.Image)
        Me.logoPreview.Location = New System.Drawing.Point(276, 28)
        Me.logoPreview.Name = "logoPreview"
        Me.logoPreview.Size = New System.Drawing.Size(38, 39)
        ToolTipTitleItem7.Text = "Preview logo"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Preview logo on image"
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "-----------------------"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        Me.logoPreview.SuperTip = SuperToolTip4
        Me.logoPreview.TabIndex = 86
        Me.logoPreview.UseVisualStyleBackColor = False
        '
        'LogoOK
        '
        Me.LogoOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoOK.Appearance.Options.UseFont = True
        Me.LogoOK.DefaultButton = False
        Me.LogoOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoOK.ImageOptions.Image = CType(resources.GetObject("LogoOK.ImageOptions.Image"), System.Drawing.Image)
        Me.LogoOK.Location = New System.Drawing.Point(329, 28)
        Me.LogoOK.Name = "LogoOK"
        Me.LogoOK.Size = New System.Drawing.Size(38, 37)
        Me.LogoOK.TabIndex = 84
        Me.LogoOK.UseVisualStyleBackColor = False
        '
        'YlogPos
        '
        Me.YlogPos.Location = New System.Drawing.Point(215, 65)
        Me.YlogPos.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.YlogPos.Minimum = New Decimal(New Integer() {2000, 0, 0, -2147483648})
        Me.YlogPos.Name = "YlogPos"
        Me.YlogPos.Size = New System.Drawing.Size(50, 21)
        Me.YlogPos.TabIndex = 82
        '
        'XlogPos
        '
        Me.XlogPos.Location = New System.Drawing.Point(215, 31)
        Me.XlogPos.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.XlogPos.Minimum = New Decimal(New Integer() {2000, 0, 0, -2147483648})
        Me.XlogPos.Name = "XlogPos"
        Me.XlogPos.Size = New System.Drawing.Size(50, 21)
        Me.XlogPos.TabIndex = 81
        '
        'LabelControl6
        '
        Me.LabelControl6.LineVisible = True
        Me.LabelControl6.Location = New System.Drawing.Point(203, 67)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.ShowLineShadow = False
        Me.LabelControl6.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl6.TabIndex = 80
        Me.LabelControl6.Text = "Y"
        '
        'LabelControl7
        '
        Me.LabelControl7.LineVisible = True
        Me.LabelControl7.Location = New System.Drawing.Point(203, 31)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.ShowLineShadow = False
        Me.LabelControl7.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl7.TabIndex = 79
        Me.LabelControl7.Text = "X"
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.LargeChange = 2
        Me.TrackBar2.Location = New System.Drawing.Point(645, 139)
        Me.TrackBar2.Maximum = 99
        Me.TrackBar2.Minimum = -99
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(125, 32)
        Me.TrackBar2.TabIndex = 97
        Me.TrackBar2.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(408, 85)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.ShowLineShadow = False
        Me.LabelControl1.Size = New System.Drawing.Size(8, 52)
        Me.LabelControl1.TabIndex = 96
        Me.LabelControl1.Text = "Z" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "m"
        '
        'ZoomBar
        '
        Me.ZoomBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZoomBar.AutoSize = False
        Me.ZoomBar.LargeChange = 2
        Me.ZoomBar.Location = New System.Drawing.Point(423, 12)
        Me.ZoomBar.Maximum = 99
        Me.ZoomBar.Minimum = -99
        Me.ZoomBar.Name = "ZoomBar"
        Me.ZoomBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.ZoomBar.Size = New System.Drawing.Size(24, 156)
        Me.ZoomBar.TabIndex = 95
        '
        'Cancel
        '
        Me.Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Cancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Appearance.Options.UseFont = True
        Me.Cancel.DefaultButton = False
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel.Location = New System.Drawing.Point(275, 8)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(75, 24)
        Me.Cancel.TabIndex = 94
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Save.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Appearance.Options.UseFont = True
        Me.Save.DefaultButton = False
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Location = New System.Drawing.Point(6, 8)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 24)
        Me.Save.TabIndex = 93
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'R270
        '
        Me.R270.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R270.Appearance.Options.UseFont = True
        Me.R270.DefaultButton = False
        Me.R270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.R270.Location = New System.Drawing.Point(645, 67)
        Me.R270.Name = "R270"
        Me.R270.Size = New System.Drawing.Size(64, 24)
        Me.R270.TabIndex = 92
        Me.R270.Text = "Rotate -90"
        Me.R270.UseVisualStyleBackColor = False
        Me.R270.Visible = False
        '
        'R90
        '
        Me.R90.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R90.Appearance.Options.UseFont = True
        Me.R90.DefaultButton = False
        Me.R90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.R90.Location = New System.Drawing.Point(645, 101)
        Me.R90.Name = "R90"
        Me.R90.Size = New System.Drawing.Size(63, 24)
        Me.R90.TabIndex = 91
        Me.R90.Text = "Rotate +90"
        Me.R90.UseVisualStyleBackColor = False
        Me.R90.Visible = False
        '
        'FName
        '
        Me.FName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FName.Location = New System.Drawing.Point(99, 9)
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(158, 21)
        Me.FName.TabIndex = 90
        Me.FName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl2.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.XtraScrollableControl2.Appearance.Options.UseBackColor = True
        Me.XtraScrollableControl2.Controls.Add(Me.picEdit)
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(5, 23)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(788, 506)
        Me.XtraScrollableControl2.TabIndex = 79
        '
        'picEdit
        '
        Me.picEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picEdit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picEdit.Location = New System.Drawing.Point(3, 3)
        Me.picEdit.Name = "picEdit"
        Me.picEdit.Size = New System.Drawing.Size(1024, 768)
        Me.picEdit.TabIndex = 69
        Me.picEdit.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(110, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(578, 391)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPane1
        '
        Me.TabPane1.AllowGlyphSkinning = True
        Me.TabPane1.AllowHtmlDraw = True
        Me.TabPane1.AllowTransitionAnimation = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabPane1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPane1.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.TabPane1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPane1.Appearance.Options.UseBackColor = True
        Me.TabPane1.Appearance.Options.UseBorderColor = True
        Me.TabPane1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabPane1.Controls.Add(Me.tab1)
        Me.TabPane1.Location = New System.Drawing.Point(0, 0)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.PageProperties.AllowBorderColorBlending = True
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tab1})
        Me.TabPane1.RegularSize = New System.Drawing.Size(458, 729)
        Me.TabPane1.SelectedPage = Me.tab1
        Me.TabPane1.Size = New System.Drawing.Size(458, 729)
        Me.TabPane1.TabIndex = 3
        Me.TabPane1.Text = "TabPane1"
        Me.TabPane1.TransitionType = DevExpress.Utils.Animation.Transitions.Dissolve
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addimage, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(212, 48)
        Me.ContextMenuStrip1.Text = "Add Images"
        '
        'addimage
        '
        Me.addimage.Name = "addimage"
        Me.addimage.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.addimage.Size = New System.Drawing.Size(211, 22)
        Me.addimage.Text = "Add Images"
        Me.addimage.ToolTipText = "Add Images to vehicle states"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(211, 22)
        Me.ToolStripMenuItem2.Text = "Delete"
        '
        'tab1
        '
        Me.tab1.AllowDrop = True
        Me.tab1.AllowTouchScroll = True
        Me.tab1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tab1.Appearance.Options.UseBackColor = True
        Me.tab1.AutoScroll = True
        Me.tab1.Caption = "TabNavigationPage1"
        Me.tab1.Controls.Add(Me.tmpPic2)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(458, 702)
        '
        'tmpPic2
        '
        Me.tmpPic2.Location = New System.Drawing.Point(392, 424)
        Me.tmpPic2.Name = "tmpPic2"
        Me.tmpPic2.Size = New System.Drawing.Size(149, 90)
        Me.tmpPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tmpPic2.TabIndex = 75
        Me.tmpPic2.TabStop = False
        Me.tmpPic2.Visible = False
        '
        'UP
        '
        Me.UP.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UP.Appearance.Options.UseFont = True
        Me.UP.DefaultButton = False
        Me.UP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UP.ImageOptions.Image = CType(resources.GetObject("UP.ImageOptions.Image"), System.Drawing.Image)
        Me.UP.Location = New System.Drawing.Point(464, 117)
        Me.UP.Name = "UP"
        Me.UP.Size = New System.Drawing.Size(38, 43)
        ToolTipTitleItem9.Text = "Move Up"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Move image up in the list"
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "-------------------------"
        SuperToolTip5.Items.Add(ToolTipTitleItem9)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.Items.Add(ToolTipTitleItem10)
        Me.UP.SuperTip = SuperToolTip5
        Me.UP.TabIndex = 69
        Me.UP.UseVisualStyleBackColor = False
        '
        'DOWN
        '
        Me.DOWN.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOWN.Appearance.Options.UseFont = True
        Me.DOWN.DefaultButton = False
        Me.DOWN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DOWN.ImageOptions.Image = CType(resources.GetObject("DOWN.ImageOptions.Image"), System.Drawing.Image)
        Me.DOWN.Location = New System.Drawing.Point(464, 358)
        Me.DOWN.Name = "DOWN"
        Me.DOWN.Size = New System.Drawing.Size(38, 43)
        ToolTipTitleItem11.Text = "Move down"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Move image down in the list"
        ToolTipTitleItem12.LeftIndent = 6
        ToolTipTitleItem12.Text = "-------------------------"
        SuperToolTip6.Items.Add(ToolTipTitleItem11)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.Items.Add(ToolTipTitleItem12)
        Me.DOWN.SuperTip = SuperToolTip6
        Me.DOWN.TabIndex = 70
        Me.DOWN.UseVisualStyleBackColor = False
        '
        'ADDPic
        '
        Me.ADDPic.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDPic.Appearance.Options.UseFont = True
        Me.ADDPic.DefaultButton = False
        Me.ADDPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADDPic.ImageOptions.Image = CType(resources.GetObject("ADDPic.ImageOptions.Image"), System.Drawing.Image)
        Me.ADDPic.Location = New System.Drawing.Point(464, 204)
        Me.ADDPic.Name = "ADDPic"
        Me.ADDPic.Size = New System.Drawing.Size(38, 43)
        ToolTipTitleItem13.Text = "Add images"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Add images on the bottom of the list"
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "------------------------------------"
        SuperToolTip7.Items.Add(ToolTipTitleItem13)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.Items.Add(ToolTipTitleItem14)
        Me.ADDPic.SuperTip = SuperToolTip7
        Me.ADDPic.TabIndex = 71
        Me.ADDPic.UseVisualStyleBackColor = False
        '
        'DELETEPic
        '
        Me.DELETEPic.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DELETEPic.Appearance.Options.UseFont = True
        Me.DELETEPic.DefaultButton = False
        Me.DELETEPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DELETEPic.ImageOptions.Image = CType(resources.GetObject("DELETEPic.ImageOptions.Image"), System.Drawing.Image)
        Me.DELETEPic.Location = New System.Drawing.Point(464, 266)
        Me.DELETEPic.Name = "DELETEPic"
        Me.DELETEPic.Size = New System.Drawing.Size(38, 43)
        ToolTipTitleItem15.Text = "Delete image"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Delete selected image"
        ToolTipTitleItem16.LeftIndent = 6
        ToolTipTitleItem16.Text = "----------------------"
        SuperToolTip8.Items.Add(ToolTipTitleItem15)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.Items.Add(ToolTipTitleItem16)
        Me.DELETEPic.SuperTip = SuperToolTip8
        Me.DELETEPic.TabIndex = 72
        Me.DELETEPic.UseVisualStyleBackColor = False
        '
        'deleteAll
        '
        Me.deleteAll.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteAll.Appearance.Options.UseFont = True
        Me.deleteAll.DefaultButton = False
        Me.deleteAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteAll.ImageOptions.Image = CType(resources.GetObject("deleteAll.ImageOptions.Image"), System.Drawing.Image)
        Me.deleteAll.Location = New System.Drawing.Point(512, 266)
        Me.deleteAll.Name = "deleteAll"
        Me.deleteAll.Size = New System.Drawing.Size(38, 43)
        ToolTipTitleItem17.Text = "Delete all"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Delete all images from list"
        ToolTipTitleItem18.LeftIndent = 6
        ToolTipTitleItem18.Text = "--------------------------"
        SuperToolTip9.Items.Add(ToolTipTitleItem17)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.Items.Add(ToolTipTitleItem18)
        Me.deleteAll.SuperTip = SuperToolTip9
        Me.deleteAll.TabIndex = 73
        Me.deleteAll.UseVisualStyleBackColor = False
        '
        'tmpPic
        '
        Me.tmpPic.Location = New System.Drawing.Point(412, 383)
        Me.tmpPic.Name = "tmpPic"
        Me.tmpPic.Size = New System.Drawing.Size(149, 90)
        Me.tmpPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.tmpPic.TabIndex = 74
        Me.tmpPic.TabStop = False
        Me.tmpPic.Visible = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.ImageOptions.Image = CType(resources.GetObject("DmsButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton3.Location = New System.Drawing.Point(460, 520)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(82, 37)
        Me.DmsButton3.TabIndex = 85
        Me.DmsButton3.Text = "Save"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsButton4
        '
        Me.DmsButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsButton4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton4.Appearance.Options.UseFont = True
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.ImageOptions.Image = CType(resources.GetObject("DmsButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton4.Location = New System.Drawing.Point(464, 634)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(76, 37)
        Me.DmsButton4.TabIndex = 86
        Me.DmsButton4.Text = "Cancel"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'frmManageImages
        '
        Me.AllowDrop = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.DmsButton4)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.tmpPic)
        Me.Controls.Add(Me.deleteAll)
        Me.Controls.Add(Me.DELETEPic)
        Me.Controls.Add(Me.ADDPic)
        Me.Controls.Add(Me.DOWN)
        Me.Controls.Add(Me.UP)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.EditImageGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmManageImages"
        Me.Text = "frmManageImages"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.EditImageGroup, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabPane1, 0)
        Me.Controls.SetChildIndex(Me.UP, 0)
        Me.Controls.SetChildIndex(Me.DOWN, 0)
        Me.Controls.SetChildIndex(Me.ADDPic, 0)
        Me.Controls.SetChildIndex(Me.DELETEPic, 0)
        Me.Controls.SetChildIndex(Me.deleteAll, 0)
        Me.Controls.SetChildIndex(Me.tmpPic, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        Me.Controls.SetChildIndex(Me.DmsButton4, 0)
        CType(Me.EditImageGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditImageGroup.ResumeLayout(False)
        CType(Me.ToolBarMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolBarMain.ResumeLayout(False)
        Me.ToolBarMain.PerformLayout()
        CType(Me.YTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yposi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Xposi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YlogPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XlogPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl2.ResumeLayout(False)
        CType(Me.picEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.tab1.ResumeLayout(False)
        Me.tab1.PerformLayout()
        CType(Me.tmpPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmpPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditImageGroup As DorleVo.DmsGroupControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tab1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents addimage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents UP As DorleVo.DmsButton
    Friend WithEvents DOWN As DorleVo.DmsButton
    Friend WithEvents ADDPic As DorleVo.DmsButton
    Friend WithEvents DELETEPic As DorleVo.DmsButton
    Friend WithEvents deleteAll As DorleVo.DmsButton
    Friend WithEvents tmpPic As System.Windows.Forms.PictureBox
    Friend WithEvents picEdit As System.Windows.Forms.PictureBox
    Friend WithEvents tmpPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents XtraScrollableControl2 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents ToolBarMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents YTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents XTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents PreviewPic As DorleVo.DmsButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Yposi As System.Windows.Forms.NumericUpDown
    Friend WithEvents Xposi As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents LogoList As System.Windows.Forms.ComboBox
    Friend WithEvents LogoLoad As DorleVo.DmsButton
    Friend WithEvents LogoCancel As DorleVo.DmsButton
    Friend WithEvents LogoSave As DorleVo.DmsButton
    Friend WithEvents logoPreview As DorleVo.DmsButton
    Friend WithEvents LogoOK As DorleVo.DmsButton
    Friend WithEvents YlogPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents XlogPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ZoomBar As System.Windows.Forms.TrackBar
    Friend WithEvents Cancel As DorleVo.DmsButton
    Friend WithEvents Save As DorleVo.DmsButton
    Friend WithEvents R270 As DorleVo.DmsButton
    Friend WithEvents R90 As DorleVo.DmsButton
    Friend WithEvents FName As System.Windows.Forms.Label
    Friend WithEvents logoDel As DorleVo.DmsButton
    Friend WithEvents logopic As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
End Class
