<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsProjectManagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsProjectManagement))
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsSave = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreateActivity = New DorleVo.DmsButton()
        Me.rptActivity = New DorleVo.DmsReport()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreateAction = New DorleVo.DmsButton()
        Me.rptActions = New DorleVo.DmsReport()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(262, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Customer"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(394, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Email"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(394, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Email"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(24, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 31)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "DMS PM " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(24, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 31)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Customer PM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(24, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Customer Id"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 1
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Location = New System.Drawing.Point(97, 14)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Customer"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(150, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 28
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(328, 14)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Customer"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(418, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 29
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 17
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(97, 57)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Customer"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(265, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 30
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 19
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Location = New System.Drawing.Point(97, 103)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Customer"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(265, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 31
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 18
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Location = New System.Drawing.Point(473, 57)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(273, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 32
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 20
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Location = New System.Drawing.Point(473, 103)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Customer"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(273, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 33
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsSave
        '
        Me.DmsSave.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsSave.DefaultButton = False
        Me.DmsSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsSave.ForeColor = System.Drawing.Color.White
        Me.DmsSave.Location = New System.Drawing.Point(767, 104)
        Me.DmsSave.Name = "DmsSave"
        Me.DmsSave.Size = New System.Drawing.Size(75, 23)
        Me.DmsSave.TabIndex = 35
        Me.DmsSave.Text = "Save"
        Me.DmsSave.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.TabPages.Add(Me.TabPage1)
        Me.TabControl1.TabPages.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(27, 165)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(815, 361)
        Me.TabControl1.TabIndex = 36
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnCreateActivity)
        Me.TabPage1.Controls.Add(Me.rptActivity)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(807, 335)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Activity Dates"
        '
        'btnCreateActivity
        '
        Me.btnCreateActivity.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCreateActivity.DefaultButton = False
        Me.btnCreateActivity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateActivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateActivity.ForeColor = System.Drawing.Color.White
        Me.btnCreateActivity.Location = New System.Drawing.Point(540, 275)
        Me.btnCreateActivity.Name = "btnCreateActivity"
        Me.btnCreateActivity.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateActivity.TabIndex = 36
        Me.btnCreateActivity.Text = "Create"
        Me.btnCreateActivity.UseVisualStyleBackColor = False
        '
        'rptActivity
        '
        Me.rptActivity.AllowColumnMove = False
        Me.rptActivity.AllowSort = True
        Me.rptActivity.AllowUpdate = False
        Me.rptActivity.AllowUpdateOnBlur = False
        Me.rptActivity.AlternatingRows = False
        Me.rptActivity.AutoFilter = True
        Me.rptActivity.CaptionHeight = 0
        Me.rptActivity.CollapseColor = System.Drawing.Color.Empty
        Me.rptActivity.DataMember = ""
        Me.rptActivity.DataSource = Nothing
        Me.rptActivity.DataView = Nothing
        Me.rptActivity.DmsDataControl = Nothing
        Me.rptActivity.ExpandColor = System.Drawing.Color.Empty
        Me.rptActivity.FetchRowStyles = False
        Me.rptActivity.FilterBar = False
        Me.rptActivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptActivity.GroupBar = False
        Me.rptActivity.GroupByCaption = Nothing
        Me.rptActivity.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.rptActivity.Heading = Nothing
        Me.rptActivity.Location = New System.Drawing.Point(6, 6)
        Me.rptActivity.MarqueeStyle = Nothing
        Me.rptActivity.MultiSelect = False
        Me.rptActivity.Name = "rptActivity"
        Me.rptActivity.ScrollTrack = False
        Me.rptActivity.ShowSelectedCell = True
        Me.rptActivity.Size = New System.Drawing.Size(498, 323)
        Me.rptActivity.SourceDataView = Nothing
        Me.rptActivity.TabIndex = 0
        Me.rptActivity.WrapCellPointer = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnCreateAction)
        Me.TabPage2.Controls.Add(Me.rptActions)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(807, 335)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Actions"
        '
        'btnCreateAction
        '
        Me.btnCreateAction.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCreateAction.DefaultButton = False
        Me.btnCreateAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateAction.ForeColor = System.Drawing.Color.White
        Me.btnCreateAction.Location = New System.Drawing.Point(712, 282)
        Me.btnCreateAction.Name = "btnCreateAction"
        Me.btnCreateAction.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateAction.TabIndex = 38
        Me.btnCreateAction.Text = "Create"
        Me.btnCreateAction.UseVisualStyleBackColor = False
        '
        'rptActions
        '
        Me.rptActions.AllowColumnMove = False
        Me.rptActions.AllowSort = True
        Me.rptActions.AllowUpdate = False
        Me.rptActions.AllowUpdateOnBlur = False
        Me.rptActions.AlternatingRows = False
        Me.rptActions.AutoFilter = True
        Me.rptActions.CaptionHeight = 0
        Me.rptActions.CollapseColor = System.Drawing.Color.Empty
        Me.rptActions.DataMember = ""
        Me.rptActions.DataSource = Nothing
        Me.rptActions.DataView = Nothing
        Me.rptActions.DmsDataControl = Nothing
        Me.rptActions.ExpandColor = System.Drawing.Color.Empty
        Me.rptActions.FetchRowStyles = False
        Me.rptActions.FilterBar = False
        Me.rptActions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptActions.GroupBar = False
        Me.rptActions.GroupByCaption = Nothing
        Me.rptActions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.rptActions.Heading = Nothing
        Me.rptActions.Location = New System.Drawing.Point(6, 9)
        Me.rptActions.MarqueeStyle = Nothing
        Me.rptActions.MultiSelect = False
        Me.rptActions.Name = "rptActions"
        Me.rptActions.ScrollTrack = False
        Me.rptActions.ShowSelectedCell = True
        Me.rptActions.Size = New System.Drawing.Size(680, 323)
        Me.rptActions.SourceDataView = Nothing
        Me.rptActions.TabIndex = 37
        Me.rptActions.WrapCellPointer = False
        '
        'frmDmsProjectManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 538)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DmsSave)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Name = "frmDmsProjectManagement"
        Me.Text = "Project Management"
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsSave, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsSave As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCreateActivity As DorleVo.DmsButton
    Friend WithEvents rptActivity As DorleVo.DmsReport
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCreateAction As DorleVo.DmsButton
    Friend WithEvents rptActions As DorleVo.DmsReport
End Class
