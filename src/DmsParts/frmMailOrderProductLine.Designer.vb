<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailOrderProductLine
    Inherits TALVOTIA.frmDmsBase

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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddNote As DorleVo.DmsButton
    Friend WithEvents tabOrder As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtProductCode As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents txtDeliverDirect As DORLEVO.DmsCheckBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents txtRetailPrice As DorleVo.DmsTextBox
    Friend WithEvents txtSalePrice As DorleVo.DmsTextBox
    Friend WithEvents txtLineTotal As DorleVo.DmsTextBox
    Friend WithEvents txtQtyOrdered As DorleVo.DmsTextBox
    Friend WithEvents txtUpdatedQty As DorleVo.DmsTextBox
    Friend WithEvents txtQtyDespatched As DorleVo.DmsTextBox
    Friend WithEvents txtSupplier As DorleVo.DmsAccountList
    Friend WithEvents txtOrderNo As DorleVo.DmsTextBox
    Friend WithEvents txtDateOrdered As DorleVo.DmsTextBox
    Friend WithEvents txtDateExpected As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtNewNote As DorleVo.DmsTextBox
    Friend WithEvents tblNotes As DorleVo.DmsTable
    Friend WithEvents tabGroupStock As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptGroupStock As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailOrderProductLine))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.txtNewNote = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.btnAddNote = New DorleVo.DmsButton()
        Me.tblNotes = New DorleVo.DmsTable()
        Me.tabOrder = New DevExpress.XtraTab.XtraTabPage()
        Me.txtDeliverDirect = New DorleVo.DmsCheckBox()
        Me.txtDateExpected = New DorleVo.DmsTextBox()
        Me.txtDateOrdered = New DorleVo.DmsTextBox()
        Me.txtOrderNo = New DorleVo.DmsTextBox()
        Me.txtSupplier = New DorleVo.DmsAccountList()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.tabGroupStock = New DevExpress.XtraTab.XtraTabPage()
        Me.rptGroupStock = New DorleVo.DmsReport()
        Me.txtProductCode = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.txtRetailPrice = New DorleVo.DmsTextBox()
        Me.txtSalePrice = New DorleVo.DmsTextBox()
        Me.txtLineTotal = New DorleVo.DmsTextBox()
        Me.txtQtyOrdered = New DorleVo.DmsTextBox()
        Me.txtUpdatedQty = New DorleVo.DmsTextBox()
        Me.txtQtyDespatched = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.tabOrder.SuspendLayout()
        CType(Me.txtDeliverDirect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGroupStock.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 542)
        Me.StatusBar1.Size = New System.Drawing.Size(704, 24)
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
        Me.Label1.Location = New System.Drawing.Point(24, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Product Code"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 64)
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
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Retail Price"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(232, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Sale Price"
        Me.Label4.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(408, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Line Total"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Qty Ordered"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(232, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Updated Qty"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(400, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Despatched"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(528, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Outstanding"
        Me.Label10.TextAlign = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(24, 168)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabNotes
        Me.TabControl1.Size = New System.Drawing.Size(664, 312)
        Me.TabControl1.TabIndex = 11
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabNotes, Me.tabOrder, Me.tabGroupStock})
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.txtNewNote)
        Me.tabNotes.Controls.Add(Me.Label14)
        Me.tabNotes.Controls.Add(Me.btnAddNote)
        Me.tabNotes.Controls.Add(Me.tblNotes)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(658, 284)
        Me.tabNotes.Text = "Notes"
        '
        'txtNewNote
        '
        Me.txtNewNote.Amc = 1
        Me.txtNewNote.BackColor = System.Drawing.Color.Transparent
        Me.txtNewNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewNote.IsSage = False
        Me.txtNewNote.Location = New System.Drawing.Point(120, 256)
        Me.txtNewNote.MultiLine = False
        Me.txtNewNote.MultiLineSeperator = "ü"
        Me.txtNewNote.Name = "txtNewNote"
        Me.txtNewNote.Password = False
        Me.txtNewNote.RecordName = "Note"
        Me.txtNewNote.SelectionStart = 0
        Me.txtNewNote.Size = New System.Drawing.Size(440, 24)
        Me.txtNewNote.Svmc = 0
        Me.txtNewNote.TabIndex = 3
        Me.txtNewNote.Type = Global.DorleVo.DmsTextBox.DataType.[Char]
        Me.txtNewNote.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(8, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "New Note"
        Me.Label14.TextAlign = Nothing
        '
        'btnAddNote
        '
        Me.btnAddNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNote.Appearance.Options.UseFont = True
        Me.btnAddNote.DefaultButton = False
        Me.btnAddNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNote.Location = New System.Drawing.Point(576, 256)
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNote.TabIndex = 1
        Me.btnAddNote.Text = "Add"
        Me.btnAddNote.UseVisualStyleBackColor = False
        '
        'tblNotes
        '
        Me.tblNotes.AllowManualSort = False
        Me.tblNotes.AllowMultiSelect = False
        Me.tblNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNotes.Appearance.Options.UseFont = True
        Me.tblNotes.Backcolor = System.Drawing.Color.Empty
        Me.tblNotes.Checked = False
        Me.tblNotes.Cols = 0
        Me.tblNotes.ColumnAutoSize = True
        Me.tblNotes.DmsDataControl = Nothing
        Me.tblNotes.Location = New System.Drawing.Point(8, 8)
        Me.tblNotes.Name = "tblNotes"
        Me.tblNotes.NoRefresh = False
        Me.tblNotes.Size = New System.Drawing.Size(560, 184)
        Me.tblNotes.TabIndex = 0
        Me.tblNotes.TableStyle = Global.DorleVo.DmsTable.Style.WindowsXPBitmap
        '
        'tabOrder
        '
        Me.tabOrder.Controls.Add(Me.txtDeliverDirect)
        Me.tabOrder.Controls.Add(Me.txtDateExpected)
        Me.tabOrder.Controls.Add(Me.txtDateOrdered)
        Me.tabOrder.Controls.Add(Me.txtOrderNo)
        Me.tabOrder.Controls.Add(Me.txtSupplier)
        Me.tabOrder.Controls.Add(Me.Label15)
        Me.tabOrder.Controls.Add(Me.Label13)
        Me.tabOrder.Controls.Add(Me.Label12)
        Me.tabOrder.Controls.Add(Me.Label11)
        Me.tabOrder.Name = "tabOrder"
        Me.tabOrder.Size = New System.Drawing.Size(658, 284)
        Me.tabOrder.Text = "Orders"
        '
        'txtDeliverDirect
        '
        Me.txtDeliverDirect.Amc = 39
        Me.txtDeliverDirect.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtDeliverDirect.enabled = True
        Me.txtDeliverDirect.FlatStyle = "Flat"
        Me.txtDeliverDirect.Location = New System.Drawing.Point(8, 136)
        Me.txtDeliverDirect.Name = "txtDeliverDirect"
        Me.txtDeliverDirect.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeliverDirect.Properties.Appearance.Options.UseFont = True
        Me.txtDeliverDirect.Properties.Caption = "Deliver Direct?"
        Me.txtDeliverDirect.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDeliverDirect.RecordName = "MailOrder"
        Me.txtDeliverDirect.Size = New System.Drawing.Size(152, 19)
        Me.txtDeliverDirect.Svmc = 0
        Me.txtDeliverDirect.TabIndex = 20
        Me.txtDeliverDirect.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDeliverDirect.TextImageRelation = Nothing
        Me.txtDeliverDirect.UseVisualStyleBackColor = False
        Me.txtDeliverDirect.Vmc = 1
        '
        'txtDateExpected
        '
        Me.txtDateExpected.Amc = 37
        Me.txtDateExpected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateExpected.IsSage = False
        Me.txtDateExpected.Location = New System.Drawing.Point(144, 104)
        Me.txtDateExpected.MultiLine = False
        Me.txtDateExpected.MultiLineSeperator = "ü"
        Me.txtDateExpected.Name = "txtDateExpected"
        Me.txtDateExpected.Password = False
        Me.txtDateExpected.RecordName = "MailOrder"
        Me.txtDateExpected.SelectionStart = 0
        Me.txtDateExpected.Size = New System.Drawing.Size(96, 24)
        Me.txtDateExpected.Svmc = 0
        Me.txtDateExpected.TabIndex = 19
        Me.txtDateExpected.Type = Global.DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDateExpected.Vmc = 1
        '
        'txtDateOrdered
        '
        Me.txtDateOrdered.Amc = 36
        Me.txtDateOrdered.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateOrdered.IsSage = False
        Me.txtDateOrdered.Location = New System.Drawing.Point(144, 72)
        Me.txtDateOrdered.MultiLine = False
        Me.txtDateOrdered.MultiLineSeperator = "ü"
        Me.txtDateOrdered.Name = "txtDateOrdered"
        Me.txtDateOrdered.Password = False
        Me.txtDateOrdered.RecordName = "MailOrder"
        Me.txtDateOrdered.SelectionStart = 0
        Me.txtDateOrdered.Size = New System.Drawing.Size(96, 24)
        Me.txtDateOrdered.Svmc = 0
        Me.txtDateOrdered.TabIndex = 18
        Me.txtDateOrdered.Type = Global.DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDateOrdered.Vmc = 1
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Amc = 38
        Me.txtOrderNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderNo.IsSage = False
        Me.txtOrderNo.Location = New System.Drawing.Point(144, 40)
        Me.txtOrderNo.MultiLine = False
        Me.txtOrderNo.MultiLineSeperator = "ü"
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Password = False
        Me.txtOrderNo.RecordName = "MailOrder"
        Me.txtOrderNo.SelectionStart = 0
        Me.txtOrderNo.Size = New System.Drawing.Size(128, 24)
        Me.txtOrderNo.Svmc = 0
        Me.txtOrderNo.TabIndex = 17
        Me.txtOrderNo.Type = Global.DorleVo.DmsTextBox.DataType.[Char]
        Me.txtOrderNo.Vmc = 1
        '
        'txtSupplier
        '
        Me.txtSupplier.AllCompanies = False
        Me.txtSupplier.Amc = 35
        Me.txtSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSupplier.Location = New System.Drawing.Point(144, 8)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.RecordName = "MailOrder"
        Me.txtSupplier.Size = New System.Drawing.Size(312, 24)
        Me.txtSupplier.Svmc = 0
        Me.txtSupplier.TabIndex = 16
        Me.txtSupplier.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.txtSupplier.Vmc = 1
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Order No"
        Me.Label15.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Date Expected"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Date Ordered"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Supplier Ordered From"
        Me.Label11.TextAlign = Nothing
        '
        'tabGroupStock
        '
        Me.tabGroupStock.Controls.Add(Me.rptGroupStock)
        Me.tabGroupStock.Name = "tabGroupStock"
        Me.tabGroupStock.Size = New System.Drawing.Size(658, 284)
        Me.tabGroupStock.Text = "Group Stock"
        '
        'rptGroupStock
        '
        Me.rptGroupStock.AllowColumnMove = True
        Me.rptGroupStock.AllowSort = False
        Me.rptGroupStock.AllowUpdate = False
        Me.rptGroupStock.AllowUpdateOnBlur = False
        Me.rptGroupStock.AlternatingRows = False
        Me.rptGroupStock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGroupStock.Appearance.Options.UseFont = True
        Me.rptGroupStock.AutoFilter = True
        Me.rptGroupStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptGroupStock.CaptionHeight = 17
        Me.rptGroupStock.CollapseColor = System.Drawing.Color.Black
        Me.rptGroupStock.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGroupStock.DataMember = ""
        Me.rptGroupStock.DataSource = Nothing
        Me.rptGroupStock.DataView = Nothing
        Me.rptGroupStock.DmsDataControl = Nothing
        Me.rptGroupStock.ExpandColor = System.Drawing.Color.Black
        Me.rptGroupStock.FetchRowStyles = True
        Me.rptGroupStock.FilterBar = False
        Me.rptGroupStock.GroupBar = False
        Me.rptGroupStock.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptGroupStock.GroupSummary = Global.DorleVo.DmsReport.GroupFooterMode.Always
        Me.rptGroupStock.Heading = "Report"
        Me.rptGroupStock.Location = New System.Drawing.Point(8, 8)
        Me.rptGroupStock.MarqueeStyle = Nothing
        Me.rptGroupStock.MultiSelect = False
        Me.rptGroupStock.Name = "rptGroupStock"
        Me.rptGroupStock.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGroupStock.ScrollTrack = False
        Me.rptGroupStock.ShowSelectedCell = True
        Me.rptGroupStock.Size = New System.Drawing.Size(640, 272)
        Me.rptGroupStock.SourceDataView = Nothing
        Me.rptGroupStock.TabIndex = 0
        Me.rptGroupStock.WrapCellPointer = True
        '
        'txtProductCode
        '
        Me.txtProductCode.Amc = 13
        Me.txtProductCode.Enabled = False
        Me.txtProductCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductCode.IsSage = False
        Me.txtProductCode.Location = New System.Drawing.Point(128, 32)
        Me.txtProductCode.MultiLine = False
        Me.txtProductCode.MultiLineSeperator = "ü"
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Password = False
        Me.txtProductCode.RecordName = "MailOrder"
        Me.txtProductCode.SelectionStart = 0
        Me.txtProductCode.Size = New System.Drawing.Size(312, 24)
        Me.txtProductCode.Svmc = 0
        Me.txtProductCode.TabIndex = 1
        Me.txtProductCode.Type = Global.DorleVo.DmsTextBox.DataType.[Char]
        Me.txtProductCode.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 3
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 64)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Part"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = Global.DorleVo.DmsTextBox.DataType.[Char]
        Me.DmsTextBox1.Vmc = 1
        '
        'txtRetailPrice
        '
        Me.txtRetailPrice.Amc = 14
        Me.txtRetailPrice.Enabled = False
        Me.txtRetailPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetailPrice.IsSage = False
        Me.txtRetailPrice.Location = New System.Drawing.Point(128, 96)
        Me.txtRetailPrice.MultiLine = False
        Me.txtRetailPrice.MultiLineSeperator = "ü"
        Me.txtRetailPrice.Name = "txtRetailPrice"
        Me.txtRetailPrice.Password = False
        Me.txtRetailPrice.RecordName = "MailOrder"
        Me.txtRetailPrice.SelectionStart = 0
        Me.txtRetailPrice.Size = New System.Drawing.Size(80, 24)
        Me.txtRetailPrice.Svmc = 0
        Me.txtRetailPrice.TabIndex = 3
        Me.txtRetailPrice.Type = Global.DorleVo.DmsTextBox.DataType.Numeric
        Me.txtRetailPrice.Vmc = 1
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Amc = 15
        Me.txtSalePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalePrice.IsSage = False
        Me.txtSalePrice.Location = New System.Drawing.Point(304, 96)
        Me.txtSalePrice.MultiLine = False
        Me.txtSalePrice.MultiLineSeperator = "ü"
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Password = False
        Me.txtSalePrice.RecordName = "MailOrder"
        Me.txtSalePrice.SelectionStart = 0
        Me.txtSalePrice.Size = New System.Drawing.Size(80, 24)
        Me.txtSalePrice.Svmc = 0
        Me.txtSalePrice.TabIndex = 4
        Me.txtSalePrice.Type = Global.DorleVo.DmsTextBox.DataType.Numeric
        Me.txtSalePrice.Vmc = 1
        '
        'txtLineTotal
        '
        Me.txtLineTotal.Amc = 1
        Me.txtLineTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineTotal.IsSage = False
        Me.txtLineTotal.Location = New System.Drawing.Point(472, 96)
        Me.txtLineTotal.MultiLine = False
        Me.txtLineTotal.MultiLineSeperator = "ü"
        Me.txtLineTotal.Name = "txtLineTotal"
        Me.txtLineTotal.Password = False
        Me.txtLineTotal.RecordName = "Total"
        Me.txtLineTotal.SelectionStart = 0
        Me.txtLineTotal.Size = New System.Drawing.Size(80, 24)
        Me.txtLineTotal.Svmc = 0
        Me.txtLineTotal.TabIndex = 5
        Me.txtLineTotal.Type = Global.DorleVo.DmsTextBox.DataType.Numeric
        Me.txtLineTotal.Vmc = 1
        '
        'txtQtyOrdered
        '
        Me.txtQtyOrdered.Amc = 18
        Me.txtQtyOrdered.Enabled = False
        Me.txtQtyOrdered.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyOrdered.IsSage = False
        Me.txtQtyOrdered.Location = New System.Drawing.Point(128, 128)
        Me.txtQtyOrdered.MultiLine = False
        Me.txtQtyOrdered.MultiLineSeperator = "ü"
        Me.txtQtyOrdered.Name = "txtQtyOrdered"
        Me.txtQtyOrdered.Password = False
        Me.txtQtyOrdered.RecordName = "MailOrder"
        Me.txtQtyOrdered.SelectionStart = 0
        Me.txtQtyOrdered.Size = New System.Drawing.Size(48, 24)
        Me.txtQtyOrdered.Svmc = 0
        Me.txtQtyOrdered.TabIndex = 6
        Me.txtQtyOrdered.Type = Global.DorleVo.DmsTextBox.DataType.[Long]
        Me.txtQtyOrdered.Vmc = 1
        '
        'txtUpdatedQty
        '
        Me.txtUpdatedQty.Amc = 19
        Me.txtUpdatedQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpdatedQty.IsSage = False
        Me.txtUpdatedQty.Location = New System.Drawing.Point(304, 128)
        Me.txtUpdatedQty.MultiLine = False
        Me.txtUpdatedQty.MultiLineSeperator = "ü"
        Me.txtUpdatedQty.Name = "txtUpdatedQty"
        Me.txtUpdatedQty.Password = False
        Me.txtUpdatedQty.RecordName = "MailOrder"
        Me.txtUpdatedQty.SelectionStart = 0
        Me.txtUpdatedQty.Size = New System.Drawing.Size(48, 24)
        Me.txtUpdatedQty.Svmc = 0
        Me.txtUpdatedQty.TabIndex = 7
        Me.txtUpdatedQty.Type = Global.DorleVo.DmsTextBox.DataType.[Long]
        Me.txtUpdatedQty.Vmc = 1
        '
        'txtQtyDespatched
        '
        Me.txtQtyDespatched.Amc = 20
        Me.txtQtyDespatched.Enabled = False
        Me.txtQtyDespatched.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyDespatched.IsSage = False
        Me.txtQtyDespatched.Location = New System.Drawing.Point(472, 128)
        Me.txtQtyDespatched.MultiLine = False
        Me.txtQtyDespatched.MultiLineSeperator = "ü"
        Me.txtQtyDespatched.Name = "txtQtyDespatched"
        Me.txtQtyDespatched.Password = False
        Me.txtQtyDespatched.RecordName = "MailOrder"
        Me.txtQtyDespatched.SelectionStart = 0
        Me.txtQtyDespatched.Size = New System.Drawing.Size(48, 24)
        Me.txtQtyDespatched.Svmc = 0
        Me.txtQtyDespatched.TabIndex = 8
        Me.txtQtyDespatched.Type = Global.DorleVo.DmsTextBox.DataType.[Long]
        Me.txtQtyDespatched.Vmc = 1
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(592, 128)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Total"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = Global.DorleVo.DmsTextBox.DataType.[Long]
        Me.DmsTextBox9.Vmc = 1
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(616, 504)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 22
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmMailOrderProductLine
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 566)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.txtQtyDespatched)
        Me.Controls.Add(Me.txtUpdatedQty)
        Me.Controls.Add(Me.txtQtyOrdered)
        Me.Controls.Add(Me.txtLineTotal)
        Me.Controls.Add(Me.txtSalePrice)
        Me.Controls.Add(Me.txtRetailPrice)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.txtProductCode)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMailOrderProductLine"
        Me.Text = "Update Mailorder Order Line"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.txtProductCode, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.txtRetailPrice, 0)
        Me.Controls.SetChildIndex(Me.txtSalePrice, 0)
        Me.Controls.SetChildIndex(Me.txtLineTotal, 0)
        Me.Controls.SetChildIndex(Me.txtQtyOrdered, 0)
        Me.Controls.SetChildIndex(Me.txtUpdatedQty, 0)
        Me.Controls.SetChildIndex(Me.txtQtyDespatched, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabNotes.ResumeLayout(False)
        Me.tabNotes.PerformLayout()
        Me.tabOrder.ResumeLayout(False)
        Me.tabOrder.PerformLayout()
        CType(Me.txtDeliverDirect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGroupStock.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
