<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowroomControlSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowroomControlSetup))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabEnquiryType = New DevExpress.XtraTab.XtraTabPage()
        Me.tbl_EnqType = New DorleVo.DmsTable()
        Me.tabEnquirySource = New DevExpress.XtraTab.XtraTabPage()
        Me.tbl_EnqSource = New DorleVo.DmsTable()
        Me.tabLostSale = New DevExpress.XtraTab.XtraTabPage()
        Me.cbLostSaleType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabActivityType = New DevExpress.XtraTab.XtraTabPage()
        Me.tbl_ActType = New DorleVo.DmsTable()
        Me.tabContactType = New DevExpress.XtraTab.XtraTabPage()
        Me.tbl_ContactType = New DorleVo.DmsTable()
        Me.tabLeadMarketing = New DevExpress.XtraTab.XtraTabPage()
        Me.tbl_LeadMarketing = New DorleVo.DmsTable()
        Me.btn_Save = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabControl1.SuspendLayout()
        Me.tabEnquiryType.SuspendLayout()
        Me.tabEnquirySource.SuspendLayout()
        Me.tabLostSale.SuspendLayout()
        Me.tabActivityType.SuspendLayout()
        Me.tabContactType.SuspendLayout()
        Me.tabLeadMarketing.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(12, 641)
        Me.StatusBar1.Size = New System.Drawing.Size(574, 24)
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
        'TabControl1
        '
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEnquiryType, Me.tabEnquirySource, Me.tabLostSale, Me.tabActivityType, Me.tabContactType, Me.tabLeadMarketing})
        Me.TabControl1.Location = New System.Drawing.Point(9, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(745, 370)
        Me.TabControl1.TabIndex = 0
        '
        'tabEnquiryType
        '
        Me.tabEnquiryType.Controls.Add(Me.tbl_EnqType)
        Me.tabEnquiryType.Location = New System.Drawing.Point(4, 22)
        Me.tabEnquiryType.Name = "tabEnquiryType"
        Me.tabEnquiryType.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEnquiryType.Size = New System.Drawing.Size(737, 344)
        Me.tabEnquiryType.TabIndex = 0
        Me.tabEnquiryType.Text = "Enquiry Type"
        '
        'tbl_EnqType
        '
        Me.tbl_EnqType.AllowManualSort = False
        Me.tbl_EnqType.AllowMultiSelect = False
        Me.tbl_EnqType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbl_EnqType.Backcolor = System.Drawing.Color.Empty
        Me.tbl_EnqType.Checked = False
        Me.tbl_EnqType.Cols = 2
        Me.tbl_EnqType.ColumnAutoSize = True
        Me.tbl_EnqType.DmsDataControl = Nothing
        Me.tbl_EnqType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl_EnqType.Location = New System.Drawing.Point(40, 16)
        Me.tbl_EnqType.Name = "tbl_EnqType"
        Me.tbl_EnqType.NoRefresh = False
        Me.tbl_EnqType.Size = New System.Drawing.Size(656, 312)
        Me.tbl_EnqType.TabIndex = 2
        Me.tbl_EnqType.TableStyle = DorleVo.DmsTable.Style.Display
        '
        'tabEnquirySource
        '
        Me.tabEnquirySource.Controls.Add(Me.tbl_EnqSource)
        Me.tabEnquirySource.Location = New System.Drawing.Point(4, 22)
        Me.tabEnquirySource.Name = "tabEnquirySource"
        Me.tabEnquirySource.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEnquirySource.Size = New System.Drawing.Size(737, 344)
        Me.tabEnquirySource.TabIndex = 1
        Me.tabEnquirySource.Text = "Enquiry Source"
        '
        'tbl_EnqSource
        '
        Me.tbl_EnqSource.AllowManualSort = False
        Me.tbl_EnqSource.AllowMultiSelect = False
        Me.tbl_EnqSource.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbl_EnqSource.Backcolor = System.Drawing.Color.Empty
        Me.tbl_EnqSource.Checked = False
        Me.tbl_EnqSource.Cols = 2
        Me.tbl_EnqSource.ColumnAutoSize = True
        Me.tbl_EnqSource.DmsDataControl = Nothing
        Me.tbl_EnqSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl_EnqSource.Location = New System.Drawing.Point(40, 16)
        Me.tbl_EnqSource.Name = "tbl_EnqSource"
        Me.tbl_EnqSource.NoRefresh = False
        Me.tbl_EnqSource.Size = New System.Drawing.Size(656, 312)
        Me.tbl_EnqSource.TabIndex = 3
        Me.tbl_EnqSource.TableStyle = DorleVo.DmsTable.Style.Display
        '
        'tabLostSale
        '
        Me.tabLostSale.Controls.Add(Me.cbLostSaleType)
        Me.tabLostSale.Controls.Add(Me.Label2)
        Me.tabLostSale.Location = New System.Drawing.Point(4, 22)
        Me.tabLostSale.Name = "tabLostSale"
        Me.tabLostSale.Size = New System.Drawing.Size(737, 344)
        Me.tabLostSale.TabIndex = 2
        Me.tabLostSale.Text = "Lost Sale"
        '
        'cbLostSaleType
        '
        Me.cbLostSaleType.FormattingEnabled = True
        Me.cbLostSaleType.Items.AddRange(New Object() {"Lost Sale", "Mystery Shop"})
        Me.cbLostSaleType.Location = New System.Drawing.Point(186, 36)
        Me.cbLostSaleType.Name = "cbLostSaleType"
        Me.cbLostSaleType.Size = New System.Drawing.Size(121, 21)
        Me.cbLostSaleType.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(29, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Mystery Shop Lost Sale Type"
        '
        'tabActivityType
        '
        Me.tabActivityType.Controls.Add(Me.tbl_ActType)
        Me.tabActivityType.Location = New System.Drawing.Point(4, 22)
        Me.tabActivityType.Name = "tabActivityType"
        Me.tabActivityType.Size = New System.Drawing.Size(737, 344)
        Me.tabActivityType.TabIndex = 3
        Me.tabActivityType.Text = "Activity Type"
        '
        'tbl_ActType
        '
        Me.tbl_ActType.AllowManualSort = False
        Me.tbl_ActType.AllowMultiSelect = False
        Me.tbl_ActType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbl_ActType.Backcolor = System.Drawing.Color.Empty
        Me.tbl_ActType.Checked = False
        Me.tbl_ActType.Cols = 2
        Me.tbl_ActType.ColumnAutoSize = True
        Me.tbl_ActType.DmsDataControl = Nothing
        Me.tbl_ActType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl_ActType.Location = New System.Drawing.Point(40, 16)
        Me.tbl_ActType.Name = "tbl_ActType"
        Me.tbl_ActType.NoRefresh = False
        Me.tbl_ActType.Size = New System.Drawing.Size(656, 312)
        Me.tbl_ActType.TabIndex = 4
        Me.tbl_ActType.TableStyle = DorleVo.DmsTable.Style.Display
        '
        'tabContactType
        '
        Me.tabContactType.Controls.Add(Me.tbl_ContactType)
        Me.tabContactType.Location = New System.Drawing.Point(4, 22)
        Me.tabContactType.Name = "tabContactType"
        Me.tabContactType.Size = New System.Drawing.Size(737, 344)
        Me.tabContactType.TabIndex = 4
        Me.tabContactType.Text = "Contact Type"
        '
        'tbl_ContactType
        '
        Me.tbl_ContactType.AllowManualSort = False
        Me.tbl_ContactType.AllowMultiSelect = False
        Me.tbl_ContactType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbl_ContactType.Backcolor = System.Drawing.Color.Empty
        Me.tbl_ContactType.Checked = False
        Me.tbl_ContactType.Cols = 2
        Me.tbl_ContactType.ColumnAutoSize = True
        Me.tbl_ContactType.DmsDataControl = Nothing
        Me.tbl_ContactType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl_ContactType.Location = New System.Drawing.Point(40, 16)
        Me.tbl_ContactType.Name = "tbl_ContactType"
        Me.tbl_ContactType.NoRefresh = False
        Me.tbl_ContactType.Size = New System.Drawing.Size(656, 312)
        Me.tbl_ContactType.TabIndex = 4
        Me.tbl_ContactType.TableStyle = DorleVo.DmsTable.Style.Display
        '
        'tabLeadMarketing
        '
        Me.tabLeadMarketing.Controls.Add(Me.tbl_LeadMarketing)
        Me.tabLeadMarketing.Location = New System.Drawing.Point(4, 22)
        Me.tabLeadMarketing.Name = "tabLeadMarketing"
        Me.tabLeadMarketing.Size = New System.Drawing.Size(737, 344)
        Me.tabLeadMarketing.TabIndex = 5
        Me.tabLeadMarketing.Text = "Lead Marketing"
        '
        'tbl_LeadMarketing
        '
        Me.tbl_LeadMarketing.AllowManualSort = False
        Me.tbl_LeadMarketing.AllowMultiSelect = False
        Me.tbl_LeadMarketing.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbl_LeadMarketing.Backcolor = System.Drawing.Color.Empty
        Me.tbl_LeadMarketing.Checked = False
        Me.tbl_LeadMarketing.Cols = 2
        Me.tbl_LeadMarketing.ColumnAutoSize = True
        Me.tbl_LeadMarketing.DmsDataControl = Nothing
        Me.tbl_LeadMarketing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl_LeadMarketing.Location = New System.Drawing.Point(40, 16)
        Me.tbl_LeadMarketing.Name = "tbl_LeadMarketing"
        Me.tbl_LeadMarketing.NoRefresh = False
        Me.tbl_LeadMarketing.Size = New System.Drawing.Size(656, 312)
        Me.tbl_LeadMarketing.TabIndex = 4
        Me.tbl_LeadMarketing.TableStyle = DorleVo.DmsTable.Style.Display
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.BackColor = System.Drawing.Color.MediumBlue
        Me.btn_Save.DefaultButton = False
        Me.btn_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.ForeColor = System.Drawing.Color.White
        Me.btn_Save.Location = New System.Drawing.Point(679, 450)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(75, 23)
        Me.btn_Save.TabIndex = 9
        Me.btn_Save.Text = "Save"
        Me.btn_Save.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(10, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dealer Code:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 100)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Configuration"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(103, 42)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Peugeot"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(291, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 6
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.FreeText
        Me.DmsTextBox1.Vmc = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.Controls.Add(Me.btn_Save)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 479)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Peugeot Setup"
        '
        'frmShowroomControlSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 677)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmShowroomControlSetup"
        Me.Text = "Navigator from DMS"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabEnquiryType.ResumeLayout(False)
        Me.tabEnquirySource.ResumeLayout(False)
        Me.tabLostSale.ResumeLayout(False)
        Me.tabLostSale.PerformLayout()
        Me.tabActivityType.ResumeLayout(False)
        Me.tabContactType.ResumeLayout(False)
        Me.tabLeadMarketing.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabEnquiryType As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabEnquirySource As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btn_Save As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tabLostSale As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabActivityType As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabContactType As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabLeadMarketing As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbl_EnqType As DorleVo.DmsTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbl_EnqSource As DorleVo.DmsTable
    Friend WithEvents cbLostSaleType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents tbl_ActType As DorleVo.DmsTable
    Friend WithEvents tbl_ContactType As DorleVo.DmsTable
    Friend WithEvents tbl_LeadMarketing As DorleVo.DmsTable
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
End Class
