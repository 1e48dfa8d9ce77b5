<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsStockOrderAddLine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsStockOrderAddLine))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.txtPartNo = New DorleVo.DmsTextBox()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.txtQty = New DorleVo.DmsTextBox()
        Me.btnAddKit = New DorleVo.DmsButton()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtVin = New DorleVo.DmsTextBox()
        Me.lblVin = New DorleVo.DmsLabel()
        Me.txtCle = New DorleVo.DmsTextBox()
        Me.lblCle = New DorleVo.DmsLabel()
        Me.txtNRE = New DorleVo.DmsTextBox()
        Me.lblNRE = New DorleVo.DmsLabel()
        Me.txtEmetteur = New DorleVo.DmsTextBox()
        Me.lblEmetteur = New DorleVo.DmsLabel()
        Me.txtRoue = New DorleVo.DmsTextBox()
        Me.lblRoue = New DorleVo.DmsLabel()
        Me.txtPneumatique = New DorleVo.DmsTextBox()
        Me.lblPneumatique = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(5, 425)
        Me.StatusBar1.Size = New System.Drawing.Size(560, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Part No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Order Qty"
        Me.Label3.TextAlign = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(582, 360)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.TabStop = False
        Me.btnAdd.Text = "Add Part"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(678, 360)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "Finish"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'txtPartNo
        '
        Me.txtPartNo.Amc = 1
        Me.txtPartNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNo.Appearance.Options.UseFont = True
        Me.txtPartNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartNo.DmsDataControl = Nothing
        Me.txtPartNo.IsModified = False
        Me.txtPartNo.IsSage = False
        Me.txtPartNo.Location = New System.Drawing.Point(136, 24)
        Me.txtPartNo.MultiLine = False
        Me.txtPartNo.MultiLineSeperator = "ü"
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Password = False
        Me.txtPartNo.RecordName = "Part"
        Me.txtPartNo.SelectionStart = 0
        Me.txtPartNo.Size = New System.Drawing.Size(224, 24)
        Me.txtPartNo.Svmc = 0
        Me.txtPartNo.TabIndex = 1
        Me.txtPartNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPartNo.Vmc = 0
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 3
        Me.txtDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Appearance.Options.UseFont = True
        Me.txtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.Enabled = False
        Me.txtDescription.IsModified = False
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(136, 57)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "PartDetail"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(224, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 7
        Me.txtDescription.TabStop = False
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDescription.Vmc = 0
        '
        'txtQty
        '
        Me.txtQty.Amc = 3
        Me.txtQty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Appearance.Options.UseFont = True
        Me.txtQty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtQty.DmsDataControl = Nothing
        Me.txtQty.IsModified = False
        Me.txtQty.IsSage = False
        Me.txtQty.Location = New System.Drawing.Point(136, 89)
        Me.txtQty.MultiLine = False
        Me.txtQty.MultiLineSeperator = "ü"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Password = False
        Me.txtQty.RecordName = "Part"
        Me.txtQty.SelectionStart = 0
        Me.txtQty.Size = New System.Drawing.Size(56, 24)
        Me.txtQty.Svmc = 0
        Me.txtQty.TabIndex = 2
        Me.txtQty.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtQty.Vmc = 0
        '
        'btnAddKit
        '
        Me.btnAddKit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddKit.Appearance.Options.UseFont = True
        Me.btnAddKit.DefaultButton = False
        Me.btnAddKit.DmsDataControl = Nothing
        Me.btnAddKit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddKit.Location = New System.Drawing.Point(494, 360)
        Me.btnAddKit.Name = "btnAddKit"
        Me.btnAddKit.Size = New System.Drawing.Size(72, 24)
        Me.btnAddKit.TabIndex = 8
        Me.btnAddKit.Text = "Add Kit"
        Me.btnAddKit.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(368, 24)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 9
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 6
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 122)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Part"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(336, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 11
        Me.DmsTextBox1.TabStop = False
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Note"
        Me.Label4.TextAlign = Nothing
        '
        'txtVin
        '
        Me.txtVin.Amc = 7
        Me.txtVin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVin.Appearance.Options.UseFont = True
        Me.txtVin.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVin.DmsDataControl = Nothing
        Me.txtVin.IsModified = False
        Me.txtVin.IsSage = False
        Me.txtVin.Location = New System.Drawing.Point(136, 163)
        Me.txtVin.MultiLine = False
        Me.txtVin.MultiLineSeperator = "ü"
        Me.txtVin.Name = "txtVin"
        Me.txtVin.Password = False
        Me.txtVin.RecordName = "Part"
        Me.txtVin.SelectionStart = 0
        Me.txtVin.Size = New System.Drawing.Size(336, 24)
        Me.txtVin.Svmc = 0
        Me.txtVin.TabIndex = 13
        Me.txtVin.TabStop = False
        Me.txtVin.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtVin.Visible = False
        Me.txtVin.Vmc = 1
        '
        'lblVin
        '
        Me.lblVin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVin.ImageAlign = Nothing
        Me.lblVin.Location = New System.Drawing.Point(24, 163)
        Me.lblVin.Name = "lblVin"
        Me.lblVin.Size = New System.Drawing.Size(30, 13)
        Me.lblVin.TabIndex = 12
        Me.lblVin.Text = "Vin No"
        Me.lblVin.TextAlign = Nothing
        Me.lblVin.Visible = False
        '
        'txtCle
        '
        Me.txtCle.Amc = 7
        Me.txtCle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCle.Appearance.Options.UseFont = True
        Me.txtCle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCle.DmsDataControl = Nothing
        Me.txtCle.IsModified = False
        Me.txtCle.IsSage = False
        Me.txtCle.Location = New System.Drawing.Point(136, 193)
        Me.txtCle.MultiLine = False
        Me.txtCle.MultiLineSeperator = "ü"
        Me.txtCle.Name = "txtCle"
        Me.txtCle.Password = False
        Me.txtCle.RecordName = "Part"
        Me.txtCle.SelectionStart = 0
        Me.txtCle.Size = New System.Drawing.Size(336, 24)
        Me.txtCle.Svmc = 0
        Me.txtCle.TabIndex = 15
        Me.txtCle.TabStop = False
        Me.txtCle.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtCle.Visible = False
        Me.txtCle.Vmc = 2
        '
        'lblCle
        '
        Me.lblCle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCle.ImageAlign = Nothing
        Me.lblCle.Location = New System.Drawing.Point(24, 193)
        Me.lblCle.Name = "lblCle"
        Me.lblCle.Size = New System.Drawing.Size(18, 13)
        Me.lblCle.TabIndex = 14
        Me.lblCle.Text = "CLE"
        Me.lblCle.TextAlign = Nothing
        Me.lblCle.Visible = False
        '
        'txtNRE
        '
        Me.txtNRE.Amc = 7
        Me.txtNRE.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNRE.Appearance.Options.UseFont = True
        Me.txtNRE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNRE.DmsDataControl = Nothing
        Me.txtNRE.IsModified = False
        Me.txtNRE.IsSage = False
        Me.txtNRE.Location = New System.Drawing.Point(136, 224)
        Me.txtNRE.MultiLine = False
        Me.txtNRE.MultiLineSeperator = "ü"
        Me.txtNRE.Name = "txtNRE"
        Me.txtNRE.Password = False
        Me.txtNRE.RecordName = "Part"
        Me.txtNRE.SelectionStart = 0
        Me.txtNRE.Size = New System.Drawing.Size(336, 24)
        Me.txtNRE.Svmc = 0
        Me.txtNRE.TabIndex = 17
        Me.txtNRE.TabStop = False
        Me.txtNRE.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtNRE.Visible = False
        Me.txtNRE.Vmc = 3
        '
        'lblNRE
        '
        Me.lblNRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNRE.ImageAlign = Nothing
        Me.lblNRE.Location = New System.Drawing.Point(24, 224)
        Me.lblNRE.Name = "lblNRE"
        Me.lblNRE.Size = New System.Drawing.Size(20, 13)
        Me.lblNRE.TabIndex = 16
        Me.lblNRE.Text = "NRE"
        Me.lblNRE.TextAlign = Nothing
        Me.lblNRE.Visible = False
        '
        'txtEmetteur
        '
        Me.txtEmetteur.Amc = 7
        Me.txtEmetteur.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmetteur.Appearance.Options.UseFont = True
        Me.txtEmetteur.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEmetteur.DmsDataControl = Nothing
        Me.txtEmetteur.IsModified = False
        Me.txtEmetteur.IsSage = False
        Me.txtEmetteur.Location = New System.Drawing.Point(136, 254)
        Me.txtEmetteur.MultiLine = False
        Me.txtEmetteur.MultiLineSeperator = "ü"
        Me.txtEmetteur.Name = "txtEmetteur"
        Me.txtEmetteur.Password = False
        Me.txtEmetteur.RecordName = "Part"
        Me.txtEmetteur.SelectionStart = 0
        Me.txtEmetteur.Size = New System.Drawing.Size(336, 24)
        Me.txtEmetteur.Svmc = 0
        Me.txtEmetteur.TabIndex = 19
        Me.txtEmetteur.TabStop = False
        Me.txtEmetteur.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtEmetteur.Visible = False
        Me.txtEmetteur.Vmc = 4
        '
        'lblEmetteur
        '
        Me.lblEmetteur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmetteur.ImageAlign = Nothing
        Me.lblEmetteur.Location = New System.Drawing.Point(24, 254)
        Me.lblEmetteur.Name = "lblEmetteur"
        Me.lblEmetteur.Size = New System.Drawing.Size(44, 13)
        Me.lblEmetteur.TabIndex = 18
        Me.lblEmetteur.Text = "Emetteur"
        Me.lblEmetteur.TextAlign = Nothing
        Me.lblEmetteur.Visible = False
        '
        'txtRoue
        '
        Me.txtRoue.Amc = 7
        Me.txtRoue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoue.Appearance.Options.UseFont = True
        Me.txtRoue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRoue.DmsDataControl = Nothing
        Me.txtRoue.IsModified = False
        Me.txtRoue.IsSage = False
        Me.txtRoue.Location = New System.Drawing.Point(136, 284)
        Me.txtRoue.MultiLine = False
        Me.txtRoue.MultiLineSeperator = "ü"
        Me.txtRoue.Name = "txtRoue"
        Me.txtRoue.Password = False
        Me.txtRoue.RecordName = "Part"
        Me.txtRoue.SelectionStart = 0
        Me.txtRoue.Size = New System.Drawing.Size(336, 24)
        Me.txtRoue.Svmc = 0
        Me.txtRoue.TabIndex = 21
        Me.txtRoue.TabStop = False
        Me.txtRoue.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtRoue.Visible = False
        Me.txtRoue.Vmc = 5
        '
        'lblRoue
        '
        Me.lblRoue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRoue.ImageAlign = Nothing
        Me.lblRoue.Location = New System.Drawing.Point(24, 284)
        Me.lblRoue.Name = "lblRoue"
        Me.lblRoue.Size = New System.Drawing.Size(25, 13)
        Me.lblRoue.TabIndex = 20
        Me.lblRoue.Text = "Roue"
        Me.lblRoue.TextAlign = Nothing
        Me.lblRoue.Visible = False
        '
        'txtPneumatique
        '
        Me.txtPneumatique.Amc = 7
        Me.txtPneumatique.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPneumatique.Appearance.Options.UseFont = True
        Me.txtPneumatique.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPneumatique.DmsDataControl = Nothing
        Me.txtPneumatique.IsModified = False
        Me.txtPneumatique.IsSage = False
        Me.txtPneumatique.Location = New System.Drawing.Point(136, 314)
        Me.txtPneumatique.MultiLine = False
        Me.txtPneumatique.MultiLineSeperator = "ü"
        Me.txtPneumatique.Name = "txtPneumatique"
        Me.txtPneumatique.Password = False
        Me.txtPneumatique.RecordName = "Part"
        Me.txtPneumatique.SelectionStart = 0
        Me.txtPneumatique.Size = New System.Drawing.Size(336, 24)
        Me.txtPneumatique.Svmc = 0
        Me.txtPneumatique.TabIndex = 23
        Me.txtPneumatique.TabStop = False
        Me.txtPneumatique.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPneumatique.Visible = False
        Me.txtPneumatique.Vmc = 6
        '
        'lblPneumatique
        '
        Me.lblPneumatique.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPneumatique.ImageAlign = Nothing
        Me.lblPneumatique.Location = New System.Drawing.Point(24, 314)
        Me.lblPneumatique.Name = "lblPneumatique"
        Me.lblPneumatique.Size = New System.Drawing.Size(62, 13)
        Me.lblPneumatique.TabIndex = 22
        Me.lblPneumatique.Text = "Pneumatique"
        Me.lblPneumatique.TextAlign = Nothing
        Me.lblPneumatique.Visible = False
        '
        'frmPartsStockOrderAddLine
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(781, 424)
        Me.Controls.Add(Me.txtPneumatique)
        Me.Controls.Add(Me.lblPneumatique)
        Me.Controls.Add(Me.txtRoue)
        Me.Controls.Add(Me.lblRoue)
        Me.Controls.Add(Me.txtEmetteur)
        Me.Controls.Add(Me.lblEmetteur)
        Me.Controls.Add(Me.txtNRE)
        Me.Controls.Add(Me.lblNRE)
        Me.Controls.Add(Me.txtCle)
        Me.Controls.Add(Me.lblCle)
        Me.Controls.Add(Me.txtVin)
        Me.Controls.Add(Me.lblVin)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnAddKit)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtPartNo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPartsStockOrderAddLine.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPartsStockOrderAddLine"
        Me.Text = "Add Part No to Order"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.txtPartNo, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtQty, 0)
        Me.Controls.SetChildIndex(Me.btnAddKit, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.lblVin, 0)
        Me.Controls.SetChildIndex(Me.txtVin, 0)
        Me.Controls.SetChildIndex(Me.lblCle, 0)
        Me.Controls.SetChildIndex(Me.txtCle, 0)
        Me.Controls.SetChildIndex(Me.lblNRE, 0)
        Me.Controls.SetChildIndex(Me.txtNRE, 0)
        Me.Controls.SetChildIndex(Me.lblEmetteur, 0)
        Me.Controls.SetChildIndex(Me.txtEmetteur, 0)
        Me.Controls.SetChildIndex(Me.lblRoue, 0)
        Me.Controls.SetChildIndex(Me.txtRoue, 0)
        Me.Controls.SetChildIndex(Me.lblPneumatique, 0)
        Me.Controls.SetChildIndex(Me.txtPneumatique, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents txtPartNo As DorleVo.DmsTextBox
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents btnAddKit As DorleVo.DmsButton
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents txtVin As DorleVo.DmsTextBox
    Friend WithEvents lblVin As DorleVo.DmsLabel
    Friend WithEvents txtCle As DorleVo.DmsTextBox
    Friend WithEvents lblCle As DorleVo.DmsLabel
    Friend WithEvents txtNRE As DorleVo.DmsTextBox
    Friend WithEvents lblNRE As DorleVo.DmsLabel
    Friend WithEvents txtEmetteur As DorleVo.DmsTextBox
    Friend WithEvents lblEmetteur As DorleVo.DmsLabel
    Friend WithEvents txtRoue As DorleVo.DmsTextBox
    Friend WithEvents lblRoue As DorleVo.DmsLabel
    Friend WithEvents txtPneumatique As DorleVo.DmsTextBox
    Friend WithEvents lblPneumatique As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
End Class
