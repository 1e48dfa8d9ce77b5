<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJangoMailTemplateEdit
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

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents dmsCboTemplateType As DorleVo.DmsComboBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsChkHoriz As DorleVo.DmsCheckBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents dmsCboLogoAlign As DorleVo.DmsComboBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents pnlPreview As System.Windows.Forms.Panel
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtJMID As System.Windows.Forms.TextBox
    Friend WithEvents pnlJmID As System.Windows.Forms.Panel
    Friend WithEvents pnlJMIDContainer As System.Windows.Forms.Panel
    Friend WithEvents pnlSubjectContainer As System.Windows.Forms.Panel
    Friend WithEvents pnlSubject As System.Windows.Forms.Panel
    Friend WithEvents txtLogoFile As System.Windows.Forms.TextBox
    Friend WithEvents pnlLogoFileContainer As System.Windows.Forms.Panel
    Friend WithEvents pnlLogoFile As System.Windows.Forms.Panel
    Friend WithEvents pnlEditor As System.Windows.Forms.Panel
    Friend WithEvents lvwFields As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dmsCboFontColour As DorleVo.DmsComboBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents dmsChkFontBold As DorleVo.DmsCheckBox
    Friend WithEvents dmsCboFontSize As DorleVo.DmsComboBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents dmsCboFont As DorleVo.DmsComboBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents dmsCboSection As DorleVo.DmsComboBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents ilNav As System.Windows.Forms.ImageList
    Friend WithEvents pnlTopTitle As System.Windows.Forms.Panel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents pnlSectionTitle As System.Windows.Forms.Panel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents pnlFields As System.Windows.Forms.Panel
    Friend WithEvents pnlText As System.Windows.Forms.Panel
    Friend WithEvents pnlSection As System.Windows.Forms.Panel
    Friend WithEvents pnlFontName As System.Windows.Forms.Panel
    Friend WithEvents pnlFontColour As System.Windows.Forms.Panel
    Friend WithEvents pnlTemplateType As System.Windows.Forms.Panel
    Friend WithEvents pnlLogoAlign As System.Windows.Forms.Panel
    Friend WithEvents pnlFontSize As System.Windows.Forms.Panel
    Friend WithEvents pnlFieldsInner As System.Windows.Forms.Panel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents pnlPreviewTitle As System.Windows.Forms.Panel
    Friend WithEvents lblPreviewTitle As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmJangoMailTemplateEdit))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Customer Title", 1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Customer Forename", 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Customer Surname", 1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vehicle Make", 0)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vehicle Model", 0)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vehicle Registration Mark", 0)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vehicle Registration Date", 0)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Company Name", 3)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Branch Name", 3)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Staff Name", 3)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Staff Email Address", 3)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Online Booking Url", 2)
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.pnlLogoAlign = New System.Windows.Forms.Panel()
        Me.dmsCboLogoAlign = New DorleVo.DmsComboBox()
        Me.pnlTemplateType = New System.Windows.Forms.Panel()
        Me.dmsCboTemplateType = New DorleVo.DmsComboBox()
        Me.pnlLogoFileContainer = New System.Windows.Forms.Panel()
        Me.pnlLogoFile = New System.Windows.Forms.Panel()
        Me.txtLogoFile = New System.Windows.Forms.TextBox()
        Me.pnlSubjectContainer = New System.Windows.Forms.Panel()
        Me.pnlSubject = New System.Windows.Forms.Panel()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.pnlJMIDContainer = New System.Windows.Forms.Panel()
        Me.pnlJmID = New System.Windows.Forms.Panel()
        Me.txtJMID = New System.Windows.Forms.TextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.dmsChkHoriz = New DorleVo.DmsCheckBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.pnlPreview = New System.Windows.Forms.Panel()
        Me.pnlEditor = New System.Windows.Forms.Panel()
        Me.pnlFontSize = New System.Windows.Forms.Panel()
        Me.dmsCboFontSize = New DorleVo.DmsComboBox()
        Me.pnlFontColour = New System.Windows.Forms.Panel()
        Me.dmsCboFontColour = New DorleVo.DmsComboBox()
        Me.pnlFontName = New System.Windows.Forms.Panel()
        Me.dmsCboFont = New DorleVo.DmsComboBox()
        Me.pnlSection = New System.Windows.Forms.Panel()
        Me.dmsCboSection = New DorleVo.DmsComboBox()
        Me.pnlText = New System.Windows.Forms.Panel()
        Me.txtText = New System.Windows.Forms.TextBox()
        Me.pnlFields = New System.Windows.Forms.Panel()
        Me.pnlFieldsInner = New System.Windows.Forms.Panel()
        Me.lvwFields = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ilNav = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.dmsChkFontBold = New DorleVo.DmsCheckBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.pnlTopTitle = New System.Windows.Forms.Panel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.pnlSectionTitle = New System.Windows.Forms.Panel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.pnlPreviewTitle = New System.Windows.Forms.Panel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.lblPreviewTitle = New DorleVo.DmsLabel()
        Me.pnlTop.SuspendLayout()
        Me.pnlLogoAlign.SuspendLayout()
        Me.pnlTemplateType.SuspendLayout()
        Me.pnlLogoFileContainer.SuspendLayout()
        Me.pnlLogoFile.SuspendLayout()
        Me.pnlSubjectContainer.SuspendLayout()
        Me.pnlSubject.SuspendLayout()
        Me.pnlJMIDContainer.SuspendLayout()
        Me.pnlJmID.SuspendLayout()
        Me.pnlEditor.SuspendLayout()
        Me.pnlFontSize.SuspendLayout()
        Me.pnlFontColour.SuspendLayout()
        Me.pnlFontName.SuspendLayout()
        Me.pnlSection.SuspendLayout()
        Me.pnlText.SuspendLayout()
        Me.pnlFields.SuspendLayout()
        Me.pnlFieldsInner.SuspendLayout()
        Me.pnlTopTitle.SuspendLayout()
        Me.pnlSectionTitle.SuspendLayout()
        Me.pnlPreviewTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(176, 704)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(488, 16)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlTop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlTop.Controls.Add(Me.pnlLogoAlign)
        Me.pnlTop.Controls.Add(Me.pnlTemplateType)
        Me.pnlTop.Controls.Add(Me.pnlLogoFileContainer)
        Me.pnlTop.Controls.Add(Me.pnlSubjectContainer)
        Me.pnlTop.Controls.Add(Me.pnlJMIDContainer)
        Me.pnlTop.Controls.Add(Me.Label10)
        Me.pnlTop.Controls.Add(Me.Label9)
        Me.pnlTop.Controls.Add(Me.Label8)
        Me.pnlTop.Controls.Add(Me.Label6)
        Me.pnlTop.Controls.Add(Me.dmsChkHoriz)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTop.Location = New System.Drawing.Point(16, 40)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(848, 104)
        Me.pnlTop.TabIndex = 2
        '
        'pnlLogoAlign
        '
        Me.pnlLogoAlign.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlLogoAlign.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlLogoAlign.Controls.Add(Me.dmsCboLogoAlign)
        Me.pnlLogoAlign.Location = New System.Drawing.Point(544, 64)
        Me.pnlLogoAlign.Name = "pnlLogoAlign"
        Me.pnlLogoAlign.Size = New System.Drawing.Size(92, 28)
        Me.pnlLogoAlign.TabIndex = 36
        '
        'dmsCboLogoAlign
        '
        Me.dmsCboLogoAlign.Amc = 0
        Me.dmsCboLogoAlign.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsCboLogoAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboLogoAlign.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboLogoAlign.Items.AddRange(New Object() {"Left", "Middle", "Right"})
        Me.dmsCboLogoAlign.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboLogoAlign.Name = "dmsCboLogoAlign"
        Me.dmsCboLogoAlign.RecordName = Nothing
        Me.dmsCboLogoAlign.Size = New System.Drawing.Size(88, 24)
        Me.dmsCboLogoAlign.Svmc = 0
        Me.dmsCboLogoAlign.TabIndex = 3
        Me.dmsCboLogoAlign.Vmc = 0
        '
        'pnlTemplateType
        '
        Me.pnlTemplateType.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlTemplateType.Controls.Add(Me.dmsCboTemplateType)
        Me.pnlTemplateType.Location = New System.Drawing.Point(120, 16)
        Me.pnlTemplateType.Name = "pnlTemplateType"
        Me.pnlTemplateType.Size = New System.Drawing.Size(244, 28)
        Me.pnlTemplateType.TabIndex = 35
        '
        'dmsCboTemplateType
        '
        Me.dmsCboTemplateType.Amc = 0
        Me.dmsCboTemplateType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboTemplateType.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboTemplateType.Items.AddRange(New Object() {"Service", "MOT"})
        Me.dmsCboTemplateType.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboTemplateType.Name = "dmsCboTemplateType"
        Me.dmsCboTemplateType.RecordName = Nothing
        Me.dmsCboTemplateType.Size = New System.Drawing.Size(240, 24)
        Me.dmsCboTemplateType.Svmc = 0
        Me.dmsCboTemplateType.TabIndex = 0
        Me.dmsCboTemplateType.Vmc = 0
        '
        'pnlLogoFileContainer
        '
        Me.pnlLogoFileContainer.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlLogoFileContainer.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlLogoFileContainer.Controls.Add(Me.pnlLogoFile)
        Me.pnlLogoFileContainer.Location = New System.Drawing.Point(448, 16)
        Me.pnlLogoFileContainer.Name = "pnlLogoFileContainer"
        Me.pnlLogoFileContainer.Size = New System.Drawing.Size(184, 32)
        Me.pnlLogoFileContainer.TabIndex = 26
        '
        'pnlLogoFile
        '
        Me.pnlLogoFile.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlLogoFile.BackColor = System.Drawing.Color.White
        Me.pnlLogoFile.Controls.Add(Me.txtLogoFile)
        Me.pnlLogoFile.Location = New System.Drawing.Point(2, 2)
        Me.pnlLogoFile.Name = "pnlLogoFile"
        Me.pnlLogoFile.Size = New System.Drawing.Size(180, 28)
        Me.pnlLogoFile.TabIndex = 0
        '
        'txtLogoFile
        '
        Me.txtLogoFile.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtLogoFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLogoFile.ForeColor = System.Drawing.Color.Empty
        Me.txtLogoFile.Location = New System.Drawing.Point(4, 6)
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Size = New System.Drawing.Size(174, 16)
        Me.txtLogoFile.TabIndex = 2
        Me.txtLogoFile.Text = "txtLogoFile"
        '
        'pnlSubjectContainer
        '
        Me.pnlSubjectContainer.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlSubjectContainer.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlSubjectContainer.Controls.Add(Me.pnlSubject)
        Me.pnlSubjectContainer.Location = New System.Drawing.Point(120, 56)
        Me.pnlSubjectContainer.Name = "pnlSubjectContainer"
        Me.pnlSubjectContainer.Size = New System.Drawing.Size(336, 32)
        Me.pnlSubjectContainer.TabIndex = 24
        '
        'pnlSubject
        '
        Me.pnlSubject.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlSubject.BackColor = System.Drawing.Color.White
        Me.pnlSubject.Controls.Add(Me.txtSubject)
        Me.pnlSubject.Location = New System.Drawing.Point(2, 2)
        Me.pnlSubject.Name = "pnlSubject"
        Me.pnlSubject.Size = New System.Drawing.Size(332, 28)
        Me.pnlSubject.TabIndex = 0
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtSubject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject.ForeColor = System.Drawing.Color.Empty
        Me.txtSubject.Location = New System.Drawing.Point(4, 6)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(322, 13)
        Me.txtSubject.TabIndex = 1
        Me.txtSubject.Text = "Subject Line"
        '
        'pnlJMIDContainer
        '
        Me.pnlJMIDContainer.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlJMIDContainer.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlJMIDContainer.Controls.Add(Me.pnlJmID)
        Me.pnlJMIDContainer.Location = New System.Drawing.Point(696, 16)
        Me.pnlJMIDContainer.Name = "pnlJMIDContainer"
        Me.pnlJMIDContainer.Size = New System.Drawing.Size(144, 32)
        Me.pnlJMIDContainer.TabIndex = 23
        '
        'pnlJmID
        '
        Me.pnlJmID.BackColor = System.Drawing.Color.White
        Me.pnlJmID.Controls.Add(Me.txtJMID)
        Me.pnlJmID.Location = New System.Drawing.Point(2, 2)
        Me.pnlJmID.Name = "pnlJmID"
        Me.pnlJmID.Size = New System.Drawing.Size(140, 28)
        Me.pnlJmID.TabIndex = 22
        '
        'txtJMID
        '
        Me.txtJMID.BackColor = System.Drawing.Color.White
        Me.txtJMID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJMID.ForeColor = System.Drawing.Color.Empty
        Me.txtJMID.Location = New System.Drawing.Point(4, 6)
        Me.txtJMID.Name = "txtJMID"
        Me.txtJMID.ReadOnly = True
        Me.txtJMID.Size = New System.Drawing.Size(138, 16)
        Me.txtJMID.TabIndex = 21
        Me.txtJMID.Text = "123456"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(632, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "User ID"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(464, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Logo Align"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(368, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Logo File"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(24, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Subject Line"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmsChkHoriz
        '
        Me.dmsChkHoriz.Amc = 0
        Me.dmsChkHoriz.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsChkHoriz.enabled = True
        Me.dmsChkHoriz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsChkHoriz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkHoriz.ForeColor = System.Drawing.Color.Empty
        Me.dmsChkHoriz.Location = New System.Drawing.Point(648, 64)
        Me.dmsChkHoriz.Name = "dmsChkHoriz"
        Me.dmsChkHoriz.RecordName = Nothing
        Me.dmsChkHoriz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dmsChkHoriz.Size = New System.Drawing.Size(192, 24)
        Me.dmsChkHoriz.Svmc = 0
        Me.dmsChkHoriz.TabIndex = 4
        Me.dmsChkHoriz.Text = "Horizontal Line After Heading"
        Me.dmsChkHoriz.Vmc = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Template Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPreview
        '
        Me.pnlPreview.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlPreview.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlPreview.Location = New System.Drawing.Point(16, 488)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(848, 288)
        Me.pnlPreview.TabIndex = 3
        '
        'pnlEditor
        '
        Me.pnlEditor.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlEditor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlEditor.Controls.Add(Me.pnlFontSize)
        Me.pnlEditor.Controls.Add(Me.pnlFontColour)
        Me.pnlEditor.Controls.Add(Me.pnlFontName)
        Me.pnlEditor.Controls.Add(Me.pnlSection)
        Me.pnlEditor.Controls.Add(Me.pnlText)
        Me.pnlEditor.Controls.Add(Me.pnlFields)
        Me.pnlEditor.Controls.Add(Me.Label14)
        Me.pnlEditor.Controls.Add(Me.Label13)
        Me.pnlEditor.Controls.Add(Me.Label7)
        Me.pnlEditor.Controls.Add(Me.dmsChkFontBold)
        Me.pnlEditor.Controls.Add(Me.Label5)
        Me.pnlEditor.Controls.Add(Me.Label4)
        Me.pnlEditor.Controls.Add(Me.Label3)
        Me.pnlEditor.Controls.Add(Me.Label2)
        Me.pnlEditor.Location = New System.Drawing.Point(16, 184)
        Me.pnlEditor.Name = "pnlEditor"
        Me.pnlEditor.Size = New System.Drawing.Size(848, 256)
        Me.pnlEditor.TabIndex = 4
        '
        'pnlFontSize
        '
        Me.pnlFontSize.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlFontSize.Controls.Add(Me.dmsCboFontSize)
        Me.pnlFontSize.Location = New System.Drawing.Point(416, 216)
        Me.pnlFontSize.Name = "pnlFontSize"
        Me.pnlFontSize.Size = New System.Drawing.Size(164, 28)
        Me.pnlFontSize.TabIndex = 35
        '
        'dmsCboFontSize
        '
        Me.dmsCboFontSize.Amc = 0
        Me.dmsCboFontSize.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsCboFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFontSize.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboFontSize.Items.AddRange(New Object() {"0.7", "0.8", "0.9", "1.0", "1.2", "1.4"})
        Me.dmsCboFontSize.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboFontSize.Name = "dmsCboFontSize"
        Me.dmsCboFontSize.RecordName = Nothing
        Me.dmsCboFontSize.Size = New System.Drawing.Size(160, 23)
        Me.dmsCboFontSize.Svmc = 0
        Me.dmsCboFontSize.TabIndex = 10
        Me.dmsCboFontSize.Vmc = 0
        '
        'pnlFontColour
        '
        Me.pnlFontColour.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlFontColour.Controls.Add(Me.dmsCboFontColour)
        Me.pnlFontColour.Location = New System.Drawing.Point(416, 184)
        Me.pnlFontColour.Name = "pnlFontColour"
        Me.pnlFontColour.Size = New System.Drawing.Size(164, 28)
        Me.pnlFontColour.TabIndex = 34
        '
        'dmsCboFontColour
        '
        Me.dmsCboFontColour.Amc = 0
        Me.dmsCboFontColour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFontColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFontColour.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboFontColour.Items.AddRange(New Object() {"Black", "Blue", "Dark Blue", "Red", "Green", "Orange", "Yellow"})
        Me.dmsCboFontColour.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboFontColour.Name = "dmsCboFontColour"
        Me.dmsCboFontColour.RecordName = Nothing
        Me.dmsCboFontColour.Size = New System.Drawing.Size(160, 23)
        Me.dmsCboFontColour.Svmc = 0
        Me.dmsCboFontColour.TabIndex = 9
        Me.dmsCboFontColour.Vmc = 0
        '
        'pnlFontName
        '
        Me.pnlFontName.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlFontName.Controls.Add(Me.dmsCboFont)
        Me.pnlFontName.Location = New System.Drawing.Point(112, 184)
        Me.pnlFontName.Name = "pnlFontName"
        Me.pnlFontName.Size = New System.Drawing.Size(212, 28)
        Me.pnlFontName.TabIndex = 33
        '
        'dmsCboFont
        '
        Me.dmsCboFont.Amc = 0
        Me.dmsCboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFont.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboFont.Items.AddRange(New Object() {"Arial", "Tahoma", "Verdana", "Helvetica"})
        Me.dmsCboFont.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboFont.Name = "dmsCboFont"
        Me.dmsCboFont.RecordName = Nothing
        Me.dmsCboFont.Size = New System.Drawing.Size(208, 23)
        Me.dmsCboFont.Svmc = 0
        Me.dmsCboFont.TabIndex = 8
        Me.dmsCboFont.Vmc = 0
        '
        'pnlSection
        '
        Me.pnlSection.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlSection.Controls.Add(Me.dmsCboSection)
        Me.pnlSection.Location = New System.Drawing.Point(112, 8)
        Me.pnlSection.Name = "pnlSection"
        Me.pnlSection.Size = New System.Drawing.Size(292, 28)
        Me.pnlSection.TabIndex = 32
        '
        'dmsCboSection
        '
        Me.dmsCboSection.Amc = 0
        Me.dmsCboSection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboSection.ForeColor = System.Drawing.Color.Empty
        Me.dmsCboSection.Items.AddRange(New Object() {"Header", "Body", "Footer"})
        Me.dmsCboSection.Location = New System.Drawing.Point(2, 2)
        Me.dmsCboSection.Name = "dmsCboSection"
        Me.dmsCboSection.RecordName = Nothing
        Me.dmsCboSection.Size = New System.Drawing.Size(288, 24)
        Me.dmsCboSection.Svmc = 0
        Me.dmsCboSection.TabIndex = 5
        Me.dmsCboSection.Vmc = 0
        '
        'pnlText
        '
        Me.pnlText.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlText.Controls.Add(Me.txtText)
        Me.pnlText.Location = New System.Drawing.Point(112, 48)
        Me.pnlText.Name = "pnlText"
        Me.pnlText.Size = New System.Drawing.Size(296, 128)
        Me.pnlText.TabIndex = 31
        '
        'txtText
        '
        Me.txtText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtText.Location = New System.Drawing.Point(2, 2)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(292, 124)
        Me.txtText.TabIndex = 6
        Me.txtText.Text = ""
        '
        'pnlFields
        '
        Me.pnlFields.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlFields.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFields.Controls.Add(Me.pnlFieldsInner)
        Me.pnlFields.Location = New System.Drawing.Point(416, 32)
        Me.pnlFields.Name = "pnlFields"
        Me.pnlFields.Size = New System.Drawing.Size(418, 146)
        Me.pnlFields.TabIndex = 30
        '
        'pnlFieldsInner
        '
        Me.pnlFieldsInner.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlFieldsInner.BackColor = System.Drawing.Color.White
        Me.pnlFieldsInner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFieldsInner.Controls.Add(Me.lvwFields)
        Me.pnlFieldsInner.Location = New System.Drawing.Point(2, 2)
        Me.pnlFieldsInner.Name = "pnlFieldsInner"
        Me.pnlFieldsInner.Size = New System.Drawing.Size(412, 140)
        Me.pnlFieldsInner.TabIndex = 8
        '
        'lvwFields
        '
        Me.lvwFields.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lvwFields.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwFields.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwFields.FullRowSelect = True
        ListViewItem1.Tag = "&&customertitle&&"
        ListViewItem2.Tag = "&&customerforename&&"
        ListViewItem3.Tag = "&&customersurname&&"
        ListViewItem4.Tag = "&&vehiclemake&&"
        ListViewItem5.Tag = "&&vehiclemodel&&"
        ListViewItem6.Tag = "&&vehiclereg&&"
        ListViewItem7.Tag = "&&registrationdate&&"
        ListViewItem8.Tag = "&&companyname&&"
        ListViewItem9.Tag = "&&branchname&&"
        ListViewItem10.Tag = "&&staffname&&"
        ListViewItem11.Tag = "&&staffemail&&"
        ListViewItem12.Tag = "&&online&&"
        Me.lvwFields.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12})
        Me.lvwFields.Location = New System.Drawing.Point(8, 8)
        Me.lvwFields.MultiSelect = False
        Me.lvwFields.Name = "lvwFields"
        Me.lvwFields.Size = New System.Drawing.Size(398, 128)
        Me.lvwFields.SmallImageList = Me.ilNav
        Me.lvwFields.TabIndex = 7
        Me.lvwFields.View = System.Windows.Forms.View.List
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Navigator Fields (double-click to insert)"
        Me.ColumnHeader1.Width = 255
        '
        'ilNav
        '
        Me.ilNav.ImageSize = New System.Drawing.Size(16, 16)
        Me.ilNav.ImageStream = CType(resources.GetObject("ilNav.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilNav.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Empty
        Me.Label14.Location = New System.Drawing.Point(536, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 16)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "[Double-Click to insert]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Empty
        Me.Label13.Location = New System.Drawing.Point(416, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Navigator Fields"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(328, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Font Colour"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmsChkFontBold
        '
        Me.dmsChkFontBold.Amc = 0
        Me.dmsChkFontBold.enabled = True
        Me.dmsChkFontBold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsChkFontBold.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkFontBold.ForeColor = System.Drawing.Color.Empty
        Me.dmsChkFontBold.Location = New System.Drawing.Point(112, 216)
        Me.dmsChkFontBold.Name = "dmsChkFontBold"
        Me.dmsChkFontBold.RecordName = Nothing
        Me.dmsChkFontBold.Size = New System.Drawing.Size(128, 24)
        Me.dmsChkFontBold.Svmc = 0
        Me.dmsChkFontBold.TabIndex = 11
        Me.dmsChkFontBold.Text = "Font-Weight Bold"
        Me.dmsChkFontBold.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkFontBold.Vmc = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(312, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Font Size (em)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(24, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Font Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(48, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Text"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(40, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Section"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTopTitle
        '
        Me.pnlTopTitle.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlTopTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlTopTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTopTitle.Controls.Add(Me.Label11)
        Me.pnlTopTitle.Location = New System.Drawing.Point(16, 8)
        Me.pnlTopTitle.Name = "pnlTopTitle"
        Me.pnlTopTitle.Size = New System.Drawing.Size(848, 32)
        Me.pnlTopTitle.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(352, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Choose aftersales topic:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSectionTitle
        '
        Me.pnlSectionTitle.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlSectionTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlSectionTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSectionTitle.Controls.Add(Me.Label12)
        Me.pnlSectionTitle.Location = New System.Drawing.Point(16, 152)
        Me.pnlSectionTitle.Name = "pnlSectionTitle"
        Me.pnlSectionTitle.Size = New System.Drawing.Size(848, 32)
        Me.pnlSectionTitle.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(352, 16)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Edit message sections:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPreviewTitle
        '
        Me.pnlPreviewTitle.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlPreviewTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlPreviewTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPreviewTitle.Controls.Add(Me.btnRefresh)
        Me.pnlPreviewTitle.Controls.Add(Me.lblPreviewTitle)
        Me.pnlPreviewTitle.Location = New System.Drawing.Point(16, 456)
        Me.pnlPreviewTitle.Name = "pnlPreviewTitle"
        Me.pnlPreviewTitle.Size = New System.Drawing.Size(848, 32)
        Me.pnlPreviewTitle.TabIndex = 7
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnRefresh.BackColor = System.Drawing.Color.DarkBlue
        Me.btnRefresh.BackgroundImage = CType(resources.GetObject("btnRefresh.BackgroundImage"), System.Drawing.Image)
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Location = New System.Drawing.Point(806, -2)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(34, 34)
        Me.btnRefresh.TabIndex = 4
        '
        'lblPreviewTitle
        '
        Me.lblPreviewTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPreviewTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreviewTitle.ForeColor = System.Drawing.Color.White
        Me.lblPreviewTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblPreviewTitle.Name = "lblPreviewTitle"
        Me.lblPreviewTitle.Size = New System.Drawing.Size(352, 16)
        Me.lblPreviewTitle.TabIndex = 3
        Me.lblPreviewTitle.Text = "HTML Email Preview"
        Me.lblPreviewTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmJangoMailTemplateEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(880, 786)
        Me.Controls.Add(Me.pnlPreviewTitle)
        Me.Controls.Add(Me.pnlSectionTitle)
        Me.Controls.Add(Me.pnlTopTitle)
        Me.Controls.Add(Me.pnlEditor)
        Me.Controls.Add(Me.pnlPreview)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmJangoMailTemplateEdit"
        Me.Text = "Email Template Edit"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.pnlPreview, 0)
        Me.Controls.SetChildIndex(Me.pnlEditor, 0)
        Me.Controls.SetChildIndex(Me.pnlTopTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlSectionTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlPreviewTitle, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlLogoAlign.ResumeLayout(False)
        Me.pnlTemplateType.ResumeLayout(False)
        Me.pnlLogoFileContainer.ResumeLayout(False)
        Me.pnlLogoFile.ResumeLayout(False)
        Me.pnlSubjectContainer.ResumeLayout(False)
        Me.pnlSubject.ResumeLayout(False)
        Me.pnlJMIDContainer.ResumeLayout(False)
        Me.pnlJmID.ResumeLayout(False)
        Me.pnlEditor.ResumeLayout(False)
        Me.pnlFontSize.ResumeLayout(False)
        Me.pnlFontColour.ResumeLayout(False)
        Me.pnlFontName.ResumeLayout(False)
        Me.pnlSection.ResumeLayout(False)
        Me.pnlText.ResumeLayout(False)
        Me.pnlFields.ResumeLayout(False)
        Me.pnlFieldsInner.ResumeLayout(False)
        Me.pnlTopTitle.ResumeLayout(False)
        Me.pnlSectionTitle.ResumeLayout(False)
        Me.pnlPreviewTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
