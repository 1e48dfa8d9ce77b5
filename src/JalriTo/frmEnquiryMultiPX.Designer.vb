Partial Class frmEnquiryMultiPX
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lvwVehicles As System.Windows.Forms.ListView
    Friend WithEvents imgListViewIcons As System.Windows.Forms.ImageList
    Friend WithEvents lblAppraisalNo As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents QualaVelType2 As DorleVo.QualaVelType
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsModel2 As DorleVo.DmsModel
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents btnHpiLookup As DorleVo.DmsButton
    Friend WithEvents btnAppraisal As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents Label999 As DorleVo.DmsLabel
    Friend WithEvents txtVatStatus2 As DorleVo.DmsLookup
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents txtRefurbCost As DorleVo.DmsTextBox
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents txtSiv As DorleVo.DmsTextBox
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents txtCustomerPrice As DorleVo.DmsTextBox
    Friend WithEvents txtUnderWritten As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents lblTotVeh As DorleVo.DmsLabel
    Friend WithEvents lblTotSiv As DorleVo.DmsLabel
    Friend WithEvents lblTotRefurb As DorleVo.DmsLabel
    Friend WithEvents gbPxMain As DorleVo.DmsGroupControl
    Friend WithEvents gbAdd As DorleVo.DmsGroupControl
    Friend WithEvents gbSummary As DorleVo.DmsGroupControl
    Friend WithEvents gbQuickAppr As DorleVo.DmsGroupControl
    Friend WithEvents gbUWNotes As DorleVo.DmsGroupControl
    Friend WithEvents dmsBtnAddInterface As DorleVo.DmsButton
    Friend WithEvents dmsBtnCancelAdd As DorleVo.DmsButton
    Friend WithEvents dmsBtnRemovePx As DorleVo.DmsButton
    Friend WithEvents dmsBtnAddVehicleToList As DorleVo.DmsButton
    Friend WithEvents lblTotSettlement As DorleVo.DmsLabel
    Friend WithEvents lblTotCustPrice As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtBoatName As DorleVo.DmsTextBox
    Friend WithEvents lblBoatName As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label8 As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryMultiPX))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("YT09MEV", Me.VEHICLE_ICON)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AF59MEV", Me.VEHICLE_ICON)
        Me.gbPxMain = New DorleVo.DmsGroupControl()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.txtVatStatus2 = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label999 = New DorleVo.DmsLabel()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.lblAppraisalNo = New DorleVo.DmsLabel()
        Me.btnAppraisal = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.QualaVelType2 = New DorleVo.QualaVelType()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.gbAdd = New DorleVo.DmsGroupControl()
        Me.dmsBtnCancelAdd = New DorleVo.DmsButton()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.btnHpiLookup = New DorleVo.DmsButton()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.DmsModel2 = New DorleVo.DmsModel()
        Me.dmsBtnAddVehicleToList = New DorleVo.DmsButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.dmsBtnAddInterface = New DorleVo.DmsButton()
        Me.lvwVehicles = New System.Windows.Forms.ListView()
        Me.imgListViewIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.dmsBtnRemovePx = New DorleVo.DmsButton()
        Me.gbSummary = New DorleVo.DmsGroupControl()
        Me.lblTotSettlement = New DorleVo.DmsLabel()
        Me.lblTotCustPrice = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.lblTotRefurb = New DorleVo.DmsLabel()
        Me.lblTotSiv = New DorleVo.DmsLabel()
        Me.lblTotVeh = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.gbQuickAppr = New DorleVo.DmsGroupControl()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.txtCustomerPrice = New DorleVo.DmsTextBox()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.txtSiv = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.txtRefurbCost = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.gbUWNotes = New DorleVo.DmsGroupControl()
        Me.txtUnderWritten = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.gbPxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPxMain.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAdd.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gbSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSummary.SuspendLayout()
        CType(Me.gbQuickAppr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbQuickAppr.SuspendLayout()
        CType(Me.gbUWNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUWNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 480)
        Me.StatusBar1.Size = New System.Drawing.Size(48, 0)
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
        Me.imgIcons.Images.SetKeyName(23, "")
        '
        'gbPxMain
        '
        Me.gbPxMain.Controls.Add(Me.dmsTxtBoatName)
        Me.gbPxMain.Controls.Add(Me.Label25)
        Me.gbPxMain.Controls.Add(Me.lblBoatName)
        Me.gbPxMain.Controls.Add(Me.txtVatStatus2)
        Me.gbPxMain.Controls.Add(Me.Label1)
        Me.gbPxMain.Controls.Add(Me.Label999)
        Me.gbPxMain.Controls.Add(Me.DmsModel1)
        Me.gbPxMain.Controls.Add(Me.DmsCheckBox1)
        Me.gbPxMain.Controls.Add(Me.lblAppraisalNo)
        Me.gbPxMain.Controls.Add(Me.btnAppraisal)
        Me.gbPxMain.Controls.Add(Me.DmsTextBox5)
        Me.gbPxMain.Controls.Add(Me.QualaVelType2)
        Me.gbPxMain.Controls.Add(Me.Label27)
        Me.gbPxMain.Location = New System.Drawing.Point(9, 295)
        Me.gbPxMain.Name = "gbPxMain"
        Me.gbPxMain.Size = New System.Drawing.Size(509, 200)
        Me.gbPxMain.TabIndex = 123
        Me.gbPxMain.Text = "Selected PX Vehicle"
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.Amc = 177
        Me.dmsTxtBoatName.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.dmsTxtBoatName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(88, 128)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.RecordName = "Vehicle"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(184, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 129
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType._Text
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(16, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Vehicle Type"
        Me.Label25.TextAlign = "MiddleLeft"
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(16, 128)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 130
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'txtVatStatus2
        '
        Me.txtVatStatus2.AllowCreate = False
        Me.txtVatStatus2.Amc = 7
        Me.txtVatStatus2.DefaultValue = "0"
        Me.txtVatStatus2.Description = New String() {"Margin", "Qualifying"}
        Me.txtVatStatus2.DmsRecordName = "PxDets"
        Me.txtVatStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatStatus2.IsCompany = False
        Me.txtVatStatus2.Location = New System.Drawing.Point(304, 96)
        Me.txtVatStatus2.LookupAmc = "0"
        Me.txtVatStatus2.LookupFileName = "PROFILE.TABLES"
        Me.txtVatStatus2.LookupItemName = Nothing
        Me.txtVatStatus2.Name = "txtVatStatus2"
        Me.txtVatStatus2.Size = New System.Drawing.Size(160, 24)
        Me.txtVatStatus2.Svmc = 0
        Me.txtVatStatus2.TabIndex = 11
        Me.txtVatStatus2.Value = New String() {"0", "1"}
        Me.txtVatStatus2.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Vehicle "
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'Label999
        '
        Me.Label999.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label999.ImageAlign = Nothing
        Me.Label999.Location = New System.Drawing.Point(240, 96)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(50, 13)
        Me.Label999.TabIndex = 111
        Me.Label999.Text = "Vat Status"
        Me.Label999.TextAlign = "MiddleLeft"
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 2
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.Location = New System.Drawing.Point(88, 64)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = False
        Me.DmsModel1.RecordName = "PxDets"
        Me.DmsModel1.Size = New System.Drawing.Size(376, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 9
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = False
        Me.DmsModel1.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 0
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.enabled = False
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(88, 161)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Restart Appraisal (Clear Existing)"
        Me.DmsCheckBox1.RecordName = Nothing
        Me.DmsCheckBox1.Size = New System.Drawing.Size(184, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 12
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'lblAppraisalNo
        '
        Me.lblAppraisalNo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblAppraisalNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAppraisalNo.ImageAlign = Nothing
        Me.lblAppraisalNo.Location = New System.Drawing.Point(350, 141)
        Me.lblAppraisalNo.Name = "lblAppraisalNo"
        Me.lblAppraisalNo.Size = New System.Drawing.Size(0, 13)
        Me.lblAppraisalNo.TabIndex = 122
        Me.lblAppraisalNo.TextAlign = "MiddleRight"
        '
        'btnAppraisal
        '
        Me.btnAppraisal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisal.Appearance.Options.UseFont = True
        Me.btnAppraisal.DefaultButton = False
        Me.btnAppraisal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisal.Location = New System.Drawing.Point(384, 136)
        Me.btnAppraisal.Name = "btnAppraisal"
        Me.btnAppraisal.Size = New System.Drawing.Size(80, 23)
        Me.btnAppraisal.TabIndex = 13
        Me.btnAppraisal.Text = "Full Appraisal"
        Me.btnAppraisal.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(88, 96)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "PxDets"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 10
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox5.Vmc = 0
        '
        'QualaVelType2
        '
        Me.QualaVelType2.Amc = 1
        Me.QualaVelType2.DmsRecordName = "PxDets"
        Me.QualaVelType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType2.Location = New System.Drawing.Point(88, 32)
        Me.QualaVelType2.Name = "QualaVelType2"
        Me.QualaVelType2.Size = New System.Drawing.Size(144, 24)
        Me.QualaVelType2.Svmc = 0
        Me.QualaVelType2.TabIndex = 8
        Me.QualaVelType2.Vmc = 0
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(16, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Reg Date"
        Me.Label27.TextAlign = "MiddleLeft"
        '
        'gbAdd
        '
        Me.gbAdd.Controls.Add(Me.dmsBtnCancelAdd)
        Me.gbAdd.Controls.Add(Me.DmsTextBox18)
        Me.gbAdd.Controls.Add(Me.Label31)
        Me.gbAdd.Controls.Add(Me.btnHpiLookup)
        Me.gbAdd.Controls.Add(Me.Label26)
        Me.gbAdd.Controls.Add(Me.DmsModel2)
        Me.gbAdd.Controls.Add(Me.dmsBtnAddVehicleToList)
        Me.gbAdd.Location = New System.Drawing.Point(9, 182)
        Me.gbAdd.Name = "gbAdd"
        Me.gbAdd.Size = New System.Drawing.Size(509, 104)
        Me.gbAdd.TabIndex = 122
        Me.gbAdd.Text = "Add New PX To List"
        '
        'dmsBtnCancelAdd
        '
        Me.dmsBtnCancelAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnCancelAdd.Appearance.Options.UseFont = True
        Me.dmsBtnCancelAdd.DefaultButton = False
        Me.dmsBtnCancelAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancelAdd.Location = New System.Drawing.Point(401, 32)
        Me.dmsBtnCancelAdd.Name = "dmsBtnCancelAdd"
        Me.dmsBtnCancelAdd.Size = New System.Drawing.Size(79, 24)
        Me.dmsBtnCancelAdd.TabIndex = 6
        Me.dmsBtnCancelAdd.Text = "Cancel"
        Me.dmsBtnCancelAdd.UseVisualStyleBackColor = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 14
        Me.DmsTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(64, 34)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "PxDets"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 3
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Upper
        Me.DmsTextBox18.Vmc = 0
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(16, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "Reg No"
        Me.Label31.TextAlign = "MiddleLeft"
        '
        'btnHpiLookup
        '
        Me.btnHpiLookup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHpiLookup.Appearance.Options.UseFont = True
        Me.btnHpiLookup.DefaultButton = False
        Me.btnHpiLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpiLookup.Location = New System.Drawing.Point(160, 32)
        Me.btnHpiLookup.Name = "btnHpiLookup"
        Me.btnHpiLookup.Size = New System.Drawing.Size(76, 23)
        Me.btnHpiLookup.TabIndex = 4
        Me.btnHpiLookup.Text = "Lookup"
        Me.btnHpiLookup.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(16, 67)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Vehicle "
        Me.Label26.TextAlign = "MiddleLeft"
        '
        'DmsModel2
        '
        Me.DmsModel2.Amc = 17
        Me.DmsModel2.Boat = False
        Me.DmsModel2.Caravan = False
        Me.DmsModel2.Location = New System.Drawing.Point(64, 65)
        Me.DmsModel2.MultiValued = True
        Me.DmsModel2.Name = "DmsModel2"
        Me.DmsModel2.PriceListOnly = False
        Me.DmsModel2.ReadOnly = False
        Me.DmsModel2.RecordName = "PxDets"
        Me.DmsModel2.Size = New System.Drawing.Size(416, 24)
        Me.DmsModel2.Svmc = 0
        Me.DmsModel2.TabIndex = 7
        Me.DmsModel2.VehicleType = Nothing
        Me.DmsModel2.ViewOnly = False
        Me.DmsModel2.Vmc = 0
        '
        'dmsBtnAddVehicleToList
        '
        Me.dmsBtnAddVehicleToList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnAddVehicleToList.Appearance.Options.UseFont = True
        Me.dmsBtnAddVehicleToList.DefaultButton = False
        Me.dmsBtnAddVehicleToList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAddVehicleToList.Location = New System.Drawing.Point(304, 32)
        Me.dmsBtnAddVehicleToList.Name = "dmsBtnAddVehicleToList"
        Me.dmsBtnAddVehicleToList.Size = New System.Drawing.Size(85, 24)
        Me.dmsBtnAddVehicleToList.TabIndex = 5
        Me.dmsBtnAddVehicleToList.Text = "Confirm PX"
        Me.dmsBtnAddVehicleToList.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dmsBtnAddInterface)
        Me.GroupBox1.Controls.Add(Me.lvwVehicles)
        Me.GroupBox1.Controls.Add(Me.dmsBtnRemovePx)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(509, 164)
        Me.GroupBox1.TabIndex = 121
        Me.GroupBox1.Text = "Additional PX Vehicles"
        '
        'dmsBtnAddInterface
        '
        Me.dmsBtnAddInterface.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnAddInterface.Appearance.Options.UseFont = True
        Me.dmsBtnAddInterface.DefaultButton = False
        Me.dmsBtnAddInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAddInterface.Location = New System.Drawing.Point(419, 62)
        Me.dmsBtnAddInterface.Name = "dmsBtnAddInterface"
        Me.dmsBtnAddInterface.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnAddInterface.TabIndex = 1
        Me.dmsBtnAddInterface.Text = "Add"
        Me.dmsBtnAddInterface.UseVisualStyleBackColor = False
        '
        'lvwVehicles
        '
        Me.lvwVehicles.FullRowSelect = True
        Me.lvwVehicles.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2})
        Me.lvwVehicles.LargeImageList = Me.imgIcons
        Me.lvwVehicles.Location = New System.Drawing.Point(11, 28)
        Me.lvwVehicles.MultiSelect = False
        Me.lvwVehicles.Name = "lvwVehicles"
        Me.lvwVehicles.Size = New System.Drawing.Size(392, 128)
        Me.lvwVehicles.SmallImageList = Me.imgListViewIcons
        Me.lvwVehicles.TabIndex = 0
        Me.lvwVehicles.UseCompatibleStateImageBehavior = False
        '
        'imgListViewIcons
        '
        Me.imgListViewIcons.ImageStream = CType(resources.GetObject("imgListViewIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListViewIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListViewIcons.Images.SetKeyName(0, "")
        '
        'dmsBtnRemovePx
        '
        Me.dmsBtnRemovePx.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnRemovePx.Appearance.Options.UseFont = True
        Me.dmsBtnRemovePx.DefaultButton = False
        Me.dmsBtnRemovePx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnRemovePx.Location = New System.Drawing.Point(419, 94)
        Me.dmsBtnRemovePx.Name = "dmsBtnRemovePx"
        Me.dmsBtnRemovePx.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnRemovePx.TabIndex = 2
        Me.dmsBtnRemovePx.Text = "Remove"
        Me.dmsBtnRemovePx.UseVisualStyleBackColor = False
        '
        'gbSummary
        '
        Me.gbSummary.Controls.Add(Me.lblTotSettlement)
        Me.gbSummary.Controls.Add(Me.lblTotCustPrice)
        Me.gbSummary.Controls.Add(Me.Label7)
        Me.gbSummary.Controls.Add(Me.Label8)
        Me.gbSummary.Controls.Add(Me.lblTotRefurb)
        Me.gbSummary.Controls.Add(Me.lblTotSiv)
        Me.gbSummary.Controls.Add(Me.lblTotVeh)
        Me.gbSummary.Controls.Add(Me.Label4)
        Me.gbSummary.Controls.Add(Me.Label3)
        Me.gbSummary.Controls.Add(Me.Label2)
        Me.gbSummary.Location = New System.Drawing.Point(527, 295)
        Me.gbSummary.Name = "gbSummary"
        Me.gbSummary.Size = New System.Drawing.Size(471, 128)
        Me.gbSummary.TabIndex = 131
        Me.gbSummary.Text = "Additional Vehicles Summary"
        '
        'lblTotSettlement
        '
        Me.lblTotSettlement.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTotSettlement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotSettlement.ImageAlign = Nothing
        Me.lblTotSettlement.Location = New System.Drawing.Point(319, 36)
        Me.lblTotSettlement.Name = "lblTotSettlement"
        Me.lblTotSettlement.Size = New System.Drawing.Size(0, 13)
        Me.lblTotSettlement.TabIndex = 129
        Me.lblTotSettlement.TextAlign = "MiddleRight"
        '
        'lblTotCustPrice
        '
        Me.lblTotCustPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTotCustPrice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotCustPrice.ImageAlign = Nothing
        Me.lblTotCustPrice.Location = New System.Drawing.Point(127, 98)
        Me.lblTotCustPrice.Name = "lblTotCustPrice"
        Me.lblTotCustPrice.Size = New System.Drawing.Size(0, 13)
        Me.lblTotCustPrice.TabIndex = 128
        Me.lblTotCustPrice.TextAlign = "MiddleRight"
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(207, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Total Settlement Val"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(23, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Total Cust Price"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'lblTotRefurb
        '
        Me.lblTotRefurb.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTotRefurb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotRefurb.ImageAlign = Nothing
        Me.lblTotRefurb.Location = New System.Drawing.Point(319, 68)
        Me.lblTotRefurb.Name = "lblTotRefurb"
        Me.lblTotRefurb.Size = New System.Drawing.Size(0, 13)
        Me.lblTotRefurb.TabIndex = 125
        Me.lblTotRefurb.TextAlign = "MiddleRight"
        '
        'lblTotSiv
        '
        Me.lblTotSiv.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTotSiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotSiv.ImageAlign = Nothing
        Me.lblTotSiv.Location = New System.Drawing.Point(127, 66)
        Me.lblTotSiv.Name = "lblTotSiv"
        Me.lblTotSiv.Size = New System.Drawing.Size(0, 13)
        Me.lblTotSiv.TabIndex = 124
        Me.lblTotSiv.TextAlign = "MiddleRight"
        '
        'lblTotVeh
        '
        Me.lblTotVeh.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTotVeh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotVeh.ImageAlign = Nothing
        Me.lblTotVeh.Location = New System.Drawing.Point(127, 34)
        Me.lblTotVeh.Name = "lblTotVeh"
        Me.lblTotVeh.Size = New System.Drawing.Size(0, 13)
        Me.lblTotVeh.TabIndex = 123
        Me.lblTotVeh.TextAlign = "MiddleRight"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(207, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Refurb Cost"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(23, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Number of Vehicles"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(23, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Total SIV"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'gbQuickAppr
        '
        Me.gbQuickAppr.Controls.Add(Me.Label29)
        Me.gbQuickAppr.Controls.Add(Me.Label28)
        Me.gbQuickAppr.Controls.Add(Me.txtCustomerPrice)
        Me.gbQuickAppr.Controls.Add(Me.Label30)
        Me.gbQuickAppr.Controls.Add(Me.Label34)
        Me.gbQuickAppr.Controls.Add(Me.DmsTextBox16)
        Me.gbQuickAppr.Controls.Add(Me.txtSiv)
        Me.gbQuickAppr.Controls.Add(Me.DmsTextBox15)
        Me.gbQuickAppr.Controls.Add(Me.Label33)
        Me.gbQuickAppr.Controls.Add(Me.DmsTextBox17)
        Me.gbQuickAppr.Controls.Add(Me.txtRefurbCost)
        Me.gbQuickAppr.Controls.Add(Me.Label32)
        Me.gbQuickAppr.Location = New System.Drawing.Point(527, 9)
        Me.gbQuickAppr.Name = "gbQuickAppr"
        Me.gbQuickAppr.Size = New System.Drawing.Size(471, 137)
        Me.gbQuickAppr.TabIndex = 130
        Me.gbQuickAppr.Text = "Selected PX Vehicle (Quick Appraisal)"
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(167, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "MOT Expiry"
        Me.Label29.TextAlign = "MiddleLeft"
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(23, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Mileage"
        Me.Label28.TextAlign = "MiddleLeft"
        '
        'txtCustomerPrice
        '
        Me.txtCustomerPrice.Amc = 10
        Me.txtCustomerPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtCustomerPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerPrice.IsSage = False
        Me.txtCustomerPrice.Location = New System.Drawing.Point(279, 101)
        Me.txtCustomerPrice.MultiLine = False
        Me.txtCustomerPrice.MultiLineSeperator = "ü"
        Me.txtCustomerPrice.Name = "txtCustomerPrice"
        Me.txtCustomerPrice.Password = False
        Me.txtCustomerPrice.RecordName = "PxDets"
        Me.txtCustomerPrice.SelectionStart = 0
        Me.txtCustomerPrice.Size = New System.Drawing.Size(104, 24)
        Me.txtCustomerPrice.Svmc = 0
        Me.txtCustomerPrice.TabIndex = 19
        Me.txtCustomerPrice.Type = DorleVo.DmsTextBox.DataType._Number
        Me.txtCustomerPrice.Visible = False
        Me.txtCustomerPrice.Vmc = 0
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(23, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 13)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "Colour"
        Me.Label30.TextAlign = "MiddleLeft"
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(167, 101)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 13)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "Customer Price"
        Me.Label34.TextAlign = "MiddleLeft"
        Me.Label34.Visible = False
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 5
        Me.DmsTextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(279, 37)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "PxDets"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 16
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox16.Vmc = 0
        '
        'txtSiv
        '
        Me.txtSiv.Amc = 9
        Me.txtSiv.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiv.IsSage = False
        Me.txtSiv.Location = New System.Drawing.Point(71, 101)
        Me.txtSiv.MultiLine = False
        Me.txtSiv.MultiLineSeperator = "ü"
        Me.txtSiv.Name = "txtSiv"
        Me.txtSiv.Password = False
        Me.txtSiv.RecordName = "PxDets"
        Me.txtSiv.SelectionStart = 0
        Me.txtSiv.Size = New System.Drawing.Size(88, 24)
        Me.txtSiv.Svmc = 0
        Me.txtSiv.TabIndex = 18
        Me.txtSiv.Type = DorleVo.DmsTextBox.DataType._Number
        Me.txtSiv.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 4
        Me.DmsTextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(71, 37)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "PxDets"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 14
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox15.Vmc = 0
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(23, 101)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 106
        Me.Label33.Text = "Value"
        Me.Label33.TextAlign = "MiddleLeft"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 6
        Me.DmsTextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(71, 69)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "PxDets"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 15
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType._Text
        Me.DmsTextBox17.Vmc = 0
        '
        'txtRefurbCost
        '
        Me.txtRefurbCost.Amc = 8
        Me.txtRefurbCost.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtRefurbCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefurbCost.IsSage = False
        Me.txtRefurbCost.Location = New System.Drawing.Point(279, 69)
        Me.txtRefurbCost.MultiLine = False
        Me.txtRefurbCost.MultiLineSeperator = "ü"
        Me.txtRefurbCost.Name = "txtRefurbCost"
        Me.txtRefurbCost.Password = False
        Me.txtRefurbCost.RecordName = "PxDets"
        Me.txtRefurbCost.SelectionStart = 0
        Me.txtRefurbCost.Size = New System.Drawing.Size(104, 24)
        Me.txtRefurbCost.Svmc = 0
        Me.txtRefurbCost.TabIndex = 17
        Me.txtRefurbCost.Type = DorleVo.DmsTextBox.DataType._Number
        Me.txtRefurbCost.Vmc = 0
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(167, 69)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(95, 13)
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "Reconditioning Cost"
        Me.Label32.TextAlign = "MiddleLeft"
        '
        'gbUWNotes
        '
        Me.gbUWNotes.Controls.Add(Me.txtUnderWritten)
        Me.gbUWNotes.Location = New System.Drawing.Point(527, 154)
        Me.gbUWNotes.Name = "gbUWNotes"
        Me.gbUWNotes.Size = New System.Drawing.Size(471, 132)
        Me.gbUWNotes.TabIndex = 129
        Me.gbUWNotes.Text = "Underwritten Notes"
        '
        'txtUnderWritten
        '
        Me.txtUnderWritten.Amc = 15
        Me.txtUnderWritten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUnderWritten.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtUnderWritten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnderWritten.IsSage = False
        Me.txtUnderWritten.Location = New System.Drawing.Point(11, 27)
        Me.txtUnderWritten.MultiLine = True
        Me.txtUnderWritten.MultiLineSeperator = "~"
        Me.txtUnderWritten.Name = "txtUnderWritten"
        Me.txtUnderWritten.Password = False
        Me.txtUnderWritten.RecordName = "PxDets"
        Me.txtUnderWritten.SelectionStart = 0
        Me.txtUnderWritten.Size = New System.Drawing.Size(452, 95)
        Me.txtUnderWritten.Svmc = 0
        Me.txtUnderWritten.TabIndex = 20
        Me.txtUnderWritten.Type = DorleVo.DmsTextBox.DataType._Text
        Me.txtUnderWritten.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(895, 459)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(103, 36)
        Me.btnClose.TabIndex = 132
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmEnquiryMultiPX
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 504)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gbSummary)
        Me.Controls.Add(Me.gbPxMain)
        Me.Controls.Add(Me.gbUWNotes)
        Me.Controls.Add(Me.gbQuickAppr)
        Me.Controls.Add(Me.gbAdd)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquiryMultiPX"
        Me.Text = "Manage Additional Part-Exchange Vehicles"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gbAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.gbQuickAppr, 0)
        Me.Controls.SetChildIndex(Me.gbUWNotes, 0)
        Me.Controls.SetChildIndex(Me.gbPxMain, 0)
        Me.Controls.SetChildIndex(Me.gbSummary, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.gbPxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPxMain.ResumeLayout(False)
        Me.gbPxMain.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAdd.ResumeLayout(False)
        Me.gbAdd.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gbSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSummary.ResumeLayout(False)
        Me.gbSummary.PerformLayout()
        CType(Me.gbQuickAppr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbQuickAppr.ResumeLayout(False)
        Me.gbQuickAppr.PerformLayout()
        CType(Me.gbUWNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUWNotes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
