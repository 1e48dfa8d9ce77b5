<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMitsubishiMenuPricing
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lstJobGroup As DorleVo.DmsLookup
    Friend WithEvents lstJobDesc As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents lstRange As DorleVo.DmsLookup
    Friend WithEvents lstModel As DorleVo.DmsLookup
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents lstYear As DorleVo.DmsLookup
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMitsubishiMenuPricing))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.lstJobGroup = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lstJobDesc = New DorleVo.DmsLookup()
        Me.lstRange = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.lstModel = New DorleVo.DmsLookup()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.lstYear = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.btnAddJob = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 473)
        Me.StatusBar1.Size = New System.Drawing.Size(744, 24)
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
        Me.Label1.Location = New System.Drawing.Point(8, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Job Group"
        Me.Label1.TextAlign = Nothing
        '
        'lstJobGroup
        '
        Me.lstJobGroup.AllowCreate = False
        Me.lstJobGroup.Amc = 1
        Me.lstJobGroup.DefaultValue = "1"
        Me.lstJobGroup.Description = Nothing
        Me.lstJobGroup.DmsRecordName = "Data"
        Me.lstJobGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstJobGroup.Location = New System.Drawing.Point(120, 144)
        Me.lstJobGroup.LookupAmc = "2"
        Me.lstJobGroup.LookupFileName = Global.System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "mitsubishi.smp")
        Me.lstJobGroup.LookupItemName = "DESCGRP.SMP"
        Me.lstJobGroup.Name = "lstJobGroup"
        Me.lstJobGroup.Size = New System.Drawing.Size(272, 24)
        Me.lstJobGroup.Svmc = 0
        Me.lstJobGroup.TabIndex = 2
        Me.lstJobGroup.Value = Nothing
        Me.lstJobGroup.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Job"
        Me.Label2.TextAlign = Nothing
        '
        'lstJobDesc
        '
        Me.lstJobDesc.AllowCreate = False
        Me.lstJobDesc.Amc = 2
        Me.lstJobDesc.DefaultValue = ""
        Me.lstJobDesc.Description = Nothing
        Me.lstJobDesc.DmsRecordName = "Data"
        Me.lstJobDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstJobDesc.Location = New System.Drawing.Point(120, 184)
        Me.lstJobDesc.LookupAmc = "2"
        Me.lstJobDesc.LookupFileName = Global.System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "mitsubishi.smp")
        Me.lstJobDesc.LookupItemName = "JOBPAGE*1"
        Me.lstJobDesc.Name = "lstJobDesc"
        Me.lstJobDesc.Size = New System.Drawing.Size(272, 24)
        Me.lstJobDesc.Svmc = 0
        Me.lstJobDesc.TabIndex = 4
        Me.lstJobDesc.Value = Nothing
        Me.lstJobDesc.Vmc = 0
        '
        'lstRange
        '
        Me.lstRange.AllowCreate = False
        Me.lstRange.Amc = 3
        Me.lstRange.DefaultValue = ""
        Me.lstRange.Description = Nothing
        Me.lstRange.DmsRecordName = "Data"
        Me.lstRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRange.Location = New System.Drawing.Point(120, 8)
        Me.lstRange.LookupAmc = "2"
        Me.lstRange.LookupFileName = Global.System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "mitsubishi.smp")
        Me.lstRange.LookupItemName = "DESCRAN.SMP"
        Me.lstRange.Name = "lstRange"
        Me.lstRange.Size = New System.Drawing.Size(272, 24)
        Me.lstRange.Svmc = 0
        Me.lstRange.TabIndex = 6
        Me.lstRange.Value = Nothing
        Me.lstRange.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Range"
        Me.Label3.TextAlign = Nothing
        '
        'lstModel
        '
        Me.lstModel.AllowCreate = False
        Me.lstModel.Amc = 4
        Me.lstModel.DefaultValue = ""
        Me.lstModel.Description = Nothing
        Me.lstModel.DmsRecordName = "Data"
        Me.lstModel.Enabled = False
        Me.lstModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstModel.Location = New System.Drawing.Point(120, 40)
        Me.lstModel.LookupAmc = "2"
        Me.lstModel.LookupFileName = Global.System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "mitsubishi.smp")
        Me.lstModel.LookupItemName = ""
        Me.lstModel.Name = "lstModel"
        Me.lstModel.Size = New System.Drawing.Size(272, 24)
        Me.lstModel.Svmc = 0
        Me.lstModel.TabIndex = 8
        Me.lstModel.Value = Nothing
        Me.lstModel.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Model"
        Me.Label4.TextAlign = Nothing
        '
        'lstYear
        '
        Me.lstYear.AllowCreate = False
        Me.lstYear.Amc = 5
        Me.lstYear.DefaultValue = ""
        Me.lstYear.Description = Nothing
        Me.lstYear.DmsRecordName = "Data"
        Me.lstYear.Enabled = False
        Me.lstYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstYear.Location = New System.Drawing.Point(120, 72)
        Me.lstYear.LookupAmc = "2"
        Me.lstYear.LookupFileName = Global.System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, "mitsubishi.smp")
        Me.lstYear.LookupItemName = ""
        Me.lstYear.Name = "lstYear"
        Me.lstYear.Size = New System.Drawing.Size(272, 24)
        Me.lstYear.Svmc = 0
        Me.lstYear.TabIndex = 10
        Me.lstYear.Value = Nothing
        Me.lstYear.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Year"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Hours"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 4
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 240)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "JobDetails"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 12
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(304, 240)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "JobDetails"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 14
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(200, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Labour"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 10
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(304, 264)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "JobDetails"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 16
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(200, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Total"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 11
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(304, 288)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "JobDetails"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 18
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(200, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Total (inc Vat)"
        Me.Label9.TextAlign = Nothing
        '
        'btnAddJob
        '
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.Enabled = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(312, 320)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(75, 23)
        Me.btnAddJob.TabIndex = 19
        Me.btnAddJob.Text = "Add Job"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'frmMitsubishiMenuPricing
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 497)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAddJob)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lstYear)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lstModel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstRange)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstJobDesc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstJobGroup)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMitsubishiMenuPricing"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.lstJobGroup, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lstJobDesc, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.lstRange, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.lstModel, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.lstYear, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
