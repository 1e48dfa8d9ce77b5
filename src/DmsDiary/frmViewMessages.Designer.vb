<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewMessages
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
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnReselect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReselectMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintLetters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDeleteMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendText As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportRostrvm As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btniContactEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btniContactSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnItmDocMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddNote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmailS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SMSTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SettingsBUT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ActivityList1 As ActivityList
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewMessages))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnReselect = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReselectMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintLetters = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeleteMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendText = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportRostrvm = New DevExpress.XtraBars.BarButtonItem()
        Me.btniContactEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.btniContactSend = New DevExpress.XtraBars.BarButtonItem()
        Me.btnItmDocMail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNote = New DevExpress.XtraBars.BarButtonItem()
        Me.EmailS = New DevExpress.XtraBars.BarButtonItem()
        Me.SMSTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.SettingsBUT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ActivityList1 = New ActivityList()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 579)
        Me.StatusBar1.Size = New System.Drawing.Size(799, 24)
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
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable1.Appearance.Options.UseFont = True
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(5, 5)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(780, 440)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.GridStyle
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 95)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(796, 478)
        Me.XtraTabControl1.TabIndex = 6
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DmsTable1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(790, 450)
        Me.XtraTabPage1.Text = "Messages"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ActivityList1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(790, 450)
        Me.XtraTabPage2.Text = "Tasks"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnReselect, Me.btnReselectMailshot, Me.btnFilter, Me.btnPrintLetters, Me.btnCreateTask, Me.btnReport, Me.btnDeleteMailshot, Me.btnClose, Me.btnSendEmail, Me.btnSendText, Me.btnExportRostrvm, Me.btniContactEdit, Me.btniContactSend, Me.btnItmDocMail, Me.btnAddNote, Me.EmailS, Me.SMSTemplate, Me.SettingsBUT, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 24
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(799, 95)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnReselect
        '
        Me.btnReselect.Caption = "New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Message"
        Me.btnReselect.CausesValidation = True
        Me.btnReselect.Id = 0
        Me.btnReselect.ImageOptions.Image = CType(resources.GetObject("btnReselect.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReselect.ImageOptions.LargeImage = CType(resources.GetObject("btnReselect.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReselect.ImageOptions.LargeImageIndex = 12
        Me.btnReselect.Name = "btnReselect"
        ToolTipTitleItem1.Text = "Edit Selection"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "View/Update Selection Criteria for this mailshot"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnReselect.SuperTip = SuperToolTip1
        '
        'btnReselectMailshot
        '
        Me.btnReselectMailshot.Caption = "Inbox"
        Me.btnReselectMailshot.CausesValidation = True
        Me.btnReselectMailshot.Id = 1
        Me.btnReselectMailshot.ImageOptions.Image = CType(resources.GetObject("btnReselectMailshot.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReselectMailshot.ImageOptions.LargeImage = CType(resources.GetObject("btnReselectMailshot.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReselectMailshot.ImageOptions.LargeImageIndex = 10
        Me.btnReselectMailshot.Name = "btnReselectMailshot"
        ToolTipTitleItem2.Text = "Reselect Campaign"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Regenerate Customer list using current selection criteria"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnReselectMailshot.SuperTip = SuperToolTip2
        '
        'btnFilter
        '
        Me.btnFilter.Caption = "Clean Up"
        Me.btnFilter.Id = 2
        Me.btnFilter.ImageOptions.Image = CType(resources.GetObject("btnFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilter.ImageOptions.LargeImage = CType(resources.GetObject("btnFilter.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFilter.ImageOptions.LargeImageIndex = 4
        Me.btnFilter.Name = "btnFilter"
        ToolTipTitleItem3.Text = "Clean Up "
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Clean-Up Customer List using pre-defined filters to remove unwanted data"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnFilter.SuperTip = SuperToolTip3
        '
        'btnPrintLetters
        '
        Me.btnPrintLetters.Caption = "Print Letters"
        Me.btnPrintLetters.Id = 3
        Me.btnPrintLetters.ImageOptions.Image = CType(resources.GetObject("btnPrintLetters.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintLetters.ImageOptions.LargeImage = CType(resources.GetObject("btnPrintLetters.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrintLetters.ImageOptions.LargeImageIndex = 25
        Me.btnPrintLetters.Name = "btnPrintLetters"
        ToolTipTitleItem4.Text = "Print Letters"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Print Letters using Customer List Selected"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrintLetters.SuperTip = SuperToolTip4
        '
        'btnCreateTask
        '
        Me.btnCreateTask.Caption = "Create Task"
        Me.btnCreateTask.Id = 4
        Me.btnCreateTask.ImageOptions.Image = CType(resources.GetObject("btnCreateTask.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateTask.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateTask.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateTask.ImageOptions.LargeImageIndex = 19
        Me.btnCreateTask.Name = "btnCreateTask"
        ToolTipTitleItem5.Text = "Task"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Create Task for Customer Follow Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnCreateTask.SuperTip = SuperToolTip5
        '
        'btnReport
        '
        Me.btnReport.Caption = "Report"
        Me.btnReport.CausesValidation = True
        Me.btnReport.Id = 5
        Me.btnReport.ImageOptions.Image = CType(resources.GetObject("btnReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReport.ImageOptions.LargeImage = CType(resources.GetObject("btnReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReport.ImageOptions.LargeImageIndex = 20
        Me.btnReport.Name = "btnReport"
        ToolTipTitleItem6.Text = "Report"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Generate Report on the selected customers (which can then be printed or exported " &
    "to spreadsheet)"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnReport.SuperTip = SuperToolTip6
        '
        'btnDeleteMailshot
        '
        Me.btnDeleteMailshot.Caption = "Delete Mailshot"
        Me.btnDeleteMailshot.Id = 6
        Me.btnDeleteMailshot.ImageOptions.Image = CType(resources.GetObject("btnDeleteMailshot.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteMailshot.ImageOptions.LargeImage = CType(resources.GetObject("btnDeleteMailshot.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDeleteMailshot.ImageOptions.LargeImageIndex = 21
        Me.btnDeleteMailshot.Name = "btnDeleteMailshot"
        ToolTipTitleItem7.Text = "Delete Campaign"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Delete Campaign"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnDeleteMailshot.SuperTip = SuperToolTip7
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Caption = "Letter Template Editor"
        Me.btnSendEmail.CausesValidation = True
        Me.btnSendEmail.Id = 8
        Me.btnSendEmail.ImageOptions.Image = CType(resources.GetObject("btnSendEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendEmail.ImageOptions.LargeImage = CType(resources.GetObject("btnSendEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendEmail.ImageOptions.LargeImageIndex = 23
        Me.btnSendEmail.Name = "btnSendEmail"
        ToolTipTitleItem8.Text = "Send Email"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Sends an email to everybody on the campaign who has a valid email address."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnSendEmail.SuperTip = SuperToolTip8
        '
        'btnSendText
        '
        Me.btnSendText.Caption = "Send SMS"
        Me.btnSendText.Id = 9
        Me.btnSendText.ImageOptions.Image = CType(resources.GetObject("btnSendText.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendText.ImageOptions.LargeImage = CType(resources.GetObject("btnSendText.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendText.ImageOptions.LargeImageIndex = 24
        Me.btnSendText.Name = "btnSendText"
        '
        'btnExportRostrvm
        '
        Me.btnExportRostrvm.Caption = "Export to Rostrvm"
        Me.btnExportRostrvm.Id = 10
        Me.btnExportRostrvm.ImageOptions.Image = CType(resources.GetObject("btnExportRostrvm.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportRostrvm.ImageOptions.LargeImage = CType(resources.GetObject("btnExportRostrvm.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExportRostrvm.ImageOptions.LargeImageIndex = 20
        Me.btnExportRostrvm.Name = "btnExportRostrvm"
        '
        'btniContactEdit
        '
        Me.btniContactEdit.Caption = "Design"
        Me.btniContactEdit.Id = 11
        Me.btniContactEdit.ImageOptions.Image = CType(resources.GetObject("btniContactEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.btniContactEdit.ImageOptions.LargeImage = CType(resources.GetObject("btniContactEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btniContactEdit.ImageOptions.LargeImageIndex = 13
        Me.btniContactEdit.Name = "btniContactEdit"
        '
        'btniContactSend
        '
        Me.btniContactSend.Caption = "Send Email"
        Me.btniContactSend.Id = 12
        Me.btniContactSend.ImageOptions.Image = CType(resources.GetObject("btniContactSend.ImageOptions.Image"), System.Drawing.Image)
        Me.btniContactSend.ImageOptions.LargeImage = CType(resources.GetObject("btniContactSend.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btniContactSend.ImageOptions.LargeImageIndex = 23
        Me.btniContactSend.Name = "btniContactSend"
        '
        'btnItmDocMail
        '
        Me.btnItmDocMail.Caption = "Select && Process Mailing Wizard"
        Me.btnItmDocMail.Description = "Select and process a template using Navigator MailaDoc"
        Me.btnItmDocMail.Id = 13
        Me.btnItmDocMail.ImageOptions.Image = CType(resources.GetObject("btnItmDocMail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnItmDocMail.ImageOptions.LargeImage = CType(resources.GetObject("btnItmDocMail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnItmDocMail.ImageOptions.LargeImageIndex = 26
        Me.btnItmDocMail.Name = "btnItmDocMail"
        '
        'btnAddNote
        '
        Me.btnAddNote.Caption = "Add Note"
        Me.btnAddNote.Id = 18
        Me.btnAddNote.ImageOptions.Image = CType(resources.GetObject("btnAddNote.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddNote.ImageOptions.LargeImage = CType(resources.GetObject("btnAddNote.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddNote.ImageOptions.LargeImageIndex = 13
        Me.btnAddNote.Name = "btnAddNote"
        '
        'EmailS
        '
        Me.EmailS.Caption = "Email Template Editor"
        Me.EmailS.CausesValidation = True
        Me.EmailS.Id = 19
        Me.EmailS.ImageOptions.Image = CType(resources.GetObject("EmailS.ImageOptions.Image"), System.Drawing.Image)
        Me.EmailS.ImageOptions.LargeImage = CType(resources.GetObject("EmailS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EmailS.ImageOptions.LargeImageIndex = 14
        Me.EmailS.Name = "EmailS"
        '
        'SMSTemplate
        '
        Me.SMSTemplate.Caption = "SMS Template Editor"
        Me.SMSTemplate.CausesValidation = True
        Me.SMSTemplate.Id = 20
        Me.SMSTemplate.ImageOptions.Image = CType(resources.GetObject("SMSTemplate.ImageOptions.Image"), System.Drawing.Image)
        Me.SMSTemplate.ImageOptions.LargeImage = CType(resources.GetObject("SMSTemplate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SMSTemplate.ImageOptions.LargeImageIndex = 20
        Me.SMSTemplate.Name = "SMSTemplate"
        '
        'SettingsBUT
        '
        Me.SettingsBUT.Caption = "Settings"
        Me.SettingsBUT.CausesValidation = True
        Me.SettingsBUT.Id = 21
        Me.SettingsBUT.ImageOptions.Image = CType(resources.GetObject("SettingsBUT.ImageOptions.Image"), System.Drawing.Image)
        Me.SettingsBUT.ImageOptions.LargeImage = CType(resources.GetObject("SettingsBUT.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SettingsBUT.Name = "SettingsBUT"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Sent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Items"
        Me.BarButtonItem1.Id = 22
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Customer"
        Me.BarButtonItem2.Id = 23
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReselect)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReselectMailshot)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Message"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'ActivityList1
        '
        Me.ActivityList1.AllowManualSort = False
        Me.ActivityList1.AllowMultiSelect = False
        Me.ActivityList1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ActivityList1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivityList1.Appearance.Options.UseFont = True
        Me.ActivityList1.Backcolor = System.Drawing.Color.Empty
        Me.ActivityList1.Checked = False
        Me.ActivityList1.Cols = 0
        Me.ActivityList1.ColumnAutoSize = True
        Me.ActivityList1.Date = Nothing
        Me.ActivityList1.DmsDataControl = Nothing
        Me.ActivityList1.Location = New System.Drawing.Point(8, 12)
        Me.ActivityList1.Name = "ActivityList1"
        Me.ActivityList1.NoRefresh = False
        Me.ActivityList1.Size = New System.Drawing.Size(775, 426)
        Me.ActivityList1.staffno = Nothing
        Me.ActivityList1.TabIndex = 0
        Me.ActivityList1.TableStyle = DorleVo.DmsTable.Style.GridStyle
        '
        'frmViewMessages
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(799, 603)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmViewMessages"
        Me.Text = "Messages"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
