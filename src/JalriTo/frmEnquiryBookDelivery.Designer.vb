<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryBookDelivery
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryBookDelivery))
        Me.BookDelivery = New DorleVo.DmsButton()
        Me.PickupDetailsLabel = New DorleVo.DmsLabel()
        Me.DeliveryDetailsLabel = New DorleVo.DmsLabel()
        Me.PickupName = New DorleVo.DmsLabel()
        Me.DeliveryName = New DorleVo.DmsLabel()
        Me.PickupNameTextbox = New DorleVo.DmsTextBox()
        Me.DeliveryNameTextbox = New DorleVo.DmsTextBox()
        Me.PickupTelephoneLabel = New DorleVo.DmsLabel()
        Me.PickupEmailLabel = New DorleVo.DmsLabel()
        Me.PickupEmailBox = New DorleVo.DmsTextBox()
        Me.DeliveryEmailBox = New DorleVo.DmsTextBox()
        Me.DeliveryEmailLabel = New DorleVo.DmsLabel()
        Me.DeliveryTelephoneLabel = New DorleVo.DmsLabel()
        Me.CollectionRequiredLabel = New DorleVo.DmsLabel()
        Me.DeliveryRequiredLabel = New DorleVo.DmsLabel()
        Me.CollectionRequiredBox = New DorleVo.DmsTextBox()
        Me.DeliveryRequiredbox = New DorleVo.DmsTextBox()
        Me.CollectionTelephoneNo = New DorleVo.DmsTextBox()
        Me.DeliveryTelephoneNo = New DorleVo.DmsTextBox()
        Me.DeliveryAddPostcode = New DorleVo.DmsLabel()
        Me.DeliveryAddPostcodeTxt = New DorleVo.DmsTextBox()
        Me.DeliveryAddMapButton = New DorleVo.DmsButton()
        Me.PickupAddMap = New DorleVo.DmsButton()
        Me.PickupAddPostcode = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.PickupAddLine1 = New DorleVo.DmsLabel()
        Me.NotesLabel = New DorleVo.DmsLabel()
        Me.NotesTxtBox = New DorleVo.DmsTextBoxMultilineTablet()
        Me.PickupAdd2 = New DorleVo.DmsLabel()
        Me.PickupAddCity = New DorleVo.DmsLabel()
        Me.PickupAddCounty = New DorleVo.DmsLabel()
        Me.PickupAdd1Txt = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.TransportedType = New System.Windows.Forms.ComboBox()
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
        'BookDelivery
        '
        Me.BookDelivery.DefaultButton = False
        Me.BookDelivery.DmsDataControl = Nothing
        Me.BookDelivery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BookDelivery.Location = New System.Drawing.Point(653, 416)
        Me.BookDelivery.Name = "BookDelivery"
        Me.BookDelivery.Size = New System.Drawing.Size(135, 39)
        Me.BookDelivery.TabIndex = 13
        Me.BookDelivery.TabStop = False
        Me.BookDelivery.Text = "Book"
        Me.BookDelivery.UseVisualStyleBackColor = False
        '
        'PickupDetailsLabel
        '
        Me.PickupDetailsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupDetailsLabel.ImageAlign = Nothing
        Me.PickupDetailsLabel.Location = New System.Drawing.Point(190, 12)
        Me.PickupDetailsLabel.Name = "PickupDetailsLabel"
        Me.PickupDetailsLabel.Size = New System.Drawing.Size(65, 13)
        Me.PickupDetailsLabel.TabIndex = 3
        Me.PickupDetailsLabel.Text = "Pickup Details"
        Me.PickupDetailsLabel.TextAlign = Nothing
        '
        'DeliveryDetailsLabel
        '
        Me.DeliveryDetailsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryDetailsLabel.ImageAlign = Nothing
        Me.DeliveryDetailsLabel.Location = New System.Drawing.Point(590, 12)
        Me.DeliveryDetailsLabel.Name = "DeliveryDetailsLabel"
        Me.DeliveryDetailsLabel.Size = New System.Drawing.Size(74, 13)
        Me.DeliveryDetailsLabel.TabIndex = 5
        Me.DeliveryDetailsLabel.Text = "Delivery Details"
        Me.DeliveryDetailsLabel.TextAlign = Nothing
        '
        'PickupName
        '
        Me.PickupName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupName.ImageAlign = Nothing
        Me.PickupName.Location = New System.Drawing.Point(17, 50)
        Me.PickupName.Name = "PickupName"
        Me.PickupName.Size = New System.Drawing.Size(27, 13)
        Me.PickupName.TabIndex = 7
        Me.PickupName.Text = "Name"
        Me.PickupName.TextAlign = Nothing
        '
        'DeliveryName
        '
        Me.DeliveryName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryName.ImageAlign = Nothing
        Me.DeliveryName.Location = New System.Drawing.Point(414, 50)
        Me.DeliveryName.Name = "DeliveryName"
        Me.DeliveryName.Size = New System.Drawing.Size(27, 13)
        Me.DeliveryName.TabIndex = 8
        Me.DeliveryName.Text = "Name"
        Me.DeliveryName.TextAlign = Nothing
        '
        'PickupNameTextbox
        '
        Me.PickupNameTextbox.Amc = 1
        Me.PickupNameTextbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PickupNameTextbox.DmsDataControl = Nothing
        Me.PickupNameTextbox.IsModified = False
        Me.PickupNameTextbox.IsSage = False
        Me.PickupNameTextbox.Location = New System.Drawing.Point(73, 50)
        Me.PickupNameTextbox.MultiLine = False
        Me.PickupNameTextbox.MultiLineSeperator = "ü"
        Me.PickupNameTextbox.Name = "PickupNameTextbox"
        Me.PickupNameTextbox.Password = False
        Me.PickupNameTextbox.RecordName = "PickupAddressTmp"
        Me.PickupNameTextbox.SelectionStart = 0
        Me.PickupNameTextbox.Size = New System.Drawing.Size(309, 26)
        Me.PickupNameTextbox.Svmc = 0
        Me.PickupNameTextbox.TabIndex = 1
        Me.PickupNameTextbox.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.PickupNameTextbox.Vmc = 0
        '
        'DeliveryNameTextbox
        '
        Me.DeliveryNameTextbox.Amc = 1
        Me.DeliveryNameTextbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeliveryNameTextbox.DmsDataControl = Nothing
        Me.DeliveryNameTextbox.IsModified = False
        Me.DeliveryNameTextbox.IsSage = False
        Me.DeliveryNameTextbox.Location = New System.Drawing.Point(470, 50)
        Me.DeliveryNameTextbox.MultiLine = False
        Me.DeliveryNameTextbox.MultiLineSeperator = "ü"
        Me.DeliveryNameTextbox.Name = "DeliveryNameTextbox"
        Me.DeliveryNameTextbox.Password = False
        Me.DeliveryNameTextbox.RecordName = "DeliveryAddressTmp"
        Me.DeliveryNameTextbox.SelectionStart = 0
        Me.DeliveryNameTextbox.Size = New System.Drawing.Size(309, 26)
        Me.DeliveryNameTextbox.Svmc = 0
        Me.DeliveryNameTextbox.TabIndex = 9
        Me.DeliveryNameTextbox.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DeliveryNameTextbox.Vmc = 0
        '
        'PickupTelephoneLabel
        '
        Me.PickupTelephoneLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupTelephoneLabel.ImageAlign = Nothing
        Me.PickupTelephoneLabel.Location = New System.Drawing.Point(17, 278)
        Me.PickupTelephoneLabel.Name = "PickupTelephoneLabel"
        Me.PickupTelephoneLabel.Size = New System.Drawing.Size(50, 13)
        Me.PickupTelephoneLabel.TabIndex = 11
        Me.PickupTelephoneLabel.Text = "Telephone"
        Me.PickupTelephoneLabel.TextAlign = Nothing
        '
        'PickupEmailLabel
        '
        Me.PickupEmailLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupEmailLabel.ImageAlign = Nothing
        Me.PickupEmailLabel.Location = New System.Drawing.Point(17, 308)
        Me.PickupEmailLabel.Name = "PickupEmailLabel"
        Me.PickupEmailLabel.Size = New System.Drawing.Size(24, 13)
        Me.PickupEmailLabel.TabIndex = 12
        Me.PickupEmailLabel.Text = "Email"
        Me.PickupEmailLabel.TextAlign = Nothing
        '
        'PickupEmailBox
        '
        Me.PickupEmailBox.Amc = 8
        Me.PickupEmailBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PickupEmailBox.DmsDataControl = Nothing
        Me.PickupEmailBox.IsModified = False
        Me.PickupEmailBox.IsSage = False
        Me.PickupEmailBox.Location = New System.Drawing.Point(73, 310)
        Me.PickupEmailBox.MultiLine = False
        Me.PickupEmailBox.MultiLineSeperator = "ü"
        Me.PickupEmailBox.Name = "PickupEmailBox"
        Me.PickupEmailBox.Password = False
        Me.PickupEmailBox.RecordName = "PickupAddressTmp"
        Me.PickupEmailBox.SelectionStart = 0
        Me.PickupEmailBox.Size = New System.Drawing.Size(309, 26)
        Me.PickupEmailBox.Svmc = 0
        Me.PickupEmailBox.TabIndex = 8
        Me.PickupEmailBox.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.PickupEmailBox.Vmc = 0
        '
        'DeliveryEmailBox
        '
        Me.DeliveryEmailBox.Amc = 8
        Me.DeliveryEmailBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeliveryEmailBox.DmsDataControl = Nothing
        Me.DeliveryEmailBox.IsModified = False
        Me.DeliveryEmailBox.IsSage = False
        Me.DeliveryEmailBox.Location = New System.Drawing.Point(470, 310)
        Me.DeliveryEmailBox.MultiLine = False
        Me.DeliveryEmailBox.MultiLineSeperator = "ü"
        Me.DeliveryEmailBox.Name = "DeliveryEmailBox"
        Me.DeliveryEmailBox.Password = False
        Me.DeliveryEmailBox.RecordName = "DeliveryAddressTmp"
        Me.DeliveryEmailBox.SelectionStart = 0
        Me.DeliveryEmailBox.Size = New System.Drawing.Size(309, 26)
        Me.DeliveryEmailBox.Svmc = 0
        Me.DeliveryEmailBox.TabIndex = 16
        Me.DeliveryEmailBox.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DeliveryEmailBox.Vmc = 0
        '
        'DeliveryEmailLabel
        '
        Me.DeliveryEmailLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryEmailLabel.ImageAlign = Nothing
        Me.DeliveryEmailLabel.Location = New System.Drawing.Point(428, 308)
        Me.DeliveryEmailLabel.Name = "DeliveryEmailLabel"
        Me.DeliveryEmailLabel.Size = New System.Drawing.Size(24, 13)
        Me.DeliveryEmailLabel.TabIndex = 16
        Me.DeliveryEmailLabel.Text = "Email"
        Me.DeliveryEmailLabel.TextAlign = Nothing
        '
        'DeliveryTelephoneLabel
        '
        Me.DeliveryTelephoneLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryTelephoneLabel.ImageAlign = Nothing
        Me.DeliveryTelephoneLabel.Location = New System.Drawing.Point(414, 278)
        Me.DeliveryTelephoneLabel.Name = "DeliveryTelephoneLabel"
        Me.DeliveryTelephoneLabel.Size = New System.Drawing.Size(50, 13)
        Me.DeliveryTelephoneLabel.TabIndex = 15
        Me.DeliveryTelephoneLabel.Text = "Telephone"
        Me.DeliveryTelephoneLabel.TextAlign = Nothing
        '
        'CollectionRequiredLabel
        '
        Me.CollectionRequiredLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollectionRequiredLabel.ImageAlign = Nothing
        Me.CollectionRequiredLabel.Location = New System.Drawing.Point(15, 363)
        Me.CollectionRequiredLabel.Name = "CollectionRequiredLabel"
        Me.CollectionRequiredLabel.Size = New System.Drawing.Size(92, 13)
        Me.CollectionRequiredLabel.TabIndex = 19
        Me.CollectionRequiredLabel.Text = "Collection Available"
        Me.CollectionRequiredLabel.TextAlign = Nothing
        '
        'DeliveryRequiredLabel
        '
        Me.DeliveryRequiredLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryRequiredLabel.ImageAlign = Nothing
        Me.DeliveryRequiredLabel.Location = New System.Drawing.Point(15, 399)
        Me.DeliveryRequiredLabel.Name = "DeliveryRequiredLabel"
        Me.DeliveryRequiredLabel.Size = New System.Drawing.Size(85, 13)
        Me.DeliveryRequiredLabel.TabIndex = 20
        Me.DeliveryRequiredLabel.Text = "Delivery Required"
        Me.DeliveryRequiredLabel.TextAlign = Nothing
        '
        'CollectionRequiredBox
        '
        Me.CollectionRequiredBox.Amc = 1
        Me.CollectionRequiredBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CollectionRequiredBox.DmsDataControl = Nothing
        Me.CollectionRequiredBox.IsModified = False
        Me.CollectionRequiredBox.IsSage = False
        Me.CollectionRequiredBox.Location = New System.Drawing.Point(120, 363)
        Me.CollectionRequiredBox.MultiLine = False
        Me.CollectionRequiredBox.MultiLineSeperator = "ü"
        Me.CollectionRequiredBox.Name = "CollectionRequiredBox"
        Me.CollectionRequiredBox.Password = False
        Me.CollectionRequiredBox.RecordName = "Dates"
        Me.CollectionRequiredBox.SelectionStart = 0
        Me.CollectionRequiredBox.Size = New System.Drawing.Size(105, 26)
        Me.CollectionRequiredBox.Svmc = 0
        Me.CollectionRequiredBox.TabIndex = 17
        Me.CollectionRequiredBox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.CollectionRequiredBox.Vmc = 0
        '
        'DeliveryRequiredbox
        '
        Me.DeliveryRequiredbox.Amc = 2
        Me.DeliveryRequiredbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeliveryRequiredbox.DmsDataControl = Nothing
        Me.DeliveryRequiredbox.IsModified = False
        Me.DeliveryRequiredbox.IsSage = False
        Me.DeliveryRequiredbox.Location = New System.Drawing.Point(120, 399)
        Me.DeliveryRequiredbox.MultiLine = False
        Me.DeliveryRequiredbox.MultiLineSeperator = "ü"
        Me.DeliveryRequiredbox.Name = "DeliveryRequiredbox"
        Me.DeliveryRequiredbox.Password = False
        Me.DeliveryRequiredbox.RecordName = "Dates"
        Me.DeliveryRequiredbox.SelectionStart = 0
        Me.DeliveryRequiredbox.Size = New System.Drawing.Size(105, 26)
        Me.DeliveryRequiredbox.Svmc = 0
        Me.DeliveryRequiredbox.TabIndex = 18
        Me.DeliveryRequiredbox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DeliveryRequiredbox.Vmc = 0
        '
        'CollectionTelephoneNo
        '
        Me.CollectionTelephoneNo.Amc = 7
        Me.CollectionTelephoneNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectionTelephoneNo.Appearance.Options.UseFont = True
        Me.CollectionTelephoneNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CollectionTelephoneNo.DmsDataControl = Nothing
        Me.CollectionTelephoneNo.IsModified = False
        Me.CollectionTelephoneNo.IsSage = False
        Me.CollectionTelephoneNo.Location = New System.Drawing.Point(73, 278)
        Me.CollectionTelephoneNo.MultiLine = False
        Me.CollectionTelephoneNo.MultiLineSeperator = "ü"
        Me.CollectionTelephoneNo.Name = "CollectionTelephoneNo"
        Me.CollectionTelephoneNo.Password = False
        Me.CollectionTelephoneNo.RecordName = "PickupAddressTmp"
        Me.CollectionTelephoneNo.SelectionStart = 0
        Me.CollectionTelephoneNo.Size = New System.Drawing.Size(309, 24)
        Me.CollectionTelephoneNo.Svmc = 0
        Me.CollectionTelephoneNo.TabIndex = 7
        Me.CollectionTelephoneNo.Tag = "Telephone No"
        Me.CollectionTelephoneNo.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.CollectionTelephoneNo.Vmc = 0
        '
        'DeliveryTelephoneNo
        '
        Me.DeliveryTelephoneNo.Amc = 7
        Me.DeliveryTelephoneNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryTelephoneNo.Appearance.Options.UseFont = True
        Me.DeliveryTelephoneNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeliveryTelephoneNo.DmsDataControl = Nothing
        Me.DeliveryTelephoneNo.IsModified = False
        Me.DeliveryTelephoneNo.IsSage = False
        Me.DeliveryTelephoneNo.Location = New System.Drawing.Point(470, 278)
        Me.DeliveryTelephoneNo.MultiLine = False
        Me.DeliveryTelephoneNo.MultiLineSeperator = "ü"
        Me.DeliveryTelephoneNo.Name = "DeliveryTelephoneNo"
        Me.DeliveryTelephoneNo.Password = False
        Me.DeliveryTelephoneNo.RecordName = "DeliveryAddressTmp"
        Me.DeliveryTelephoneNo.SelectionStart = 0
        Me.DeliveryTelephoneNo.Size = New System.Drawing.Size(309, 24)
        Me.DeliveryTelephoneNo.Svmc = 0
        Me.DeliveryTelephoneNo.TabIndex = 15
        Me.DeliveryTelephoneNo.Tag = "Telephone No"
        Me.DeliveryTelephoneNo.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DeliveryTelephoneNo.Vmc = 0
        '
        'DeliveryAddPostcode
        '
        Me.DeliveryAddPostcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryAddPostcode.ImageAlign = Nothing
        Me.DeliveryAddPostcode.Location = New System.Drawing.Point(420, 225)
        Me.DeliveryAddPostcode.Name = "DeliveryAddPostcode"
        Me.DeliveryAddPostcode.Size = New System.Drawing.Size(44, 13)
        Me.DeliveryAddPostcode.TabIndex = 29
        Me.DeliveryAddPostcode.Text = "Postcode"
        Me.DeliveryAddPostcode.TextAlign = Nothing
        '
        'DeliveryAddPostcodeTxt
        '
        Me.DeliveryAddPostcodeTxt.Amc = 6
        Me.DeliveryAddPostcodeTxt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DeliveryAddPostcodeTxt.DmsDataControl = Nothing
        Me.DeliveryAddPostcodeTxt.IsModified = False
        Me.DeliveryAddPostcodeTxt.IsSage = False
        Me.DeliveryAddPostcodeTxt.Location = New System.Drawing.Point(470, 225)
        Me.DeliveryAddPostcodeTxt.MultiLine = False
        Me.DeliveryAddPostcodeTxt.MultiLineSeperator = "ü"
        Me.DeliveryAddPostcodeTxt.Name = "DeliveryAddPostcodeTxt"
        Me.DeliveryAddPostcodeTxt.Password = False
        Me.DeliveryAddPostcodeTxt.RecordName = "DeliveryAddressTmp"
        Me.DeliveryAddPostcodeTxt.SelectionStart = 0
        Me.DeliveryAddPostcodeTxt.Size = New System.Drawing.Size(111, 26)
        Me.DeliveryAddPostcodeTxt.Svmc = 0
        Me.DeliveryAddPostcodeTxt.TabIndex = 14
        Me.DeliveryAddPostcodeTxt.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DeliveryAddPostcodeTxt.Vmc = 0
        '
        'DeliveryAddMapButton
        '
        Me.DeliveryAddMapButton.DefaultButton = False
        Me.DeliveryAddMapButton.DmsDataControl = Nothing
        Me.DeliveryAddMapButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryAddMapButton.Location = New System.Drawing.Point(621, 228)
        Me.DeliveryAddMapButton.Name = "DeliveryAddMapButton"
        Me.DeliveryAddMapButton.Size = New System.Drawing.Size(75, 23)
        Me.DeliveryAddMapButton.TabIndex = 33
        Me.DeliveryAddMapButton.Text = "Map"
        Me.DeliveryAddMapButton.UseVisualStyleBackColor = False
        '
        'PickupAddMap
        '
        Me.PickupAddMap.DefaultButton = False
        Me.PickupAddMap.DmsDataControl = Nothing
        Me.PickupAddMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupAddMap.Location = New System.Drawing.Point(222, 228)
        Me.PickupAddMap.Name = "PickupAddMap"
        Me.PickupAddMap.Size = New System.Drawing.Size(75, 23)
        Me.PickupAddMap.TabIndex = 38
        Me.PickupAddMap.Text = "Map"
        Me.PickupAddMap.UseVisualStyleBackColor = False
        '
        'PickupAddPostcode
        '
        Me.PickupAddPostcode.Amc = 6
        Me.PickupAddPostcode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PickupAddPostcode.DmsDataControl = Nothing
        Me.PickupAddPostcode.IsModified = False
        Me.PickupAddPostcode.IsSage = False
        Me.PickupAddPostcode.Location = New System.Drawing.Point(73, 228)
        Me.PickupAddPostcode.MultiLine = False
        Me.PickupAddPostcode.MultiLineSeperator = "ü"
        Me.PickupAddPostcode.Name = "PickupAddPostcode"
        Me.PickupAddPostcode.Password = False
        Me.PickupAddPostcode.RecordName = "PickupAddressTmp"
        Me.PickupAddPostcode.SelectionStart = 0
        Me.PickupAddPostcode.Size = New System.Drawing.Size(111, 26)
        Me.PickupAddPostcode.Svmc = 0
        Me.PickupAddPostcode.TabIndex = 6
        Me.PickupAddPostcode.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.PickupAddPostcode.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(17, 228)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(44, 13)
        Me.DmsLabel1.TabIndex = 35
        Me.DmsLabel1.Text = "Postcode"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'PickupAddLine1
        '
        Me.PickupAddLine1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupAddLine1.ImageAlign = Nothing
        Me.PickupAddLine1.Location = New System.Drawing.Point(17, 91)
        Me.PickupAddLine1.Name = "PickupAddLine1"
        Me.PickupAddLine1.Size = New System.Drawing.Size(48, 13)
        Me.PickupAddLine1.TabIndex = 34
        Me.PickupAddLine1.Text = "Address 1"
        Me.PickupAddLine1.TextAlign = Nothing
        '
        'NotesLabel
        '
        Me.NotesLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotesLabel.ImageAlign = Nothing
        Me.NotesLabel.Location = New System.Drawing.Point(240, 363)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(28, 13)
        Me.NotesLabel.TabIndex = 39
        Me.NotesLabel.Text = "Notes"
        Me.NotesLabel.TextAlign = Nothing
        '
        'NotesTxtBox
        '
        Me.NotesTxtBox.Amc = 1
        Me.NotesTxtBox.BackColor = System.Drawing.Color.Transparent
        Me.NotesTxtBox.DmsDataControl = Nothing
        Me.NotesTxtBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTxtBox.IsSage = False
        Me.NotesTxtBox.Location = New System.Drawing.Point(274, 363)
        Me.NotesTxtBox.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.NotesTxtBox.MultiLine = False
        Me.NotesTxtBox.MultiLineSeperator = "ü"
        Me.NotesTxtBox.Name = "NotesTxtBox"
        Me.NotesTxtBox.RecordName = "Notes"
        Me.NotesTxtBox.SelectionStart = 0
        Me.NotesTxtBox.Size = New System.Drawing.Size(241, 70)
        Me.NotesTxtBox.Svmc = 0
        Me.NotesTxtBox.TabIndex = 19
        Me.NotesTxtBox.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Standard
        Me.NotesTxtBox.Vmc = 0
        '
        'PickupAdd2
        '
        Me.PickupAdd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupAdd2.ImageAlign = Nothing
        Me.PickupAdd2.Location = New System.Drawing.Point(17, 123)
        Me.PickupAdd2.Name = "PickupAdd2"
        Me.PickupAdd2.Size = New System.Drawing.Size(48, 13)
        Me.PickupAdd2.TabIndex = 41
        Me.PickupAdd2.Text = "Address 2"
        Me.PickupAdd2.TextAlign = Nothing
        '
        'PickupAddCity
        '
        Me.PickupAddCity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupAddCity.ImageAlign = Nothing
        Me.PickupAddCity.Location = New System.Drawing.Point(16, 157)
        Me.PickupAddCity.Name = "PickupAddCity"
        Me.PickupAddCity.Size = New System.Drawing.Size(19, 13)
        Me.PickupAddCity.TabIndex = 42
        Me.PickupAddCity.Text = "City"
        Me.PickupAddCity.TextAlign = Nothing
        '
        'PickupAddCounty
        '
        Me.PickupAddCounty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PickupAddCounty.ImageAlign = Nothing
        Me.PickupAddCounty.Location = New System.Drawing.Point(16, 189)
        Me.PickupAddCounty.Name = "PickupAddCounty"
        Me.PickupAddCounty.Size = New System.Drawing.Size(35, 13)
        Me.PickupAddCounty.TabIndex = 43
        Me.PickupAddCounty.Text = "County"
        Me.PickupAddCounty.TextAlign = Nothing
        '
        'PickupAdd1Txt
        '
        Me.PickupAdd1Txt.Amc = 2
        Me.PickupAdd1Txt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PickupAdd1Txt.DmsDataControl = Nothing
        Me.PickupAdd1Txt.IsModified = False
        Me.PickupAdd1Txt.IsSage = False
        Me.PickupAdd1Txt.Location = New System.Drawing.Point(73, 91)
        Me.PickupAdd1Txt.MultiLine = False
        Me.PickupAdd1Txt.MultiLineSeperator = "ü"
        Me.PickupAdd1Txt.Name = "PickupAdd1Txt"
        Me.PickupAdd1Txt.Password = False
        Me.PickupAdd1Txt.RecordName = "PickupAddressTmp"
        Me.PickupAdd1Txt.SelectionStart = 0
        Me.PickupAdd1Txt.Size = New System.Drawing.Size(309, 26)
        Me.PickupAdd1Txt.Svmc = 0
        Me.PickupAdd1Txt.TabIndex = 2
        Me.PickupAdd1Txt.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.PickupAdd1Txt.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(73, 124)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "PickupAddressTmp"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(73, 157)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "PickupAddressTmp"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(73, 190)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "PickupAddressTmp"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(470, 190)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "DeliveryAddressTmp"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 4
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(470, 157)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "DeliveryAddressTmp"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(470, 124)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "DeliveryAddressTmp"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 11
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 2
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(470, 91)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "DeliveryAddressTmp"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(309, 26)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 10
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox8.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(413, 189)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel2.TabIndex = 55
        Me.DmsLabel2.Text = "County"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(413, 157)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(19, 13)
        Me.DmsLabel3.TabIndex = 54
        Me.DmsLabel3.Text = "City"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(414, 123)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel4.TabIndex = 53
        Me.DmsLabel4.Text = "Address 2"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(414, 91)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel5.TabIndex = 52
        Me.DmsLabel5.Text = "Address 1"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(524, 363)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(74, 13)
        Me.DmsLabel6.TabIndex = 57
        Me.DmsLabel6.Text = "Transport Type"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'TransportedType
        '
        Me.TransportedType.FormattingEnabled = True
        Me.TransportedType.Items.AddRange(New Object() {"driven", "transported"})
        Me.TransportedType.Location = New System.Drawing.Point(605, 363)
        Me.TransportedType.Name = "TransportedType"
        Me.TransportedType.Size = New System.Drawing.Size(121, 21)
        Me.TransportedType.TabIndex = 20
        Me.TransportedType.TabStop = False
        '
        'frmEnquiryBookDelivery
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 467)
        Me.Controls.Add(Me.TransportedType)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.PickupAdd1Txt)
        Me.Controls.Add(Me.PickupAddCounty)
        Me.Controls.Add(Me.PickupAddCity)
        Me.Controls.Add(Me.PickupAdd2)
        Me.Controls.Add(Me.NotesTxtBox)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.PickupAddMap)
        Me.Controls.Add(Me.PickupAddPostcode)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.PickupAddLine1)
        Me.Controls.Add(Me.DeliveryAddMapButton)
        Me.Controls.Add(Me.DeliveryAddPostcodeTxt)
        Me.Controls.Add(Me.DeliveryAddPostcode)
        Me.Controls.Add(Me.DeliveryTelephoneNo)
        Me.Controls.Add(Me.CollectionTelephoneNo)
        Me.Controls.Add(Me.DeliveryRequiredbox)
        Me.Controls.Add(Me.CollectionRequiredBox)
        Me.Controls.Add(Me.DeliveryRequiredLabel)
        Me.Controls.Add(Me.CollectionRequiredLabel)
        Me.Controls.Add(Me.DeliveryEmailBox)
        Me.Controls.Add(Me.DeliveryEmailLabel)
        Me.Controls.Add(Me.DeliveryTelephoneLabel)
        Me.Controls.Add(Me.PickupEmailBox)
        Me.Controls.Add(Me.PickupEmailLabel)
        Me.Controls.Add(Me.PickupTelephoneLabel)
        Me.Controls.Add(Me.DeliveryNameTextbox)
        Me.Controls.Add(Me.PickupNameTextbox)
        Me.Controls.Add(Me.DeliveryName)
        Me.Controls.Add(Me.PickupName)
        Me.Controls.Add(Me.DeliveryDetailsLabel)
        Me.Controls.Add(Me.PickupDetailsLabel)
        Me.Controls.Add(Me.BookDelivery)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiryBookDelivery.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnquiryBookDelivery"
        Me.Text = "Book Delivery"
        Me.Controls.SetChildIndex(Me.BookDelivery, 0)
        Me.Controls.SetChildIndex(Me.PickupDetailsLabel, 0)
        Me.Controls.SetChildIndex(Me.DeliveryDetailsLabel, 0)
        Me.Controls.SetChildIndex(Me.PickupName, 0)
        Me.Controls.SetChildIndex(Me.DeliveryName, 0)
        Me.Controls.SetChildIndex(Me.PickupNameTextbox, 0)
        Me.Controls.SetChildIndex(Me.DeliveryNameTextbox, 0)
        Me.Controls.SetChildIndex(Me.PickupTelephoneLabel, 0)
        Me.Controls.SetChildIndex(Me.PickupEmailLabel, 0)
        Me.Controls.SetChildIndex(Me.PickupEmailBox, 0)
        Me.Controls.SetChildIndex(Me.DeliveryTelephoneLabel, 0)
        Me.Controls.SetChildIndex(Me.DeliveryEmailLabel, 0)
        Me.Controls.SetChildIndex(Me.DeliveryEmailBox, 0)
        Me.Controls.SetChildIndex(Me.CollectionRequiredLabel, 0)
        Me.Controls.SetChildIndex(Me.DeliveryRequiredLabel, 0)
        Me.Controls.SetChildIndex(Me.CollectionRequiredBox, 0)
        Me.Controls.SetChildIndex(Me.DeliveryRequiredbox, 0)
        Me.Controls.SetChildIndex(Me.CollectionTelephoneNo, 0)
        Me.Controls.SetChildIndex(Me.DeliveryTelephoneNo, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DeliveryAddPostcode, 0)
        Me.Controls.SetChildIndex(Me.DeliveryAddPostcodeTxt, 0)
        Me.Controls.SetChildIndex(Me.DeliveryAddMapButton, 0)
        Me.Controls.SetChildIndex(Me.PickupAddLine1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.PickupAddPostcode, 0)
        Me.Controls.SetChildIndex(Me.PickupAddMap, 0)
        Me.Controls.SetChildIndex(Me.NotesLabel, 0)
        Me.Controls.SetChildIndex(Me.NotesTxtBox, 0)
        Me.Controls.SetChildIndex(Me.PickupAdd2, 0)
        Me.Controls.SetChildIndex(Me.PickupAddCity, 0)
        Me.Controls.SetChildIndex(Me.PickupAddCounty, 0)
        Me.Controls.SetChildIndex(Me.PickupAdd1Txt, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.TransportedType, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BookDelivery As DorleVo.DmsButton
    Friend WithEvents PickupDetailsLabel As DorleVo.DmsLabel
    Friend WithEvents DeliveryDetailsLabel As DorleVo.DmsLabel
    Friend WithEvents PickupName As DorleVo.DmsLabel
    Friend WithEvents DeliveryName As DorleVo.DmsLabel
    Friend WithEvents PickupNameTextbox As DorleVo.DmsTextBox
    Friend WithEvents DeliveryNameTextbox As DorleVo.DmsTextBox
    Friend WithEvents PickupTelephoneLabel As DorleVo.DmsLabel
    Friend WithEvents PickupEmailLabel As DorleVo.DmsLabel
    Friend WithEvents PickupEmailBox As DorleVo.DmsTextBox
    Friend WithEvents DeliveryEmailBox As DorleVo.DmsTextBox
    Friend WithEvents DeliveryEmailLabel As DorleVo.DmsLabel
    Friend WithEvents DeliveryTelephoneLabel As DorleVo.DmsLabel
    Friend WithEvents CollectionRequiredLabel As DorleVo.DmsLabel
    Friend WithEvents DeliveryRequiredLabel As DorleVo.DmsLabel
    Friend WithEvents CollectionRequiredBox As DorleVo.DmsTextBox
    Friend WithEvents DeliveryRequiredbox As DorleVo.DmsTextBox
    Friend WithEvents CollectionTelephoneNo As DorleVo.DmsTextBox
    Friend WithEvents DeliveryTelephoneNo As DorleVo.DmsTextBox
    Friend WithEvents DeliveryAddPostcode As DorleVo.DmsLabel
    Friend WithEvents DeliveryAddPostcodeTxt As DorleVo.DmsTextBox
    Friend WithEvents DeliveryAddMapButton As DorleVo.DmsButton
    Friend WithEvents PickupAddMap As DorleVo.DmsButton
    Friend WithEvents PickupAddPostcode As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents PickupAddLine1 As DorleVo.DmsLabel
    Friend WithEvents NotesLabel As DorleVo.DmsLabel
    Friend WithEvents NotesTxtBox As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents PickupAdd2 As DorleVo.DmsLabel
    Friend WithEvents PickupAddCity As DorleVo.DmsLabel
    Friend WithEvents PickupAddCounty As DorleVo.DmsLabel
    Friend WithEvents PickupAdd1Txt As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents TransportedType As System.Windows.Forms.ComboBox
End Class
