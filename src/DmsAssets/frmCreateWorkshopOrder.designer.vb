<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateWorkshopOrder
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

    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnRemoveJob As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents JangoMail1 As JalriTo.jangomail_api.JangoMail
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateWorkshopOrder))
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.btnAddJob = New DorleVo.DmsButton()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnRemoveJob = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.JangoMail1 = New JalriTo.jangomail_api.JangoMail()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 336)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable1.Appearance.Options.UseFont = True
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(9, 9)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(525, 272)
        Me.DmsTable1.TabIndex = 6
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.GridLines
        '
        'btnAddJob
        '
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.DmsDataControl = Nothing
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(552, 12)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(88, 20)
        Me.btnAddJob.TabIndex = 3
        Me.btnAddJob.Text = "&Add Job "
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'btnCreate
        '
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.DefaultButton = True
        Me.btnCreate.DmsDataControl = Nothing
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(335, 470)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(132, 31)
        Me.btnCreate.TabIndex = 15
        Me.btnCreate.Text = "Create Workshop Order"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(188, 470)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(132, 31)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnRemoveJob
        '
        Me.btnRemoveJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveJob.Appearance.Options.UseFont = True
        Me.btnRemoveJob.DefaultButton = False
        Me.btnRemoveJob.DmsDataControl = Nothing
        Me.btnRemoveJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveJob.Location = New System.Drawing.Point(552, 38)
        Me.btnRemoveJob.Name = "btnRemoveJob"
        Me.btnRemoveJob.Size = New System.Drawing.Size(88, 20)
        Me.btnRemoveJob.TabIndex = 2
        Me.btnRemoveJob.Text = "&Remove Job "
        Me.btnRemoveJob.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Workshop"
        Me.Label1.TextAlign = Nothing
        Me.Label1.Visible = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(109, 294)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Branch"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox1.Visible = False
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.Enabled = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(155, 294)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(137, 24)
        Me.DmsButton1.TabIndex = 7
        Me.DmsButton1.Text = "Assign to other workshop"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(13, 387)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(28, 13)
        Me.DmsLabel2.TabIndex = 10
        Me.DmsLabel2.Text = "Notes"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(109, 385)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Branch"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(425, 44)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 14
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'JangoMail1
        '
        Me.JangoMail1.Credentials = Nothing
        Me.JangoMail1.Url = "http://api.jangomail.com/api.asmx"
        Me.JangoMail1.UseDefaultCredentials = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(13, 338)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(69, 13)
        Me.DmsLabel1.TabIndex = 17
        Me.DmsLabel1.Text = "Date Required"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 1
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(109, 338)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "RequiredDate"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 18
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'frmCreateWorkshopOrder
        '
        Me.AcceptButton = Me.btnCreate
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 512)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnRemoveJob)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnAddJob)
        Me.Controls.Add(Me.DmsTable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCreateWorkshopOrder.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCreateWorkshopOrder"
        Me.Text = "Workshop Order"
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnRemoveJob, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
