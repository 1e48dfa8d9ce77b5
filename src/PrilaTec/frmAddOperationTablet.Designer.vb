<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAddOperationTablet
    Inherits TalvoTia.frmDmsBaseTouch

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
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabJobDescription = New DevExpress.XtraTab.XtraTabPage()
        Me.txtAuthorised = New DorleVo.DmsCheckBoxTablet()
        Me.chkMenuPVat = New DorleVo.DmsCheckBoxTablet()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJobDescription = New DorleVo.DmsTextBoxMultilineTablet()
        Me.btnAddJobDesc = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLabourRate = New DorleVo.DmsTextBoxTablet()
        Me.txtTimeAllowed = New DorleVo.DmsTextBoxTablet()
        Me.txtJobTime = New DorleVo.DmsTextBoxTablet()
        Me.txtMenuPrice = New DorleVo.DmsTextBoxTablet()
        Me.txtSkill = New DorleVo.DmsLookupTablet()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabWarrantyNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCancel1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddWarrantyNote = New DevExpress.XtraEditors.SimpleButton()
        Me.txtWarrantyNotes = New DorleVo.DmsTextBoxMultilineTablet()
        Me.DmsTextBox2 = New DorleVo.DmsTextBoxMultilineTablet()
        Me.tabCustomerNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCancel2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddCustomerNote = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCustomerNotes = New DorleVo.DmsTextBoxMultilineTablet()
        Me.DmsTextBoxMultilineTablet3 = New DorleVo.DmsTextBoxMultilineTablet()
        Me.tabSubContract = New DevExpress.XtraTab.XtraTabPage()
        Me.txtSubContractSupplier = New DorleVo.DmsAccountListTablet()
        Me.btnCancel3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddSubContract = New DevExpress.XtraEditors.SimpleButton()
        Me.txtVatCode = New DorleVo.DmsLookupTablet()
        Me.txtSubContractCost = New DorleVo.DmsTextBoxTablet()
        Me.txtSubContractCharge = New DorleVo.DmsTextBoxTablet()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubcontractDesc = New DorleVo.DmsTextBoxMultilineTablet()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.tabJobCode = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel4 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJobPage = New DorleVo.DmsLookupTablet()
        Me.tblJobList = New DorleVo.DmsTableTabletTablet()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.tabJobCardNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCancel5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddJobCardNote = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTechsNotes = New DorleVo.DmsTextBoxMultilineTablet()
        Me.DmsTextBox4 = New DorleVo.DmsTextBoxMultilineTablet()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabJobDescription.SuspendLayout()
        Me.tabWarrantyNotes.SuspendLayout()
        Me.tabCustomerNotes.SuspendLayout()
        Me.tabSubContract.SuspendLayout()
        Me.tabJobCode.SuspendLayout()
        Me.tabJobCardNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Appearance.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabJobDescription
        Me.TabControl1.Size = New System.Drawing.Size(984, 637)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabJobDescription, Me.tabWarrantyNotes, Me.tabCustomerNotes, Me.tabSubContract, Me.tabJobCode, Me.tabJobCardNotes})
        '
        'tabJobDescription
        '
        Me.tabJobDescription.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabJobDescription.Appearance.Header.Options.UseFont = True
        Me.tabJobDescription.Controls.Add(Me.txtAuthorised)
        Me.tabJobDescription.Controls.Add(Me.chkMenuPVat)
        Me.tabJobDescription.Controls.Add(Me.btnCancel)
        Me.tabJobDescription.Controls.Add(Me.txtJobDescription)
        Me.tabJobDescription.Controls.Add(Me.btnAddJobDesc)
        Me.tabJobDescription.Controls.Add(Me.txtLabourRate)
        Me.tabJobDescription.Controls.Add(Me.txtTimeAllowed)
        Me.tabJobDescription.Controls.Add(Me.txtJobTime)
        Me.tabJobDescription.Controls.Add(Me.txtMenuPrice)
        Me.tabJobDescription.Controls.Add(Me.txtSkill)
        Me.tabJobDescription.Controls.Add(Me.LabelControl8)
        Me.tabJobDescription.Controls.Add(Me.LabelControl7)
        Me.tabJobDescription.Controls.Add(Me.LabelControl4)
        Me.tabJobDescription.Controls.Add(Me.LabelControl3)
        Me.tabJobDescription.Controls.Add(Me.LabelControl2)
        Me.tabJobDescription.Controls.Add(Me.LabelControl1)
        Me.tabJobDescription.Name = "tabJobDescription"
        Me.tabJobDescription.Size = New System.Drawing.Size(978, 591)
        Me.tabJobDescription.Text = "Job by Description"
        '
        'txtAuthorised
        '
        Me.txtAuthorised.Amc = 55
        Me.txtAuthorised.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtAuthorised.Appearance.Options.UseBackColor = True
        Me.txtAuthorised.Caption = "Authorised"
        Me.txtAuthorised.Checked = False
        Me.txtAuthorised.CheckState = False
        Me.txtAuthorised.DmsDataControl = Nothing
        Me.txtAuthorised.Location = New System.Drawing.Point(45, 437)
        Me.txtAuthorised.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.txtAuthorised.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAuthorised.LookAndFeel.UseDefaultLookAndFeel = True
        Me.txtAuthorised.Name = "txtAuthorised"
        Me.txtAuthorised.RecordName = "JobCard"
        Me.txtAuthorised.Size = New System.Drawing.Size(296, 46)
        Me.txtAuthorised.Svmc = 0
        Me.txtAuthorised.TabIndex = 325
        Me.txtAuthorised.Vmc = 0
        '
        'chkMenuPVat
        '
        Me.chkMenuPVat.Amc = 1
        Me.chkMenuPVat.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkMenuPVat.Appearance.Options.UseBackColor = True
        Me.chkMenuPVat.Caption = "Menu Price - VAT Free"
        Me.chkMenuPVat.Checked = False
        Me.chkMenuPVat.CheckState = False
        Me.chkMenuPVat.DmsDataControl = Nothing
        Me.chkMenuPVat.Location = New System.Drawing.Point(45, 381)
        Me.chkMenuPVat.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.chkMenuPVat.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkMenuPVat.LookAndFeel.UseDefaultLookAndFeel = True
        Me.chkMenuPVat.Name = "chkMenuPVat"
        Me.chkMenuPVat.RecordName = "vatfreemenu"
        Me.chkMenuPVat.Size = New System.Drawing.Size(296, 46)
        Me.chkMenuPVat.Svmc = 0
        Me.chkMenuPVat.TabIndex = 324
        Me.chkMenuPVat.Vmc = 0
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Location = New System.Drawing.Point(709, 513)
        Me.btnCancel.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(194, 38)
        Me.btnCancel.TabIndex = 323
        Me.btnCancel.Text = "Cancel"
        '
        'txtJobDescription
        '
        Me.txtJobDescription.Amc = 8
        Me.txtJobDescription.BackColor = System.Drawing.Color.Transparent
        Me.txtJobDescription.DmsDataControl = Nothing
        Me.txtJobDescription.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobDescription.IsSage = False
        Me.txtJobDescription.Location = New System.Drawing.Point(234, 34)
        Me.txtJobDescription.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtJobDescription.MultiLine = False
        Me.txtJobDescription.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtJobDescription.Name = "txtJobDescription"
        Me.txtJobDescription.RecordName = "JobCard"
        Me.txtJobDescription.SelectionStart = 0
        Me.txtJobDescription.Size = New System.Drawing.Size(669, 159)
        Me.txtJobDescription.Svmc = 1
        Me.txtJobDescription.TabIndex = 322
        Me.txtJobDescription.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.txtJobDescription.Vmc = 1
        '
        'btnAddJobDesc
        '
        Me.btnAddJobDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddJobDesc.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddJobDesc.Appearance.Options.UseFont = True
        Me.btnAddJobDesc.Appearance.Options.UseForeColor = True
        Me.btnAddJobDesc.Location = New System.Drawing.Point(482, 513)
        Me.btnAddJobDesc.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnAddJobDesc.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddJobDesc.Name = "btnAddJobDesc"
        Me.btnAddJobDesc.Size = New System.Drawing.Size(194, 38)
        Me.btnAddJobDesc.TabIndex = 321
        Me.btnAddJobDesc.Text = "Add"
        '
        'txtLabourRate
        '
        Me.txtLabourRate.Amc = 193
        Me.txtLabourRate.BackColor = System.Drawing.Color.Transparent
        Me.txtLabourRate.DmsDataControl = Nothing
        Me.txtLabourRate.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtLabourRate.Location = New System.Drawing.Point(775, 326)
        Me.txtLabourRate.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtLabourRate.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtLabourRate.Name = "txtLabourRate"
        Me.txtLabourRate.RecordName = "JobCard"
        Me.txtLabourRate.SelectionStart = 0
        Me.txtLabourRate.Size = New System.Drawing.Size(128, 46)
        Me.txtLabourRate.Svmc = 0
        Me.txtLabourRate.TabIndex = 318
        Me.txtLabourRate.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtLabourRate.Vmc = 0
        '
        'txtTimeAllowed
        '
        Me.txtTimeAllowed.Amc = 188
        Me.txtTimeAllowed.BackColor = System.Drawing.Color.Transparent
        Me.txtTimeAllowed.DmsDataControl = Nothing
        Me.txtTimeAllowed.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtTimeAllowed.Location = New System.Drawing.Point(775, 256)
        Me.txtTimeAllowed.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtTimeAllowed.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtTimeAllowed.Name = "txtTimeAllowed"
        Me.txtTimeAllowed.RecordName = "JobCard"
        Me.txtTimeAllowed.SelectionStart = 0
        Me.txtTimeAllowed.Size = New System.Drawing.Size(128, 44)
        Me.txtTimeAllowed.Svmc = 0
        Me.txtTimeAllowed.TabIndex = 317
        Me.txtTimeAllowed.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtTimeAllowed.Vmc = 0
        '
        'txtJobTime
        '
        Me.txtJobTime.Amc = 9
        Me.txtJobTime.BackColor = System.Drawing.Color.Transparent
        Me.txtJobTime.DmsDataControl = Nothing
        Me.txtJobTime.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtJobTime.Location = New System.Drawing.Point(234, 267)
        Me.txtJobTime.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtJobTime.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtJobTime.Name = "txtJobTime"
        Me.txtJobTime.RecordName = "JobCard"
        Me.txtJobTime.SelectionStart = 0
        Me.txtJobTime.Size = New System.Drawing.Size(124, 45)
        Me.txtJobTime.Svmc = 0
        Me.txtJobTime.TabIndex = 314
        Me.txtJobTime.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtJobTime.Vmc = 0
        '
        'txtMenuPrice
        '
        Me.txtMenuPrice.Amc = 10
        Me.txtMenuPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtMenuPrice.DmsDataControl = Nothing
        Me.txtMenuPrice.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtMenuPrice.Location = New System.Drawing.Point(234, 326)
        Me.txtMenuPrice.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtMenuPrice.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtMenuPrice.Name = "txtMenuPrice"
        Me.txtMenuPrice.RecordName = "JobCard"
        Me.txtMenuPrice.SelectionStart = 0
        Me.txtMenuPrice.Size = New System.Drawing.Size(124, 40)
        Me.txtMenuPrice.Svmc = 0
        Me.txtMenuPrice.TabIndex = 313
        Me.txtMenuPrice.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtMenuPrice.Vmc = 0
        '
        'txtSkill
        '
        Me.txtSkill.AllowCreate = False
        Me.txtSkill.Amc = 27
        Me.txtSkill.DefaultValue = "EX"
        Me.txtSkill.Description = Nothing
        Me.txtSkill.DmsDataControl = Nothing
        Me.txtSkill.DmsRecordName = "JobCard"
        Me.txtSkill.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtSkill.Location = New System.Drawing.Point(234, 211)
        Me.txtSkill.LookupAmc = "1"
        Me.txtSkill.LookupFileName = "PROFILE.TABLES"
        Me.txtSkill.LookupItemName = "JOB.TYPES"
        Me.txtSkill.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtSkill.Name = "txtSkill"
        Me.txtSkill.Size = New System.Drawing.Size(223, 42)
        Me.txtSkill.Svmc = 0
        Me.txtSkill.TabIndex = 312
        Me.txtSkill.Value = Nothing
        Me.txtSkill.Vmc = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(503, 326)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(190, 31)
        Me.LabelControl8.TabIndex = 311
        Me.LabelControl8.Text = "Special Labour Rate"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(503, 238)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(233, 62)
        Me.LabelControl7.TabIndex = 310
        Me.LabelControl7.Text = "Time (Allowed to Tech) if different"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(45, 327)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 31)
        Me.LabelControl4.TabIndex = 307
        Me.LabelControl4.Text = "Menu Price"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(45, 270)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(146, 31)
        Me.LabelControl3.TabIndex = 306
        Me.LabelControl3.Text = "Time (Invoiced)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(45, 217)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 31)
        Me.LabelControl2.TabIndex = 305
        Me.LabelControl2.Text = "Skill Required"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(45, 50)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 31)
        Me.LabelControl1.TabIndex = 293
        Me.LabelControl1.Text = "Description"
        '
        'tabWarrantyNotes
        '
        Me.tabWarrantyNotes.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabWarrantyNotes.Appearance.Header.Options.UseFont = True
        Me.tabWarrantyNotes.Controls.Add(Me.btnCancel1)
        Me.tabWarrantyNotes.Controls.Add(Me.LabelControl9)
        Me.tabWarrantyNotes.Controls.Add(Me.btnAddWarrantyNote)
        Me.tabWarrantyNotes.Controls.Add(Me.txtWarrantyNotes)
        Me.tabWarrantyNotes.Controls.Add(Me.DmsTextBox2)
        Me.tabWarrantyNotes.Name = "tabWarrantyNotes"
        Me.tabWarrantyNotes.Size = New System.Drawing.Size(978, 591)
        Me.tabWarrantyNotes.Text = "Warranty Notes"
        '
        'btnCancel1
        '
        Me.btnCancel1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel1.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel1.Appearance.Options.UseFont = True
        Me.btnCancel1.Appearance.Options.UseForeColor = True
        Me.btnCancel1.Location = New System.Drawing.Point(737, 498)
        Me.btnCancel1.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel1.Name = "btnCancel1"
        Me.btnCancel1.Size = New System.Drawing.Size(148, 38)
        Me.btnCancel1.TabIndex = 324
        Me.btnCancel1.Text = "Cancel"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(55, 358)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(103, 31)
        Me.LabelControl9.TabIndex = 323
        Me.LabelControl9.Text = "New Note:"
        '
        'btnAddWarrantyNote
        '
        Me.btnAddWarrantyNote.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddWarrantyNote.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddWarrantyNote.Appearance.Options.UseFont = True
        Me.btnAddWarrantyNote.Appearance.Options.UseForeColor = True
        Me.btnAddWarrantyNote.Location = New System.Drawing.Point(737, 428)
        Me.btnAddWarrantyNote.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnAddWarrantyNote.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddWarrantyNote.Name = "btnAddWarrantyNote"
        Me.btnAddWarrantyNote.Size = New System.Drawing.Size(148, 38)
        Me.btnAddWarrantyNote.TabIndex = 322
        Me.btnAddWarrantyNote.Text = "Add"
        '
        'txtWarrantyNotes
        '
        Me.txtWarrantyNotes.Amc = 4
        Me.txtWarrantyNotes.BackColor = System.Drawing.Color.Transparent
        Me.txtWarrantyNotes.DmsDataControl = Nothing
        Me.txtWarrantyNotes.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyNotes.IsSage = False
        Me.txtWarrantyNotes.Location = New System.Drawing.Point(55, 409)
        Me.txtWarrantyNotes.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtWarrantyNotes.MultiLine = False
        Me.txtWarrantyNotes.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtWarrantyNotes.Name = "txtWarrantyNotes"
        Me.txtWarrantyNotes.RecordName = "tmpData"
        Me.txtWarrantyNotes.SelectionStart = 0
        Me.txtWarrantyNotes.Size = New System.Drawing.Size(612, 145)
        Me.txtWarrantyNotes.Svmc = 0
        Me.txtWarrantyNotes.TabIndex = 1
        Me.txtWarrantyNotes.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.txtWarrantyNotes.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(55, 35)
        Me.DmsTextBox2.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.RecordName = "tmpData"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(864, 291)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 0
        Me.DmsTextBox2.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'tabCustomerNotes
        '
        Me.tabCustomerNotes.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabCustomerNotes.Appearance.Header.Options.UseFont = True
        Me.tabCustomerNotes.Controls.Add(Me.btnCancel2)
        Me.tabCustomerNotes.Controls.Add(Me.LabelControl10)
        Me.tabCustomerNotes.Controls.Add(Me.btnAddCustomerNote)
        Me.tabCustomerNotes.Controls.Add(Me.txtCustomerNotes)
        Me.tabCustomerNotes.Controls.Add(Me.DmsTextBoxMultilineTablet3)
        Me.tabCustomerNotes.Name = "tabCustomerNotes"
        Me.tabCustomerNotes.Size = New System.Drawing.Size(978, 591)
        Me.tabCustomerNotes.Text = "Customer Notes"
        '
        'btnCancel2
        '
        Me.btnCancel2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel2.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel2.Appearance.Options.UseFont = True
        Me.btnCancel2.Appearance.Options.UseForeColor = True
        Me.btnCancel2.Location = New System.Drawing.Point(737, 498)
        Me.btnCancel2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel2.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnCancel2.Size = New System.Drawing.Size(148, 38)
        Me.btnCancel2.TabIndex = 328
        Me.btnCancel2.Text = "Cancel"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(55, 358)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(103, 31)
        Me.LabelControl10.TabIndex = 327
        Me.LabelControl10.Text = "New Note:"
        '
        'btnAddCustomerNote
        '
        Me.btnAddCustomerNote.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddCustomerNote.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddCustomerNote.Appearance.Options.UseFont = True
        Me.btnAddCustomerNote.Appearance.Options.UseForeColor = True
        Me.btnAddCustomerNote.Location = New System.Drawing.Point(737, 428)
        Me.btnAddCustomerNote.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnAddCustomerNote.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddCustomerNote.Name = "btnAddCustomerNote"
        Me.btnAddCustomerNote.Size = New System.Drawing.Size(148, 38)
        Me.btnAddCustomerNote.TabIndex = 326
        Me.btnAddCustomerNote.Text = "Add"
        '
        'txtCustomerNotes
        '
        Me.txtCustomerNotes.Amc = 4
        Me.txtCustomerNotes.BackColor = System.Drawing.Color.Transparent
        Me.txtCustomerNotes.DmsDataControl = Nothing
        Me.txtCustomerNotes.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerNotes.IsSage = False
        Me.txtCustomerNotes.Location = New System.Drawing.Point(55, 409)
        Me.txtCustomerNotes.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtCustomerNotes.MultiLine = False
        Me.txtCustomerNotes.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtCustomerNotes.Name = "txtCustomerNotes"
        Me.txtCustomerNotes.RecordName = "tmpData"
        Me.txtCustomerNotes.SelectionStart = 0
        Me.txtCustomerNotes.Size = New System.Drawing.Size(612, 145)
        Me.txtCustomerNotes.Svmc = 0
        Me.txtCustomerNotes.TabIndex = 325
        Me.txtCustomerNotes.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.txtCustomerNotes.Vmc = 0
        '
        'DmsTextBoxMultilineTablet3
        '
        Me.DmsTextBoxMultilineTablet3.Amc = 1
        Me.DmsTextBoxMultilineTablet3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxMultilineTablet3.DmsDataControl = Nothing
        Me.DmsTextBoxMultilineTablet3.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBoxMultilineTablet3.IsSage = False
        Me.DmsTextBoxMultilineTablet3.Location = New System.Drawing.Point(55, 35)
        Me.DmsTextBoxMultilineTablet3.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBoxMultilineTablet3.MultiLine = False
        Me.DmsTextBoxMultilineTablet3.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBoxMultilineTablet3.Name = "DmsTextBoxMultilineTablet3"
        Me.DmsTextBoxMultilineTablet3.RecordName = "tmpData"
        Me.DmsTextBoxMultilineTablet3.SelectionStart = 0
        Me.DmsTextBoxMultilineTablet3.Size = New System.Drawing.Size(864, 291)
        Me.DmsTextBoxMultilineTablet3.Svmc = 0
        Me.DmsTextBoxMultilineTablet3.TabIndex = 324
        Me.DmsTextBoxMultilineTablet3.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.DmsTextBoxMultilineTablet3.Vmc = 0
        '
        'tabSubContract
        '
        Me.tabSubContract.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabSubContract.Appearance.Header.Options.UseFont = True
        Me.tabSubContract.Controls.Add(Me.txtSubContractSupplier)
        Me.tabSubContract.Controls.Add(Me.btnCancel3)
        Me.tabSubContract.Controls.Add(Me.btnAddSubContract)
        Me.tabSubContract.Controls.Add(Me.txtVatCode)
        Me.tabSubContract.Controls.Add(Me.txtSubContractCost)
        Me.tabSubContract.Controls.Add(Me.txtSubContractCharge)
        Me.tabSubContract.Controls.Add(Me.LabelControl15)
        Me.tabSubContract.Controls.Add(Me.LabelControl14)
        Me.tabSubContract.Controls.Add(Me.LabelControl13)
        Me.tabSubContract.Controls.Add(Me.LabelControl12)
        Me.tabSubContract.Controls.Add(Me.txtSubcontractDesc)
        Me.tabSubContract.Controls.Add(Me.LabelControl11)
        Me.tabSubContract.Name = "tabSubContract"
        Me.tabSubContract.Size = New System.Drawing.Size(978, 591)
        Me.tabSubContract.Text = "Sub Contract"
        '
        'txtSubContractSupplier
        '
        Me.txtSubContractSupplier.AllCompanies = False
        Me.txtSubContractSupplier.Amc = 43
        Me.txtSubContractSupplier.DmsDataControl = Nothing
        Me.txtSubContractSupplier.Location = New System.Drawing.Point(216, 228)
        Me.txtSubContractSupplier.Name = "txtSubContractSupplier"
        Me.txtSubContractSupplier.RecordName = "JobCard"
        Me.txtSubContractSupplier.Size = New System.Drawing.Size(430, 40)
        Me.txtSubContractSupplier.Svmc = 0
        Me.txtSubContractSupplier.TabIndex = 334
        Me.txtSubContractSupplier.Type = DorleVo.DmsAccountListTablet.AccountType.Supplier
        Me.txtSubContractSupplier.Vmc = 0
        '
        'btnCancel3
        '
        Me.btnCancel3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel3.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel3.Appearance.Options.UseFont = True
        Me.btnCancel3.Appearance.Options.UseForeColor = True
        Me.btnCancel3.Location = New System.Drawing.Point(726, 511)
        Me.btnCancel3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel3.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel3.Name = "btnCancel3"
        Me.btnCancel3.Size = New System.Drawing.Size(194, 38)
        Me.btnCancel3.TabIndex = 333
        Me.btnCancel3.Text = "Cancel"
        '
        'btnAddSubContract
        '
        Me.btnAddSubContract.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddSubContract.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddSubContract.Appearance.Options.UseFont = True
        Me.btnAddSubContract.Appearance.Options.UseForeColor = True
        Me.btnAddSubContract.Location = New System.Drawing.Point(486, 511)
        Me.btnAddSubContract.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnAddSubContract.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddSubContract.Name = "btnAddSubContract"
        Me.btnAddSubContract.Size = New System.Drawing.Size(194, 38)
        Me.btnAddSubContract.TabIndex = 332
        Me.btnAddSubContract.Text = "Add"
        '
        'txtVatCode
        '
        Me.txtVatCode.AllowCreate = False
        Me.txtVatCode.Amc = 134
        Me.txtVatCode.DefaultValue = "1"
        Me.txtVatCode.Description = Nothing
        Me.txtVatCode.DmsDataControl = Nothing
        Me.txtVatCode.DmsRecordName = "JobCard"
        Me.txtVatCode.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtVatCode.Location = New System.Drawing.Point(217, 343)
        Me.txtVatCode.LookupAmc = "1"
        Me.txtVatCode.LookupFileName = "PROFILE.TABLES"
        Me.txtVatCode.LookupItemName = "VAT.RATES"
        Me.txtVatCode.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtVatCode.Name = "txtVatCode"
        Me.txtVatCode.Size = New System.Drawing.Size(223, 42)
        Me.txtVatCode.Svmc = 1
        Me.txtVatCode.TabIndex = 331
        Me.txtVatCode.Value = Nothing
        Me.txtVatCode.Vmc = 1
        '
        'txtSubContractCost
        '
        Me.txtSubContractCost.Amc = 44
        Me.txtSubContractCost.BackColor = System.Drawing.Color.Transparent
        Me.txtSubContractCost.DmsDataControl = Nothing
        Me.txtSubContractCost.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtSubContractCost.Location = New System.Drawing.Point(217, 283)
        Me.txtSubContractCost.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtSubContractCost.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtSubContractCost.Name = "txtSubContractCost"
        Me.txtSubContractCost.RecordName = "JobCard"
        Me.txtSubContractCost.SelectionStart = 0
        Me.txtSubContractCost.Size = New System.Drawing.Size(124, 45)
        Me.txtSubContractCost.Svmc = 0
        Me.txtSubContractCost.TabIndex = 330
        Me.txtSubContractCost.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtSubContractCost.Vmc = 0
        '
        'txtSubContractCharge
        '
        Me.txtSubContractCharge.Amc = 12
        Me.txtSubContractCharge.BackColor = System.Drawing.Color.Transparent
        Me.txtSubContractCharge.DmsDataControl = Nothing
        Me.txtSubContractCharge.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtSubContractCharge.Location = New System.Drawing.Point(217, 168)
        Me.txtSubContractCharge.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtSubContractCharge.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtSubContractCharge.Name = "txtSubContractCharge"
        Me.txtSubContractCharge.RecordName = "JobCard"
        Me.txtSubContractCharge.SelectionStart = 0
        Me.txtSubContractCharge.Size = New System.Drawing.Size(124, 45)
        Me.txtSubContractCharge.Svmc = 0
        Me.txtSubContractCharge.TabIndex = 329
        Me.txtSubContractCharge.Type = DorleVo.DmsTextBoxTablet.DataType.Number
        Me.txtSubContractCharge.Vmc = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(47, 344)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(40, 31)
        Me.LabelControl15.TabIndex = 328
        Me.LabelControl15.Text = "VAT"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(47, 173)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(70, 31)
        Me.LabelControl14.TabIndex = 327
        Me.LabelControl14.Text = "Charge"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(47, 230)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(79, 31)
        Me.LabelControl13.TabIndex = 326
        Me.LabelControl13.Text = "Supplier"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(47, 287)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(82, 31)
        Me.LabelControl12.TabIndex = 325
        Me.LabelControl12.Text = "Est. Cost"
        '
        'txtSubcontractDesc
        '
        Me.txtSubcontractDesc.Amc = 8
        Me.txtSubcontractDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtSubcontractDesc.DmsDataControl = Nothing
        Me.txtSubcontractDesc.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubcontractDesc.IsSage = False
        Me.txtSubcontractDesc.Location = New System.Drawing.Point(217, 27)
        Me.txtSubcontractDesc.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtSubcontractDesc.MultiLine = False
        Me.txtSubcontractDesc.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSubcontractDesc.Name = "txtSubcontractDesc"
        Me.txtSubcontractDesc.RecordName = "JobCard"
        Me.txtSubcontractDesc.SelectionStart = 0
        Me.txtSubcontractDesc.Size = New System.Drawing.Size(605, 126)
        Me.txtSubcontractDesc.Svmc = 1
        Me.txtSubcontractDesc.TabIndex = 324
        Me.txtSubcontractDesc.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.txtSubcontractDesc.Vmc = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(47, 41)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(109, 31)
        Me.LabelControl11.TabIndex = 323
        Me.LabelControl11.Text = "Description"
        '
        'tabJobCode
        '
        Me.tabJobCode.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabJobCode.Appearance.Header.Options.UseFont = True
        Me.tabJobCode.Controls.Add(Me.btnSelect)
        Me.tabJobCode.Controls.Add(Me.btnCancel4)
        Me.tabJobCode.Controls.Add(Me.txtJobPage)
        Me.tabJobCode.Controls.Add(Me.tblJobList)
        Me.tabJobCode.Controls.Add(Me.LabelControl16)
        Me.tabJobCode.Name = "tabJobCode"
        Me.tabJobCode.Size = New System.Drawing.Size(978, 591)
        Me.tabJobCode.Text = "Job Code"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnSelect.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSelect.Appearance.Options.UseFont = True
        Me.btnSelect.Appearance.Options.UseForeColor = True
        Me.btnSelect.Location = New System.Drawing.Point(531, 39)
        Me.btnSelect.LookAndFeel.SkinMaskColor = System.Drawing.Color.Navy
        Me.btnSelect.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(140, 38)
        Me.btnSelect.TabIndex = 335
        Me.btnSelect.Text = "Select"
        '
        'btnCancel4
        '
        Me.btnCancel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel4.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel4.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel4.Appearance.Options.UseFont = True
        Me.btnCancel4.Appearance.Options.UseForeColor = True
        Me.btnCancel4.Location = New System.Drawing.Point(705, 39)
        Me.btnCancel4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel4.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel4.Name = "btnCancel4"
        Me.btnCancel4.Size = New System.Drawing.Size(140, 38)
        Me.btnCancel4.TabIndex = 334
        Me.btnCancel4.Text = "Cancel"
        '
        'txtJobPage
        '
        Me.txtJobPage.AllowCreate = False
        Me.txtJobPage.Amc = 1
        Me.txtJobPage.DefaultValue = "1"
        Me.txtJobPage.Description = Nothing
        Me.txtJobPage.DmsDataControl = Nothing
        Me.txtJobPage.DmsRecordName = "Temp"
        Me.txtJobPage.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtJobPage.Location = New System.Drawing.Point(146, 37)
        Me.txtJobPage.LookupAmc = "1"
        Me.txtJobPage.LookupFileName = "PROFILE.TABLES"
        Me.txtJobPage.LookupItemName = "JOB.GROUPS"
        Me.txtJobPage.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtJobPage.Name = "txtJobPage"
        Me.txtJobPage.Size = New System.Drawing.Size(294, 42)
        Me.txtJobPage.Svmc = 0
        Me.txtJobPage.TabIndex = 313
        Me.txtJobPage.Value = Nothing
        Me.txtJobPage.Vmc = 0
        '
        'tblJobList
        '
        Me.tblJobList.AllowManualSort = False
        Me.tblJobList.AllowMultiSelect = False
        Me.tblJobList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblJobList.Backcolor = System.Drawing.Color.Empty
        Me.tblJobList.Checked = False
        Me.tblJobList.Cols = 0
        Me.tblJobList.ColumnAutoSize = True
        Me.tblJobList.DmsDataControl = Nothing
        Me.tblJobList.Location = New System.Drawing.Point(24, 105)
        Me.tblJobList.Name = "tblJobList"
        Me.tblJobList.NoRefresh = False
        Me.tblJobList.Size = New System.Drawing.Size(926, 465)
        Me.tblJobList.TabIndex = 295
        Me.tblJobList.TableStyle = DorleVo.DmsTableTabletTablet.Style.Table
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(55, 37)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(49, 31)
        Me.LabelControl16.TabIndex = 294
        Me.LabelControl16.Text = "Page"
        '
        'tabJobCardNotes
        '
        Me.tabJobCardNotes.Appearance.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.tabJobCardNotes.Appearance.Header.Options.UseFont = True
        Me.tabJobCardNotes.Controls.Add(Me.btnCancel5)
        Me.tabJobCardNotes.Controls.Add(Me.LabelControl17)
        Me.tabJobCardNotes.Controls.Add(Me.btnAddJobCardNote)
        Me.tabJobCardNotes.Controls.Add(Me.txtTechsNotes)
        Me.tabJobCardNotes.Controls.Add(Me.DmsTextBox4)
        Me.tabJobCardNotes.Name = "tabJobCardNotes"
        Me.tabJobCardNotes.Size = New System.Drawing.Size(978, 591)
        Me.tabJobCardNotes.Text = "Technicians Note"
        '
        'btnCancel5
        '
        Me.btnCancel5.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel5.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel5.Appearance.Options.UseFont = True
        Me.btnCancel5.Appearance.Options.UseForeColor = True
        Me.btnCancel5.Location = New System.Drawing.Point(737, 498)
        Me.btnCancel5.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel5.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel5.Name = "btnCancel5"
        Me.btnCancel5.Size = New System.Drawing.Size(148, 38)
        Me.btnCancel5.TabIndex = 333
        Me.btnCancel5.Text = "Cancel"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(55, 358)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(103, 31)
        Me.LabelControl17.TabIndex = 332
        Me.LabelControl17.Text = "New Note:"
        '
        'btnAddJobCardNote
        '
        Me.btnAddJobCardNote.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAddJobCardNote.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddJobCardNote.Appearance.Options.UseFont = True
        Me.btnAddJobCardNote.Appearance.Options.UseForeColor = True
        Me.btnAddJobCardNote.Location = New System.Drawing.Point(737, 428)
        Me.btnAddJobCardNote.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnAddJobCardNote.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAddJobCardNote.Name = "btnAddJobCardNote"
        Me.btnAddJobCardNote.Size = New System.Drawing.Size(148, 38)
        Me.btnAddJobCardNote.TabIndex = 331
        Me.btnAddJobCardNote.Text = "Add"
        '
        'txtTechsNotes
        '
        Me.txtTechsNotes.Amc = 4
        Me.txtTechsNotes.BackColor = System.Drawing.Color.Transparent
        Me.txtTechsNotes.DmsDataControl = Nothing
        Me.txtTechsNotes.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechsNotes.IsSage = False
        Me.txtTechsNotes.Location = New System.Drawing.Point(55, 409)
        Me.txtTechsNotes.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtTechsNotes.MultiLine = False
        Me.txtTechsNotes.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtTechsNotes.Name = "txtTechsNotes"
        Me.txtTechsNotes.RecordName = "tmpData"
        Me.txtTechsNotes.SelectionStart = 0
        Me.txtTechsNotes.Size = New System.Drawing.Size(612, 145)
        Me.txtTechsNotes.Svmc = 0
        Me.txtTechsNotes.TabIndex = 330
        Me.txtTechsNotes.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.txtTechsNotes.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(55, 35)
        Me.DmsTextBox4.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.RecordName = "tmpData"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(864, 291)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 329
        Me.DmsTextBox4.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'frmAddOperationTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmAddOperationTablet"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabJobDescription.ResumeLayout(False)
        Me.tabJobDescription.PerformLayout()
        Me.tabWarrantyNotes.ResumeLayout(False)
        Me.tabWarrantyNotes.PerformLayout()
        Me.tabCustomerNotes.ResumeLayout(False)
        Me.tabCustomerNotes.PerformLayout()
        Me.tabSubContract.ResumeLayout(False)
        Me.tabSubContract.PerformLayout()
        Me.tabJobCode.ResumeLayout(False)
        Me.tabJobCode.PerformLayout()
        Me.tabJobCardNotes.ResumeLayout(False)
        Me.tabJobCardNotes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabJobDescription As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWarrantyNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCustomerNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSubContract As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobCode As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobCardNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLabourRate As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtTimeAllowed As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtJobTime As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtMenuPrice As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtSkill As DorleVo.DmsLookupTablet
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddJobDesc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtJobDescription As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents txtWarrantyNotes As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents btnAddWarrantyNote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddCustomerNote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCustomerNotes As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents DmsTextBoxMultilineTablet3 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubcontractDesc As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddSubContract As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtVatCode As DorleVo.DmsLookupTablet
    Friend WithEvents txtSubContractCost As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtSubContractCharge As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtSubContractSupplier As DorleVo.DmsAccountListTablet
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtJobPage As DorleVo.DmsLookupTablet
    Friend WithEvents tblJobList As DorleVo.DmsTableTabletTablet
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddJobCardNote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTechsNotes As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents txtAuthorised As DorleVo.DmsCheckBoxTablet
    Friend WithEvents chkMenuPVat As DorleVo.DmsCheckBoxTablet

End Class
