Partial Class frmSetupDocmail
	Inherits frmDmsBase

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents Label1 As DorleVo.DmsLabel
	Friend WithEvents dmsTableTemplates As DorleVo.DmsTable
	Friend WithEvents DmsBtnAddTemplate As DorleVo.DmsButton
	Friend WithEvents openFileDialog As OpenFileDialog
	Friend WithEvents dmsBtnTest As DorleVo.DmsButton
	Friend WithEvents Label4 As DorleVo.DmsLabel
	Friend WithEvents Panel1 As Panel
	Friend WithEvents lblTestInfo As DorleVo.DmsLabel
	Friend WithEvents Panel2 As Panel
	Friend WithEvents Panel3 As Panel
	Friend WithEvents Label2 As DorleVo.DmsLabel
	Friend WithEvents lblTemplate As DorleVo.DmsLabel
	Friend WithEvents Label5 As DorleVo.DmsLabel
	Friend WithEvents lblCustName As DorleVo.DmsLabel
	Friend WithEvents Label3 As DorleVo.DmsLabel
	Friend WithEvents lblCustAddr As DorleVo.DmsLabel
	Friend WithEvents Label6 As DorleVo.DmsLabel
	Friend WithEvents Label7 As DorleVo.DmsLabel
	Friend WithEvents dmsBtnCustomer As DorleVo.DmsButton
	Friend WithEvents dmsBtnDocOpts As DorleVo.DmsButton
	Friend WithEvents HScrollBar1 As HScrollBar
	Friend WithEvents VScrollBar1 As VScrollBar
	Friend WithEvents Panel4 As Panel
	Friend WithEvents picProof As PictureBox
	Friend WithEvents DmsButton1 As DorleVo.DmsButton
	Friend WithEvents dmsBtnTopUp As DorleVo.DmsButton
	Friend WithEvents lblBalance As DorleVo.DmsLabel
	Friend WithEvents Label8 As DorleVo.DmsLabel

	<Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSetupDocmail))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsTableTemplates = New DorleVo.DmsTable()
        Me.DmsBtnAddTemplate = New DorleVo.DmsButton()
        Me.openFileDialog = New OpenFileDialog()
        Me.dmsBtnTest = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Panel1 = New Panel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.lblTestInfo = New DorleVo.DmsLabel()
        Me.Panel2 = New Panel()
        Me.Panel3 = New Panel()
        Me.lblCustAddr = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.lblCustName = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.lblTemplate = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.dmsBtnCustomer = New DorleVo.DmsButton()
        Me.dmsBtnDocOpts = New DorleVo.DmsButton()
        Me.HScrollBar1 = New HScrollBar()
        Me.VScrollBar1 = New VScrollBar()
        Me.Panel4 = New Panel()
        Me.picProof = New PictureBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.dmsBtnTopUp = New DorleVo.DmsButton()
        Me.lblBalance = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 610)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(824, 24)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Saved Documents:"
        '
        'dmsTableTemplates
        '
        Me.dmsTableTemplates.AllowManualSort = False
        Me.dmsTableTemplates.AllowMultiSelect = False
        Me.dmsTableTemplates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTableTemplates.Backcolor = System.Drawing.Color.Empty
        Me.dmsTableTemplates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTableTemplates.Checked = False
        Me.dmsTableTemplates.Cols = 0
        Me.dmsTableTemplates.ColumnAutoSize = True
        Me.dmsTableTemplates.DmsDataControl = Nothing
        Me.dmsTableTemplates.Location = New System.Drawing.Point(8, 32)
        Me.dmsTableTemplates.Name = "dmsTableTemplates"
        Me.dmsTableTemplates.NoRefresh = False
        Me.dmsTableTemplates.Size = New System.Drawing.Size(360, 96)
        Me.dmsTableTemplates.TabIndex = 0
        Me.dmsTableTemplates.TableStyle = DorleVo.DmsTable.Style.Banded
        '
        'DmsBtnAddTemplate
        '
        Me.DmsBtnAddTemplate.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsBtnAddTemplate.DefaultButton = False
        Me.DmsBtnAddTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsBtnAddTemplate.ForeColor = System.Drawing.Color.White
        Me.DmsBtnAddTemplate.Location = New System.Drawing.Point(8, 136)
        Me.DmsBtnAddTemplate.Name = "DmsBtnAddTemplate"
        Me.DmsBtnAddTemplate.Size = New System.Drawing.Size(120, 23)
        Me.DmsBtnAddTemplate.TabIndex = 1
        Me.DmsBtnAddTemplate.Text = "Add New Document"
        '
        'openFileDialog
        '
        '
        'dmsBtnTest
        '
        Me.dmsBtnTest.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnTest.DefaultButton = False
        Me.dmsBtnTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTest.ForeColor = System.Drawing.Color.White
        Me.dmsBtnTest.Location = New System.Drawing.Point(144, 328)
        Me.dmsBtnTest.Name = "dmsBtnTest"
        Me.dmsBtnTest.Size = New System.Drawing.Size(96, 23)
        Me.dmsBtnTest.TabIndex = 4
        Me.dmsBtnTest.Text = "Proof Document"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(384, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Proof Document:"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblTestInfo)
        Me.Panel1.Location = New System.Drawing.Point(8, 360)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 224)
        Me.Panel1.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Navigator Click-to-Mail Status Messages"
        '
        'lblTestInfo
        '
        Me.lblTestInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTestInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTestInfo.Location = New System.Drawing.Point(0, 16)
        Me.lblTestInfo.Name = "lblTestInfo"
        Me.lblTestInfo.Size = New System.Drawing.Size(360, 208)
        Me.lblTestInfo.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(8, 168)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(360, 152)
        Me.Panel2.TabIndex = 13
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.lblCustAddr)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.lblCustName)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.lblTemplate)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(0, 16)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 136)
        Me.Panel3.TabIndex = 0
        '
        'lblCustAddr
        '
        Me.lblCustAddr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustAddr.Location = New System.Drawing.Point(72, 56)
        Me.lblCustAddr.Name = "lblCustAddr"
        Me.lblCustAddr.Size = New System.Drawing.Size(280, 72)
        Me.lblCustAddr.TabIndex = 5
        Me.lblCustAddr.Text = "Addr"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Address"
        '
        'lblCustName
        '
        Me.lblCustName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustName.Location = New System.Drawing.Point(72, 32)
        Me.lblCustName.Name = "lblCustName"
        Me.lblCustName.Size = New System.Drawing.Size(280, 16)
        Me.lblCustName.TabIndex = 3
        Me.lblCustName.Text = "Name"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Name"
        '
        'lblTemplate
        '
        Me.lblTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTemplate.Location = New System.Drawing.Point(72, 8)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(280, 16)
        Me.lblTemplate.TabIndex = 1
        Me.lblTemplate.Text = "Template"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Template"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(232, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Test Data"
        '
        'dmsBtnCustomer
        '
        Me.dmsBtnCustomer.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnCustomer.DefaultButton = False
        Me.dmsBtnCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCustomer.ForeColor = System.Drawing.Color.White
        Me.dmsBtnCustomer.Location = New System.Drawing.Point(16, 328)
        Me.dmsBtnCustomer.Name = "dmsBtnCustomer"
        Me.dmsBtnCustomer.Size = New System.Drawing.Size(104, 23)
        Me.dmsBtnCustomer.TabIndex = 3
        Me.dmsBtnCustomer.Text = "Customer"
        '
        'dmsBtnDocOpts
        '
        Me.dmsBtnDocOpts.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnDocOpts.DefaultButton = False
        Me.dmsBtnDocOpts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnDocOpts.ForeColor = System.Drawing.Color.White
        Me.dmsBtnDocOpts.Location = New System.Drawing.Point(256, 136)
        Me.dmsBtnDocOpts.Name = "dmsBtnDocOpts"
        Me.dmsBtnDocOpts.Size = New System.Drawing.Size(104, 23)
        Me.dmsBtnDocOpts.TabIndex = 2
        Me.dmsBtnDocOpts.Text = "Document Options"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBar1.Location = New System.Drawing.Point(384, 590)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(408, 17)
        Me.HScrollBar1.TabIndex = 6
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScrollBar1.Location = New System.Drawing.Point(800, 32)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 552)
        Me.VScrollBar1.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.picProof)
        Me.Panel4.Location = New System.Drawing.Point(384, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(408, 552)
        Me.Panel4.TabIndex = 18
        '
        'picProof
        '
        Me.picProof.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picProof.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picProof.Image = CType(resources.GetObject("picProof.Image"), System.Drawing.Image)
        Me.picProof.Location = New System.Drawing.Point(6, 8)
        Me.picProof.Name = "picProof"
        Me.picProof.Size = New System.Drawing.Size(376, 504)
        Me.picProof.SizeMode = PictureBoxSizeMode.AutoSize
        Me.picProof.TabIndex = 12
        Me.picProof.TabStop = False
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(142, 136)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(104, 23)
        Me.DmsButton1.TabIndex = 19
        Me.DmsButton1.Text = "Remove Document"
        '
        'dmsBtnTopUp
        '
        Me.dmsBtnTopUp.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnTopUp.DefaultButton = False
        Me.dmsBtnTopUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTopUp.ForeColor = System.Drawing.Color.White
        Me.dmsBtnTopUp.Location = New System.Drawing.Point(256, 328)
        Me.dmsBtnTopUp.Name = "dmsBtnTopUp"
        Me.dmsBtnTopUp.Size = New System.Drawing.Size(96, 23)
        Me.dmsBtnTopUp.TabIndex = 20
        Me.dmsBtnTopUp.Text = "Top-Up"
        '
        'lblBalance
        '
        Me.lblBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(16, 592)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(248, 16)
        Me.lblBalance.TabIndex = 21
        Me.lblBalance.Text = "Current Balance: £0.00"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(128, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(216, 16)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Double -Click to activate"
        '
        'frmSetupDocmail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(824, 634)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.dmsBtnTopUp)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.dmsBtnDocOpts)
        Me.Controls.Add(Me.dmsBtnCustomer)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dmsBtnTest)
        Me.Controls.Add(Me.DmsBtnAddTemplate)
        Me.Controls.Add(Me.dmsTableTemplates)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(720, 0)
        Me.Name = "frmSetupDocmail"
        Me.Text = "Manage Click-to-Mail Templates"
        Me.Controls.SetChildIndex(Me.HScrollBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.dmsTableTemplates, 0)
        Me.Controls.SetChildIndex(Me.DmsBtnAddTemplate, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnTest, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCustomer, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnDocOpts, 0)
        Me.Controls.SetChildIndex(Me.VScrollBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnTopUp, 0)
        Me.Controls.SetChildIndex(Me.lblBalance, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
