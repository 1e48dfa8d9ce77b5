<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerTeleMessage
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rptStaffList As DorleVo.DmsReport
    Friend WithEvents rptTelNos As DorleVo.DmsReport
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSend As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents radioFreeText As System.Windows.Forms.RadioButton
    Friend WithEvents radioCallBack As System.Windows.Forms.RadioButton
    Friend WithEvents radioCallTransferred As System.Windows.Forms.RadioButton
    Friend WithEvents tabHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tableHistory As DorleVo.DmsReport
    Friend WithEvents btnUpdate As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerTeleMessage))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnUpdate = New DorleVo.DmsButton
        Me.btnSearch = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.rptTelNos = New DorleVo.DmsReport
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rptStaffList = New DorleVo.DmsReport
        Me.btnSend = New DorleVo.DmsButton
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.radioFreeText = New System.Windows.Forms.RadioButton
        Me.radioCallBack = New System.Windows.Forms.RadioButton
        Me.radioCallTransferred = New System.Windows.Forms.RadioButton
        Me.tabHistory = New DevExpress.XtraTab.XtraTabPage
        Me.tableHistory = New DorleVo.DmsReport
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabHistory.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 614)
        Me.StatusBar1.Size = New System.Drawing.Size(1060, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnUpdate)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1036, 112)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.MediumBlue
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(440, 24)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 3
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.White
        Me.btnSearch.Location = New System.Drawing.Point(352, 24)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(88, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Customer"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(256, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = Global.DorleVo.DmsTextBox.DataType.DmsText
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox3.Controls.Add(Me.rptTelNos)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(436, 229)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Telephone No"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(9, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Other"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(117, 200)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Customer"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = Global.DorleVo.DmsTextBox.DataType.DmsText
        Me.DmsTextBox2.Vmc = 0
        '
        'rptTelNos
        '
        Me.rptTelNos.AllowColumnMove = False
        Me.rptTelNos.AllowSort = False
        Me.rptTelNos.AllowUpdate = False
        Me.rptTelNos.AllowUpdateOnBlur = False
        Me.rptTelNos.AlternatingRows = False
        Me.rptTelNos.AutoFilter = True
        Me.rptTelNos.CaptionHeight = 17
        Me.rptTelNos.CollapseColor = System.Drawing.Color.Black
        Me.rptTelNos.DataMember = ""
        Me.rptTelNos.DataSource = Nothing
        Me.rptTelNos.DataView = Nothing
        Me.rptTelNos.DmsDataControl = Nothing
        Me.rptTelNos.ExpandColor = System.Drawing.Color.Black
        Me.rptTelNos.FetchRowStyles = True
        Me.rptTelNos.FilterBar = False
        Me.rptTelNos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTelNos.GroupBar = False
        Me.rptTelNos.GroupByCaption = Nothing
        Me.rptTelNos.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.rptTelNos.Heading = "Report"
        Me.rptTelNos.Location = New System.Drawing.Point(8, 24)
        Me.rptTelNos.MarqueeStyle = Nothing
        Me.rptTelNos.MultiSelect = False
        Me.rptTelNos.Name = "rptTelNos"
        Me.rptTelNos.ScrollTrack = False
        Me.rptTelNos.ShowSelectedCell = True
        Me.rptTelNos.Size = New System.Drawing.Size(419, 170)
        Me.rptTelNos.SourceDataView = Nothing
        Me.rptTelNos.TabIndex = 0
        Me.rptTelNos.WrapCellPointer = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rptStaffList)
        Me.GroupBox4.Location = New System.Drawing.Point(455, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(589, 229)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Staff Name"
        '
        'rptStaffList
        '
        Me.rptStaffList.AllowColumnMove = False
        Me.rptStaffList.AllowSort = True
        Me.rptStaffList.AllowUpdate = False
        Me.rptStaffList.AllowUpdateOnBlur = False
        Me.rptStaffList.AlternatingRows = False
        Me.rptStaffList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rptStaffList.AutoFilter = True
        Me.rptStaffList.CaptionHeight = 17
        Me.rptStaffList.CollapseColor = System.Drawing.Color.Black
        Me.rptStaffList.DataMember = ""
        Me.rptStaffList.DataSource = Nothing
        Me.rptStaffList.DataView = Nothing
        Me.rptStaffList.DmsDataControl = Nothing
        Me.rptStaffList.ExpandColor = System.Drawing.Color.Black
        Me.rptStaffList.FetchRowStyles = True
        Me.rptStaffList.FilterBar = False
        Me.rptStaffList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptStaffList.GroupBar = False
        Me.rptStaffList.GroupByCaption = Nothing
        Me.rptStaffList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.rptStaffList.Heading = "Report"
        Me.rptStaffList.Location = New System.Drawing.Point(8, 24)
        Me.rptStaffList.MarqueeStyle = Nothing
        Me.rptStaffList.MultiSelect = False
        Me.rptStaffList.Name = "rptStaffList"
        Me.rptStaffList.ScrollTrack = False
        Me.rptStaffList.ShowSelectedCell = True
        Me.rptStaffList.Size = New System.Drawing.Size(573, 162)
        Me.rptStaffList.SourceDataView = Nothing
        Me.rptStaffList.TabIndex = 0
        Me.rptStaffList.WrapCellPointer = True
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSend.DefaultButton = True
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.ForeColor = System.Drawing.Color.White
        Me.btnSend.Location = New System.Drawing.Point(956, 568)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(88, 32)
        Me.btnSend.TabIndex = 5
        Me.btnSend.Text = "Send Message"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.TabPage1)
        Me.TabControl1.TabPages.Add(Me.tabHistory)
        Me.TabControl1.Location = New System.Drawing.Point(8, 358)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPageIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1036, 204)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsTextBox4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.DmsTextBox3)
        Me.TabPage1.Controls.Add(Me.radioFreeText)
        Me.TabPage1.Controls.Add(Me.radioCallBack)
        Me.TabPage1.Controls.Add(Me.radioCallTransferred)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1028, 178)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Telephone Message"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Location = New System.Drawing.Point(552, 11)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 11
        Me.DmsTextBox4.Type = Global.DorleVo.DmsTextBox.DataType.DmsText
        Me.DmsTextBox4.Vmc = 2
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(440, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Staff Name"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Location = New System.Drawing.Point(6, 39)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Customer"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(1012, 132)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 9
        Me.DmsTextBox3.Type = Global.DorleVo.DmsTextBox.DataType.DmsText
        Me.DmsTextBox3.Vmc = 0
        '
        'radioFreeText
        '
        Me.radioFreeText.Location = New System.Drawing.Point(336, 10)
        Me.radioFreeText.Name = "radioFreeText"
        Me.radioFreeText.Size = New System.Drawing.Size(96, 24)
        Me.radioFreeText.TabIndex = 8
        Me.radioFreeText.Text = "Free Text"
        '
        'radioCallBack
        '
        Me.radioCallBack.Location = New System.Drawing.Point(160, 10)
        Me.radioCallBack.Name = "radioCallBack"
        Me.radioCallBack.Size = New System.Drawing.Size(170, 24)
        Me.radioCallBack.TabIndex = 7
        Me.radioCallBack.Text = "Please Call Back"
        '
        'radioCallTransferred
        '
        Me.radioCallTransferred.Location = New System.Drawing.Point(11, 10)
        Me.radioCallTransferred.Name = "radioCallTransferred"
        Me.radioCallTransferred.Size = New System.Drawing.Size(143, 24)
        Me.radioCallTransferred.TabIndex = 6
        Me.radioCallTransferred.Text = "Call put through"
        '
        'tabHistory
        '
        Me.tabHistory.Controls.Add(Me.tableHistory)
        Me.tabHistory.Location = New System.Drawing.Point(4, 22)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1028, 178)
        Me.tabHistory.TabIndex = 1
        Me.tabHistory.Text = "History"
        '
        'tableHistory
        '
        Me.tableHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableHistory.BackColor = System.Drawing.Color.Empty
        Me.tableHistory.DmsDataControl = Nothing
        Me.tableHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableHistory.Location = New System.Drawing.Point(8, 8)
        Me.tableHistory.Name = "tableHistory"
        Me.tableHistory.Size = New System.Drawing.Size(1012, 164)
        Me.tableHistory.TabIndex = 0
        '
        'frmCustomerTeleMessage
        '
        Me.AcceptButton = Me.btnSend
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1060, 638)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmCustomerTeleMessage"
        Me.Text = "Telephone Message"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tabHistory.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
