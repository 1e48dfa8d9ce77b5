<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VehicleSalesAnalysis
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableAnalysis As DorleVo.DmsTable
    Friend WithEvents txtStockNo As System.Windows.Forms.TextBox
    Friend WithEvents txtVehicle As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents TablePx As DorleVo.DmsTable
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderDate As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceDate As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliveryDate As System.Windows.Forms.TextBox
    Friend WithEvents txtClosedDate As System.Windows.Forms.TextBox
    Friend WithEvents txtRegNo As System.Windows.Forms.TextBox
    Friend WithEvents txtChassisNo As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents txtSalesPerson As System.Windows.Forms.TextBox
    Friend WithEvents btnSummaryAnalysis As DorleVo.DmsButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnClose As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehicleSalesAnalysis))
        Me.TableAnalysis = New DorleVo.DmsTable()
        Me.txtStockNo = New System.Windows.Forms.TextBox()
        Me.txtVehicle = New System.Windows.Forms.TextBox()
        Me.txtCustomer = New System.Windows.Forms.TextBox()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.TablePx = New DorleVo.DmsTable()
        Me.txtCategory = New System.Windows.Forms.TextBox()
        Me.txtOrderDate = New System.Windows.Forms.TextBox()
        Me.txtInvoiceDate = New System.Windows.Forms.TextBox()
        Me.txtDeliveryDate = New System.Windows.Forms.TextBox()
        Me.txtClosedDate = New System.Windows.Forms.TextBox()
        Me.txtRegNo = New System.Windows.Forms.TextBox()
        Me.txtChassisNo = New System.Windows.Forms.TextBox()
        Me.btnPrint = New DorleVo.DmsButton()
        Me.txtSalesPerson = New System.Windows.Forms.TextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnSummaryAnalysis = New DorleVo.DmsButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 685)
        Me.StatusBar1.Size = New System.Drawing.Size(153, 0)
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
        'TableAnalysis
        '
        Me.TableAnalysis.AllowManualSort = False
        Me.TableAnalysis.AllowMultiSelect = False
        Me.TableAnalysis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableAnalysis.Appearance.Options.UseFont = True
        Me.TableAnalysis.Backcolor = System.Drawing.Color.Empty
        Me.TableAnalysis.Checked = False
        Me.TableAnalysis.Cols = 0
        Me.TableAnalysis.ColumnAutoSize = True
        Me.TableAnalysis.DmsDataControl = Nothing
        Me.TableAnalysis.Location = New System.Drawing.Point(8, 127)
        Me.TableAnalysis.Name = "TableAnalysis"
        Me.TableAnalysis.NoRefresh = False
        Me.TableAnalysis.Size = New System.Drawing.Size(1326, 419)
        Me.TableAnalysis.TabIndex = 9
        Me.TableAnalysis.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'txtStockNo
        '
        Me.txtStockNo.BackColor = System.Drawing.Color.White
        Me.txtStockNo.Location = New System.Drawing.Point(121, 18)
        Me.txtStockNo.Name = "txtStockNo"
        Me.txtStockNo.ReadOnly = True
        Me.txtStockNo.Size = New System.Drawing.Size(72, 20)
        Me.txtStockNo.TabIndex = 1
        '
        'txtVehicle
        '
        Me.txtVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVehicle.BackColor = System.Drawing.Color.White
        Me.txtVehicle.Location = New System.Drawing.Point(585, 18)
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.ReadOnly = True
        Me.txtVehicle.Size = New System.Drawing.Size(749, 20)
        Me.txtVehicle.TabIndex = 3
        '
        'txtCustomer
        '
        Me.txtCustomer.BackColor = System.Drawing.Color.White
        Me.txtCustomer.Location = New System.Drawing.Point(121, 50)
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.ReadOnly = True
        Me.txtCustomer.Size = New System.Drawing.Size(352, 20)
        Me.txtCustomer.TabIndex = 4
        '
        'txtType
        '
        Me.txtType.BackColor = System.Drawing.Color.White
        Me.txtType.Location = New System.Drawing.Point(289, 18)
        Me.txtType.Name = "txtType"
        Me.txtType.ReadOnly = True
        Me.txtType.Size = New System.Drawing.Size(184, 20)
        Me.txtType.TabIndex = 2
        '
        'TablePx
        '
        Me.TablePx.AllowManualSort = False
        Me.TablePx.AllowMultiSelect = False
        Me.TablePx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TablePx.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TablePx.Appearance.Options.UseFont = True
        Me.TablePx.Backcolor = System.Drawing.Color.Empty
        Me.TablePx.Checked = False
        Me.TablePx.Cols = 0
        Me.TablePx.ColumnAutoSize = True
        Me.TablePx.DmsDataControl = Nothing
        Me.TablePx.Location = New System.Drawing.Point(8, 562)
        Me.TablePx.Name = "TablePx"
        Me.TablePx.NoRefresh = False
        Me.TablePx.Size = New System.Drawing.Size(1326, 64)
        Me.TablePx.TabIndex = 10
        Me.TablePx.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'txtCategory
        '
        Me.txtCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCategory.BackColor = System.Drawing.Color.White
        Me.txtCategory.Location = New System.Drawing.Point(68, 642)
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.ReadOnly = True
        Me.txtCategory.Size = New System.Drawing.Size(200, 20)
        Me.txtCategory.TabIndex = 11
        '
        'txtOrderDate
        '
        Me.txtOrderDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOrderDate.BackColor = System.Drawing.Color.White
        Me.txtOrderDate.Location = New System.Drawing.Point(353, 642)
        Me.txtOrderDate.Name = "txtOrderDate"
        Me.txtOrderDate.ReadOnly = True
        Me.txtOrderDate.Size = New System.Drawing.Size(80, 20)
        Me.txtOrderDate.TabIndex = 12
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceDate.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDate.Location = New System.Drawing.Point(697, 642)
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.ReadOnly = True
        Me.txtInvoiceDate.Size = New System.Drawing.Size(80, 20)
        Me.txtInvoiceDate.TabIndex = 14
        '
        'txtDeliveryDate
        '
        Me.txtDeliveryDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDeliveryDate.BackColor = System.Drawing.Color.White
        Me.txtDeliveryDate.Location = New System.Drawing.Point(521, 642)
        Me.txtDeliveryDate.Name = "txtDeliveryDate"
        Me.txtDeliveryDate.ReadOnly = True
        Me.txtDeliveryDate.Size = New System.Drawing.Size(80, 20)
        Me.txtDeliveryDate.TabIndex = 13
        '
        'txtClosedDate
        '
        Me.txtClosedDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtClosedDate.BackColor = System.Drawing.Color.White
        Me.txtClosedDate.Location = New System.Drawing.Point(878, 642)
        Me.txtClosedDate.Name = "txtClosedDate"
        Me.txtClosedDate.ReadOnly = True
        Me.txtClosedDate.Size = New System.Drawing.Size(80, 20)
        Me.txtClosedDate.TabIndex = 15
        '
        'txtRegNo
        '
        Me.txtRegNo.BackColor = System.Drawing.Color.White
        Me.txtRegNo.Location = New System.Drawing.Point(585, 50)
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.ReadOnly = True
        Me.txtRegNo.Size = New System.Drawing.Size(168, 20)
        Me.txtRegNo.TabIndex = 5
        '
        'txtChassisNo
        '
        Me.txtChassisNo.BackColor = System.Drawing.Color.White
        Me.txtChassisNo.Location = New System.Drawing.Point(585, 82)
        Me.txtChassisNo.Name = "txtChassisNo"
        Me.txtChassisNo.ReadOnly = True
        Me.txtChassisNo.Size = New System.Drawing.Size(168, 20)
        Me.txtChassisNo.TabIndex = 7
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(1166, 674)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'txtSalesPerson
        '
        Me.txtSalesPerson.BackColor = System.Drawing.Color.White
        Me.txtSalesPerson.Location = New System.Drawing.Point(121, 82)
        Me.txtSalesPerson.Name = "txtSalesPerson"
        Me.txtSalesPerson.ReadOnly = True
        Me.txtSalesPerson.Size = New System.Drawing.Size(352, 20)
        Me.txtSalesPerson.TabIndex = 6
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1262, 674)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnSummaryAnalysis
        '
        Me.btnSummaryAnalysis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSummaryAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSummaryAnalysis.Appearance.Options.UseFont = True
        Me.btnSummaryAnalysis.DefaultButton = False
        Me.btnSummaryAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSummaryAnalysis.Location = New System.Drawing.Point(1166, 71)
        Me.btnSummaryAnalysis.Name = "btnSummaryAnalysis"
        Me.btnSummaryAnalysis.Size = New System.Drawing.Size(168, 31)
        Me.btnSummaryAnalysis.TabIndex = 8
        Me.btnSummaryAnalysis.Text = "View Deal Summary"
        Me.btnSummaryAnalysis.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Stock No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(45, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Customer:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Sales Person:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(524, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Vehicle:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(234, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Type:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(522, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Reg No:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(506, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Chassis No:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 644)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Category:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(285, 645)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Order Date:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(441, 645)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Delivery Date:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(620, 645)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Invoice Date:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(804, 645)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Closed Date:"
        '
        'VehicleSalesAnalysis
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSummaryAnalysis)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtSalesPerson)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.txtChassisNo)
        Me.Controls.Add(Me.txtRegNo)
        Me.Controls.Add(Me.txtClosedDate)
        Me.Controls.Add(Me.txtDeliveryDate)
        Me.Controls.Add(Me.txtInvoiceDate)
        Me.Controls.Add(Me.txtOrderDate)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.txtCustomer)
        Me.Controls.Add(Me.txtVehicle)
        Me.Controls.Add(Me.txtStockNo)
        Me.Controls.Add(Me.TableAnalysis)
        Me.Controls.Add(Me.TablePx)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "VehicleSalesAnalysis"
        Me.Text = "Sales Profit Analysis"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TablePx, 0)
        Me.Controls.SetChildIndex(Me.TableAnalysis, 0)
        Me.Controls.SetChildIndex(Me.txtStockNo, 0)
        Me.Controls.SetChildIndex(Me.txtVehicle, 0)
        Me.Controls.SetChildIndex(Me.txtCustomer, 0)
        Me.Controls.SetChildIndex(Me.txtType, 0)
        Me.Controls.SetChildIndex(Me.txtCategory, 0)
        Me.Controls.SetChildIndex(Me.txtOrderDate, 0)
        Me.Controls.SetChildIndex(Me.txtInvoiceDate, 0)
        Me.Controls.SetChildIndex(Me.txtDeliveryDate, 0)
        Me.Controls.SetChildIndex(Me.txtClosedDate, 0)
        Me.Controls.SetChildIndex(Me.txtRegNo, 0)
        Me.Controls.SetChildIndex(Me.txtChassisNo, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.Controls.SetChildIndex(Me.txtSalesPerson, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnSummaryAnalysis, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
