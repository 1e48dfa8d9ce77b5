<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCustomerSearch
	Inherits TalvoTia.frmDmsBase

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  Friend WithEvents Label1 As DorleVo.DmsLabel
  Friend WithEvents btnSearch As DorleVo.DmsButton
  Friend WithEvents btnNewCustomer As DorleVo.DmsButton
  Friend WithEvents grdSearchList As DorleVo.DmsReport
  Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
  Friend WithEvents Label2 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
  Friend WithEvents Label3 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
  Friend WithEvents Label4 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
  Friend WithEvents Label5 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
  Friend WithEvents Label6 As DorleVo.DmsLabel
	Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents btnUpdate As DorleVo.DmsButton

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerSearch))
		Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
		Me.Label1 = New DorleVo.DmsLabel()
		Me.btnSearch = New DorleVo.DmsButton()
		Me.btnNewCustomer = New DorleVo.DmsButton()
		Me.grdSearchList = New DorleVo.DmsReport()
		Me.DmsTextBox1 = New DorleVo.DmsTextBox()
		Me.DmsTextBox2 = New DorleVo.DmsTextBox()
		Me.Label2 = New DorleVo.DmsLabel()
		Me.DmsTextBox3 = New DorleVo.DmsTextBox()
		Me.Label3 = New DorleVo.DmsLabel()
		Me.DmsTextBox4 = New DorleVo.DmsTextBox()
		Me.Label4 = New DorleVo.DmsLabel()
		Me.DmsTextBox5 = New DorleVo.DmsTextBox()
		Me.Label5 = New DorleVo.DmsLabel()
		Me.DmsTextBox6 = New DorleVo.DmsTextBox()
		Me.Label6 = New DorleVo.DmsLabel()
		Me.btnUpdate = New DorleVo.DmsButton()
		Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
		Me.BtnAddNewVehicle = New DorleVo.DmsButton()
		CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl2.SuspendLayout()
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
		'
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label1.ImageAlign = Nothing
    Me.Label1.Location = New System.Drawing.Point(20, 21)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(121, 13)
		Me.Label1.TabIndex = 99
		Me.Label1.Text = "Surname/Company Name"
    Me.Label1.TextAlign = Nothing
    '
    'btnSearch
    '
    Me.btnSearch.Appearance.BackColor = System.Drawing.Color.SeaGreen
		Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnSearch.Appearance.Options.UseBackColor = True
    Me.btnSearch.Appearance.Options.UseFont = True
    Me.btnSearch.DefaultButton = True
    Me.btnSearch.DmsDataControl = Nothing
		Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnSearch.Location = New System.Drawing.Point(726, 85)
		Me.btnSearch.Name = "btnSearch"
		Me.btnSearch.Size = New System.Drawing.Size(96, 23)
		Me.btnSearch.TabIndex = 3
		Me.btnSearch.Text = "&Search"
    Me.btnSearch.UseVisualStyleBackColor = False
    '
    'btnNewCustomer
    '
    Me.btnNewCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnNewCustomer.Appearance.Options.UseFont = True
    Me.btnNewCustomer.DefaultButton = False
    Me.btnNewCustomer.DmsDataControl = Nothing
    Me.btnNewCustomer.Enabled = False
    Me.btnNewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnNewCustomer.Location = New System.Drawing.Point(830, 85)
    Me.btnNewCustomer.Name = "btnNewCustomer"
    Me.btnNewCustomer.Size = New System.Drawing.Size(104, 23)
    Me.btnNewCustomer.TabIndex = 4
    Me.btnNewCustomer.Text = "&New Customer"
    Me.btnNewCustomer.UseVisualStyleBackColor = False
    '
    'grdSearchList
    '
    Me.grdSearchList.AllowColumnMove = True
    Me.grdSearchList.AllowSort = False
    Me.grdSearchList.AllowUpdate = False
    Me.grdSearchList.AllowUpdateOnBlur = False
    Me.grdSearchList.AlternatingRows = True
    Me.grdSearchList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.grdSearchList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.grdSearchList.Appearance.Options.UseFont = True
    Me.grdSearchList.AutoFilter = True
    Me.grdSearchList.CaptionHeight = 17
    Me.grdSearchList.CollapseColor = System.Drawing.Color.Black
    Me.grdSearchList.ComboBoxSource = Nothing
    Me.grdSearchList.Cursor = System.Windows.Forms.Cursors.Default
    Me.grdSearchList.DataMember = Nothing
    Me.grdSearchList.DataSource = Nothing
    Me.grdSearchList.DataView = Nothing
    clsDmsData1.NoEvents = False
    clsDmsData1.OperatingSilent = False
    clsDmsData1.SessionId = Nothing
    Me.grdSearchList.DmsDataControl = clsDmsData1
    Me.grdSearchList.ExpandColor = System.Drawing.Color.Black
    Me.grdSearchList.ExportInProgress = False
    Me.grdSearchList.FetchRowStyles = True
    Me.grdSearchList.FilterBar = False
    Me.grdSearchList.GroupBar = False
    Me.grdSearchList.GroupByCaption = "Drag a column header here to group by that column"
    Me.grdSearchList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SelectedRows
    Me.grdSearchList.Heading = "Report"
    Me.grdSearchList.Location = New System.Drawing.Point(10, 143)
    Me.grdSearchList.LookupDataSource = Nothing
    Me.grdSearchList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
    Me.grdSearchList.MarqueeStyle = Nothing
    Me.grdSearchList.MultiSelect = False
    Me.grdSearchList.Name = "grdSearchList"
    Me.grdSearchList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.grdSearchList.ScrollTrack = False
    Me.grdSearchList.ShowSelectedCell = True
    Me.grdSearchList.Size = New System.Drawing.Size(1343, 578)
    Me.grdSearchList.SourceDataView = Nothing
    Me.grdSearchList.TabIndex = 9
    Me.grdSearchList.ToolTipController = Nothing
    Me.grdSearchList.WrapCellPointer = True
    '
    'DmsTextBox1
    '
    Me.DmsTextBox1.AIPrompt = ""
    Me.DmsTextBox1.Amc = CType(1, Byte)
    Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox1.Appearance.Options.UseFont = True
    Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox1.DmsDataControl = Nothing
    Me.DmsTextBox1.HintText = ""
    Me.DmsTextBox1.IsModified = False
    Me.DmsTextBox1.IsSage = False
    Me.DmsTextBox1.Location = New System.Drawing.Point(156, 21)
    Me.DmsTextBox1.MultiLine = False
    Me.DmsTextBox1.MultiLineSeperator = "ü"
    Me.DmsTextBox1.Name = "DmsTextBox1"
    Me.DmsTextBox1.Password = False
    Me.DmsTextBox1.RecordName = "Xref"
    Me.DmsTextBox1.SelectionStart = 0
    Me.DmsTextBox1.Size = New System.Drawing.Size(208, 24)
    Me.DmsTextBox1.Svmc = CType(0, Byte)
    Me.DmsTextBox1.TabIndex = 1
    Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.CustomerSurname
    Me.DmsTextBox1.Vmc = CType(0, Byte)
    Me.DmsTextBox1.WordWrap = False
    '
    'DmsTextBox2
    '
    Me.DmsTextBox2.AIPrompt = ""
    Me.DmsTextBox2.Amc = CType(2, Byte)
    Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox2.Appearance.Options.UseFont = True
    Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox2.DmsDataControl = Nothing
    Me.DmsTextBox2.HintText = ""
    Me.DmsTextBox2.IsModified = False
    Me.DmsTextBox2.IsSage = False
    Me.DmsTextBox2.Location = New System.Drawing.Point(516, 21)
    Me.DmsTextBox2.MultiLine = False
    Me.DmsTextBox2.MultiLineSeperator = "ü"
    Me.DmsTextBox2.Name = "DmsTextBox2"
    Me.DmsTextBox2.Password = False
    Me.DmsTextBox2.RecordName = "Xref"
    Me.DmsTextBox2.SelectionStart = 0
    Me.DmsTextBox2.Size = New System.Drawing.Size(160, 24)
    Me.DmsTextBox2.Svmc = CType(0, Byte)
    Me.DmsTextBox2.TabIndex = 2
    Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.CustomerFirstName
    Me.DmsTextBox2.Vmc = CType(0, Byte)
    Me.DmsTextBox2.WordWrap = False
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(396, 21)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(81, 13)
    Me.Label2.TabIndex = 99
    Me.Label2.Text = "Initial/First Name"
    Me.Label2.TextAlign = Nothing
    '
    'DmsTextBox3
    '
    Me.DmsTextBox3.AIPrompt = ""
    Me.DmsTextBox3.Amc = CType(3, Byte)
    Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox3.Appearance.Options.UseFont = True
    Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox3.DmsDataControl = Nothing
    Me.DmsTextBox3.HintText = ""
    Me.DmsTextBox3.IsModified = False
    Me.DmsTextBox3.IsSage = False
    Me.DmsTextBox3.Location = New System.Drawing.Point(840, 21)
    Me.DmsTextBox3.MultiLine = False
    Me.DmsTextBox3.MultiLineSeperator = "ü"
    Me.DmsTextBox3.Name = "DmsTextBox3"
    Me.DmsTextBox3.Password = False
    Me.DmsTextBox3.RecordName = "Xref"
    Me.DmsTextBox3.SelectionStart = 0
    Me.DmsTextBox3.Size = New System.Drawing.Size(208, 24)
    Me.DmsTextBox3.Svmc = CType(0, Byte)
    Me.DmsTextBox3.TabIndex = 3
    Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.CustomerPostcode
    Me.DmsTextBox3.Vmc = CType(0, Byte)
    Me.DmsTextBox3.WordWrap = False
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(708, 21)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(125, 13)
    Me.Label3.TabIndex = 99
    Me.Label3.Text = "Post Code or House Name"
    Me.Label3.TextAlign = Nothing
    '
    'DmsTextBox4
    '
    Me.DmsTextBox4.AIPrompt = ""
    Me.DmsTextBox4.Amc = CType(4, Byte)
    Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox4.Appearance.Options.UseFont = True
    Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox4.DmsDataControl = Nothing
    Me.DmsTextBox4.HintText = ""
    Me.DmsTextBox4.IsModified = False
    Me.DmsTextBox4.IsSage = False
    Me.DmsTextBox4.Location = New System.Drawing.Point(156, 53)
    Me.DmsTextBox4.MultiLine = False
    Me.DmsTextBox4.MultiLineSeperator = "ü"
    Me.DmsTextBox4.Name = "DmsTextBox4"
    Me.DmsTextBox4.Password = False
    Me.DmsTextBox4.RecordName = "Xref"
    Me.DmsTextBox4.SelectionStart = 0
    Me.DmsTextBox4.Size = New System.Drawing.Size(160, 24)
    Me.DmsTextBox4.Svmc = CType(0, Byte)
    Me.DmsTextBox4.TabIndex = 6
    Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.None
    Me.DmsTextBox4.Vmc = CType(0, Byte)
    Me.DmsTextBox4.WordWrap = False
    '
    'Label4
    '
    Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label4.ImageAlign = Nothing
    Me.Label4.Location = New System.Drawing.Point(20, 53)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(50, 13)
    Me.Label4.TabIndex = 99
    Me.Label4.Text = "Telephone"
    Me.Label4.TextAlign = Nothing
    '
    'DmsTextBox5
    '
    Me.DmsTextBox5.AIPrompt = ""
    Me.DmsTextBox5.Amc = CType(5, Byte)
    Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox5.Appearance.Options.UseFont = True
    Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox5.DmsDataControl = Nothing
    Me.DmsTextBox5.HintText = ""
    Me.DmsTextBox5.IsModified = False
    Me.DmsTextBox5.IsSage = False
    Me.DmsTextBox5.Location = New System.Drawing.Point(516, 53)
    Me.DmsTextBox5.MultiLine = False
    Me.DmsTextBox5.MultiLineSeperator = "ü"
    Me.DmsTextBox5.Name = "DmsTextBox5"
    Me.DmsTextBox5.Password = False
    Me.DmsTextBox5.RecordName = "Xref"
    Me.DmsTextBox5.SelectionStart = 0
    Me.DmsTextBox5.Size = New System.Drawing.Size(160, 24)
    Me.DmsTextBox5.Svmc = CType(0, Byte)
    Me.DmsTextBox5.TabIndex = 7
    Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.CustomerPostcode
    Me.DmsTextBox5.Vmc = CType(0, Byte)
    Me.DmsTextBox5.WordWrap = False
    '
    'Label5
    '
    Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label5.ImageAlign = Nothing
    Me.Label5.Location = New System.Drawing.Point(396, 53)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(35, 13)
    Me.Label5.TabIndex = 99
    Me.Label5.Text = "Reg No"
    Me.Label5.TextAlign = Nothing
    '
    'DmsTextBox6
    '
    Me.DmsTextBox6.AIPrompt = ""
    Me.DmsTextBox6.Amc = CType(6, Byte)
    Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox6.Appearance.Options.UseFont = True
    Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox6.DmsDataControl = Nothing
    Me.DmsTextBox6.HintText = ""
    Me.DmsTextBox6.IsModified = False
    Me.DmsTextBox6.IsSage = False
    Me.DmsTextBox6.Location = New System.Drawing.Point(156, 85)
    Me.DmsTextBox6.MultiLine = False
    Me.DmsTextBox6.MultiLineSeperator = "ü"
    Me.DmsTextBox6.Name = "DmsTextBox6"
    Me.DmsTextBox6.Password = False
    Me.DmsTextBox6.RecordName = "Xref"
    Me.DmsTextBox6.SelectionStart = 0
    Me.DmsTextBox6.Size = New System.Drawing.Size(160, 24)
    Me.DmsTextBox6.Svmc = CType(0, Byte)
    Me.DmsTextBox6.TabIndex = 8
    Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.None
    Me.DmsTextBox6.Vmc = CType(0, Byte)
    Me.DmsTextBox6.WordWrap = False
    '
    'Label6
    '
    Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label6.ImageAlign = Nothing
    Me.Label6.Location = New System.Drawing.Point(20, 85)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(28, 13)
    Me.Label6.TabIndex = 99
    Me.Label6.Text = "Other"
    Me.Label6.TextAlign = Nothing
    '
    'btnUpdate
    '
    Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnUpdate.Appearance.Options.UseFont = True
    Me.btnUpdate.DefaultButton = False
    Me.btnUpdate.DmsDataControl = Nothing
    Me.btnUpdate.Enabled = False
    Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnUpdate.Location = New System.Drawing.Point(942, 85)
    Me.btnUpdate.Name = "btnUpdate"
    Me.btnUpdate.Size = New System.Drawing.Size(104, 23)
    Me.btnUpdate.TabIndex = 9
    Me.btnUpdate.Text = "Update Record"
    Me.btnUpdate.UseVisualStyleBackColor = False
    '
    'PanelControl2
    '
    Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PanelControl2.Controls.Add(Me.BtnAddNewVehicle)
    Me.PanelControl2.Controls.Add(Me.Label1)
    Me.PanelControl2.Controls.Add(Me.btnUpdate)
    Me.PanelControl2.Controls.Add(Me.btnSearch)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox6)
    Me.PanelControl2.Controls.Add(Me.btnNewCustomer)
    Me.PanelControl2.Controls.Add(Me.Label6)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox1)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox5)
    Me.PanelControl2.Controls.Add(Me.Label2)
    Me.PanelControl2.Controls.Add(Me.Label5)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox2)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox4)
    Me.PanelControl2.Controls.Add(Me.Label3)
    Me.PanelControl2.Controls.Add(Me.Label4)
    Me.PanelControl2.Controls.Add(Me.DmsTextBox3)
    Me.PanelControl2.Location = New System.Drawing.Point(8, 7)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(1345, 127)
    Me.PanelControl2.TabIndex = 18
    '
    'BtnAddNewVehicle
    '
    Me.BtnAddNewVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnAddNewVehicle.Appearance.Options.UseFont = True
    Me.BtnAddNewVehicle.DefaultButton = False
    Me.BtnAddNewVehicle.DmsDataControl = Nothing
    Me.BtnAddNewVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.BtnAddNewVehicle.Location = New System.Drawing.Point(616, 85)
    Me.BtnAddNewVehicle.Name = "BtnAddNewVehicle"
    Me.BtnAddNewVehicle.Size = New System.Drawing.Size(104, 23)
    Me.BtnAddNewVehicle.TabIndex = 100
    Me.BtnAddNewVehicle.Text = "&Add New Vehicle"
    Me.BtnAddNewVehicle.UseVisualStyleBackColor = False
    Me.BtnAddNewVehicle.Visible = False
    '
    'frmCustomerSearch
    '
    Me.AcceptButton = Me.btnSearch
    Me.Appearance.BackColor = System.Drawing.Color.White
    Me.Appearance.Options.UseBackColor = True
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(1361, 729)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.grdSearchList)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerSearch.IconOptions.Icon"), System.Drawing.Icon)
    Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerSearch.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    Me.LookAndFeel.SkinName = "Office 2010 Blue"
    Me.LookAndFeel.UseDefaultLookAndFeel = False
    Me.Name = "frmCustomerSearch"
    Me.Text = " Customer Search"
    Me.Controls.SetChildIndex(Me.grdSearchList, 0)
    Me.Controls.SetChildIndex(Me.PanelControl2, 0)
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    Me.PanelControl2.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents BtnAddNewVehicle As DorleVo.DmsButton
End Class
