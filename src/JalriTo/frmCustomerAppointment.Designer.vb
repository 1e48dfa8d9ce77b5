<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerAppointment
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerAppointment))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSaveClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rPageAppointment = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.txtDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.txtTimeE = New DevExpress.XtraEditors.TimeEdit()
        Me.txtTimeS = New DevExpress.XtraEditors.TimeEdit()
        Me.txtEndTime = New DorleVo.DmsTextBox()
        Me.txtStartTime = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkLocation = New DorleVo.DmsCheckBox()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.txtSubject = New DevExpress.XtraEditors.TextEdit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 335)
        Me.StatusBar1.Size = New System.Drawing.Size(549, 24)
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
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSaveClose, Me.btnDelete})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rPageAppointment})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(554, 116)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Caption = "Save and Close"
        Me.btnSaveClose.Id = 1
        Me.btnSaveClose.ImageOptions.Image = CType(resources.GetObject("btnSaveClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaveClose.ImageOptions.LargeImage = CType(resources.GetObject("btnSaveClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSaveClose.Name = "btnSaveClose"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 2
        Me.btnDelete.ImageOptions.Image = CType(resources.GetObject("btnDelete.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDelete.ImageOptions.LargeImage = CType(resources.GetObject("btnDelete.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDelete.Name = "btnDelete"
        '
        'rPageAppointment
        '
        Me.rPageAppointment.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.rPageAppointment.Name = "rPageAppointment"
        Me.rPageAppointment.Text = "Appointment"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSaveClose)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDelete)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Actions"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Location = New System.Drawing.Point(12, 217)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(535, 131)
        Me.txtDescription.TabIndex = 19
        '
        'txtTimeE
        '
        Me.txtTimeE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeE.EditValue = New Date(2017, 8, 23, 0, 0, 0, 0)
        Me.txtTimeE.Location = New System.Drawing.Point(219, 176)
        Me.txtTimeE.MenuManager = Me.RibbonControl1
        Me.txtTimeE.Name = "txtTimeE"
        Me.txtTimeE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTimeE.Properties.Mask.EditMask = "HH:mm"
        Me.txtTimeE.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.txtTimeE.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeE.TabIndex = 17
        '
        'txtTimeS
        '
        Me.txtTimeS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeS.EditValue = New Date(2017, 8, 23, 0, 0, 0, 0)
        Me.txtTimeS.Location = New System.Drawing.Point(219, 151)
        Me.txtTimeS.MenuManager = Me.RibbonControl1
        Me.txtTimeS.Name = "txtTimeS"
        Me.txtTimeS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTimeS.Properties.Mask.EditMask = "HH:mm"
        Me.txtTimeS.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.txtTimeS.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeS.TabIndex = 13
        '
        'txtEndTime
        '
        Me.txtEndTime.Amc = 5
        Me.txtEndTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEndTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndTime.IsSage = False
        Me.txtEndTime.Location = New System.Drawing.Point(77, 174)
        Me.txtEndTime.MultiLine = False
        Me.txtEndTime.MultiLineSeperator = "ü"
        Me.txtEndTime.Name = "txtEndTime"
        Me.txtEndTime.Password = False
        Me.txtEndTime.RecordName = "Appointment"
        Me.txtEndTime.SelectionStart = 0
        Me.txtEndTime.Size = New System.Drawing.Size(126, 24)
        Me.txtEndTime.Svmc = 0
        Me.txtEndTime.TabIndex = 15
        Me.txtEndTime.Type = DorleVo.DmsTextBox.DataType._DmsTime
        Me.txtEndTime.Vmc = 1
        '
        'txtStartTime
        '
        Me.txtStartTime.Amc = 3
        Me.txtStartTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartTime.IsSage = False
        Me.txtStartTime.Location = New System.Drawing.Point(77, 149)
        Me.txtStartTime.MultiLine = False
        Me.txtStartTime.MultiLineSeperator = "ü"
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.Password = False
        Me.txtStartTime.RecordName = "Appointment"
        Me.txtStartTime.SelectionStart = 0
        Me.txtStartTime.Size = New System.Drawing.Size(126, 24)
        Me.txtStartTime.Svmc = 0
        Me.txtStartTime.TabIndex = 11
        Me.txtStartTime.Type = DorleVo.DmsTextBox.DataType._DmsTime
        Me.txtStartTime.Vmc = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 152)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "Start time:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 177)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "End time:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 124)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Subject:"
        '
        'chkLocation
        '
        Me.chkLocation.Amc = 2
        Me.chkLocation.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkLocation.enabled = True
        Me.chkLocation.FlatStyle = "Flat"
        Me.chkLocation.Location = New System.Drawing.Point(351, 152)
        Me.chkLocation.Name = "chkLocation"
        Me.chkLocation.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLocation.Properties.Appearance.Options.UseFont = True
        Me.chkLocation.Properties.Caption = "Customer visiting Dealership?"
        Me.chkLocation.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkLocation.RecordName = "Appointment"
        Me.chkLocation.Size = New System.Drawing.Size(160, 19)
        Me.chkLocation.Svmc = 0
        Me.chkLocation.TabIndex = 68
        Me.chkLocation.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkLocation.TextImageRelation = Nothing
        Me.chkLocation.UseVisualStyleBackColor = False
        Me.chkLocation.Vmc = 1
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 1
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsRecordName = "Address"
        Me.DmsAddress1.Location = New System.Drawing.Point(255, 217)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = ""
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(297, 144)
        Me.DmsAddress1.TabIndex = 69
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Location = New System.Drawing.Point(77, 122)
        Me.txtSubject.MenuManager = Me.RibbonControl1
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(470, 20)
        Me.txtSubject.TabIndex = 1
        '
        'frmCustomerAppointment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 359)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.DmsAddress1)
        Me.Controls.Add(Me.chkLocation)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtTimeE)
        Me.Controls.Add(Me.txtTimeS)
        Me.Controls.Add(Me.txtEndTime)
        Me.Controls.Add(Me.txtStartTime)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCustomerAppointment"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl4, 0)
        Me.Controls.SetChildIndex(Me.txtStartTime, 0)
        Me.Controls.SetChildIndex(Me.txtEndTime, 0)
        Me.Controls.SetChildIndex(Me.txtTimeS, 0)
        Me.Controls.SetChildIndex(Me.txtTimeE, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.chkLocation, 0)
        Me.Controls.SetChildIndex(Me.DmsAddress1, 0)
        Me.Controls.SetChildIndex(Me.txtSubject, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnSaveClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rPageAppointment As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtTimeE As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtTimeS As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtEndTime As DorleVo.DmsTextBox
    Friend WithEvents txtStartTime As DorleVo.DmsTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLocation As DorleVo.DmsCheckBox
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents txtSubject As DevExpress.XtraEditors.TextEdit
End Class
