<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsSurchargeParams
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents dmsLookUpFranchise As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtDaysSupplier As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtDaysCustomer As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsSurchargeParams))
        Me.dmsLookUpFranchise = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.dmsTxtDaysSupplier = New DorleVo.DmsTextBox()
        Me.dmsTxtDaysCustomer = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 552)
        Me.StatusBar1.Size = New System.Drawing.Size(824, 24)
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
        'dmsLookUpFranchise
        '
        Me.dmsLookUpFranchise.AllowCreate = True
        Me.dmsLookUpFranchise.Amc = 1
        Me.dmsLookUpFranchise.DefaultValue = Nothing
        Me.dmsLookUpFranchise.Description = Nothing
        Me.dmsLookUpFranchise.DmsRecordName = "surcharge"
        Me.dmsLookUpFranchise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLookUpFranchise.Location = New System.Drawing.Point(88, 24)
        Me.dmsLookUpFranchise.LookupAmc = "1"
        Me.dmsLookUpFranchise.LookupFileName = "PROFILE.TABLES"
        Me.dmsLookUpFranchise.LookupItemName = "FRANCHISE"
        Me.dmsLookUpFranchise.Name = "dmsLookUpFranchise"
        Me.dmsLookUpFranchise.Size = New System.Drawing.Size(224, 32)
        Me.dmsLookUpFranchise.Svmc = 0
        Me.dmsLookUpFranchise.TabIndex = 0
        Me.dmsLookUpFranchise.Value = Nothing
        Me.dmsLookUpFranchise.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Please Select..."
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'dmsTxtDaysSupplier
        '
        Me.dmsTxtDaysSupplier.Amc = 2
        Me.dmsTxtDaysSupplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtDaysSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDaysSupplier.IsSage = False
        Me.dmsTxtDaysSupplier.Location = New System.Drawing.Point(88, 32)
        Me.dmsTxtDaysSupplier.MultiLine = False
        Me.dmsTxtDaysSupplier.MultiLineSeperator = "ü"
        Me.dmsTxtDaysSupplier.Name = "dmsTxtDaysSupplier"
        Me.dmsTxtDaysSupplier.Password = False
        Me.dmsTxtDaysSupplier.RecordName = "surcharge"
        Me.dmsTxtDaysSupplier.SelectionStart = CType(0, Object)
        Me.dmsTxtDaysSupplier.Size = New System.Drawing.Size(40, 24)
        Me.dmsTxtDaysSupplier.Svmc = 0
        Me.dmsTxtDaysSupplier.TabIndex = 1
        Me.dmsTxtDaysSupplier.Type = DorleVo.DmsTextBox.DataType.tNumber
        Me.dmsTxtDaysSupplier.Vmc = 0
        '
        'dmsTxtDaysCustomer
        '
        Me.dmsTxtDaysCustomer.Amc = 3
        Me.dmsTxtDaysCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtDaysCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDaysCustomer.IsSage = False
        Me.dmsTxtDaysCustomer.Location = New System.Drawing.Point(232, 32)
        Me.dmsTxtDaysCustomer.MultiLine = False
        Me.dmsTxtDaysCustomer.MultiLineSeperator = "ü"
        Me.dmsTxtDaysCustomer.Name = "dmsTxtDaysCustomer"
        Me.dmsTxtDaysCustomer.Password = False
        Me.dmsTxtDaysCustomer.RecordName = "surcharge"
        Me.dmsTxtDaysCustomer.SelectionStart = CType(0, Object)
        Me.dmsTxtDaysCustomer.Size = New System.Drawing.Size(40, 24)
        Me.dmsTxtDaysCustomer.Svmc = 0
        Me.dmsTxtDaysCustomer.TabIndex = 2
        Me.dmsTxtDaysCustomer.Type = DorleVo.DmsTextBox.DataType.tNumber
        Me.dmsTxtDaysCustomer.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dmsTxtDaysCustomer)
        Me.GroupBox1.Controls.Add(Me.dmsTxtDaysSupplier)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 72)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Days To Return"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "To Supplier"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(144, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "From Customer"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dmsLookUpFranchise)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 64)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Franchise"
        '
        'frmPartsSurchargeParams
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(346, 164)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPartsSurchargeParams"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Parts Surcharge Configuration [By Franchise]"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
