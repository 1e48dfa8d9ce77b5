<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMergeCustomerRecords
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMergeCustomerRecords))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.individualNameKeep = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.lvwKeepVehicles = New System.Windows.Forms.ListView()
        Me.KVRM = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KMake = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KNextService = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KNextMOT = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KLastInvoiceDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvwKeep = New System.Windows.Forms.ListView()
        Me.KField = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KValue = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.individualNameArch = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lvwArchVehicles = New System.Windows.Forms.ListView()
        Me.AVRM = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AMake = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ANextService = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NextMOT = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ALastInvoiceDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvwArch = New System.Windows.Forms.ListView()
        Me.AField = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AValue = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(-1, 624)
        Me.StatusBar1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.StatusBar1.Size = New System.Drawing.Size(910, 20)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.individualNameKeep)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lvwKeepVehicles)
        Me.GroupBox1.Controls.Add(Me.lvwKeep)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(448, 555)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Keeping"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(14, 347)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Vehicles on Current Customer Record"
        Me.Label3.TextAlign = Nothing
        '
        'individualNameKeep
        '
        Me.individualNameKeep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.individualNameKeep.Appearance.Options.UseFont = True
        Me.individualNameKeep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.individualNameKeep.ImageAlign = Nothing
        Me.individualNameKeep.Location = New System.Drawing.Point(158, 18)
        Me.individualNameKeep.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.individualNameKeep.Name = "individualNameKeep"
        Me.individualNameKeep.Size = New System.Drawing.Size(31, 13)
        Me.individualNameKeep.TabIndex = 5
        Me.individualNameKeep.Text = "Name"
        Me.individualNameKeep.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(14, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Current Customer Name :"
        Me.Label1.TextAlign = Nothing
        '
        'lvwKeepVehicles
        '
        Me.lvwKeepVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.KVRM, Me.KMake, Me.KNextService, Me.KNextMOT, Me.KLastInvoiceDate})
        Me.lvwKeepVehicles.FullRowSelect = True
        Me.lvwKeepVehicles.Location = New System.Drawing.Point(14, 367)
        Me.lvwKeepVehicles.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lvwKeepVehicles.Name = "lvwKeepVehicles"
        Me.lvwKeepVehicles.Size = New System.Drawing.Size(419, 142)
        Me.lvwKeepVehicles.TabIndex = 3
        Me.lvwKeepVehicles.UseCompatibleStateImageBehavior = False
        Me.lvwKeepVehicles.View = System.Windows.Forms.View.Details
        '
        'KVRM
        '
        Me.KVRM.Text = "VRM"
        '
        'KMake
        '
        Me.KMake.Text = "Make/Model"
        Me.KMake.Width = 102
        '
        'KNextService
        '
        Me.KNextService.Text = "Next Service"
        Me.KNextService.Width = 102
        '
        'KNextMOT
        '
        Me.KNextMOT.Text = "Next MOT"
        Me.KNextMOT.Width = 100
        '
        'KLastInvoiceDate
        '
        Me.KLastInvoiceDate.Text = "Last Invoice Date"
        Me.KLastInvoiceDate.Width = 130
        '
        'lvwKeep
        '
        Me.lvwKeep.CheckBoxes = True
        Me.lvwKeep.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.KField, Me.KValue})
        Me.lvwKeep.FullRowSelect = True
        Me.lvwKeep.Location = New System.Drawing.Point(14, 50)
        Me.lvwKeep.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lvwKeep.MultiSelect = False
        Me.lvwKeep.Name = "lvwKeep"
        Me.lvwKeep.Size = New System.Drawing.Size(419, 290)
        Me.lvwKeep.TabIndex = 2
        Me.lvwKeep.UseCompatibleStateImageBehavior = False
        Me.lvwKeep.View = System.Windows.Forms.View.Details
        '
        'KField
        '
        Me.KField.Text = "Field"
        Me.KField.Width = 127
        '
        'KValue
        '
        Me.KValue.Text = "Value"
        Me.KValue.Width = 328
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.individualNameArch)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lvwArchVehicles)
        Me.GroupBox2.Controls.Add(Me.lvwArch)
        Me.GroupBox2.Location = New System.Drawing.Point(454, 8)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(448, 555)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Archiving"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(14, 348)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Vehicles to be merged from Archived Customer"
        Me.Label4.TextAlign = Nothing
        '
        'individualNameArch
        '
        Me.individualNameArch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.individualNameArch.Appearance.Options.UseFont = True
        Me.individualNameArch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.individualNameArch.ImageAlign = Nothing
        Me.individualNameArch.Location = New System.Drawing.Point(156, 18)
        Me.individualNameArch.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.individualNameArch.Name = "individualNameArch"
        Me.individualNameArch.Size = New System.Drawing.Size(31, 13)
        Me.individualNameArch.TabIndex = 7
        Me.individualNameArch.Text = "Name"
        Me.individualNameArch.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(14, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Archive Customer Name :"
        Me.Label2.TextAlign = Nothing
        '
        'lvwArchVehicles
        '
        Me.lvwArchVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.AVRM, Me.AMake, Me.ANextService, Me.NextMOT, Me.ALastInvoiceDate})
        Me.lvwArchVehicles.FullRowSelect = True
        Me.lvwArchVehicles.Location = New System.Drawing.Point(14, 368)
        Me.lvwArchVehicles.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lvwArchVehicles.Name = "lvwArchVehicles"
        Me.lvwArchVehicles.Size = New System.Drawing.Size(419, 142)
        Me.lvwArchVehicles.TabIndex = 5
        Me.lvwArchVehicles.UseCompatibleStateImageBehavior = False
        Me.lvwArchVehicles.View = System.Windows.Forms.View.Details
        '
        'AVRM
        '
        Me.AVRM.Text = "VRM"
        '
        'AMake
        '
        Me.AMake.Text = "Make/Model"
        Me.AMake.Width = 102
        '
        'ANextService
        '
        Me.ANextService.Text = "Next Service"
        Me.ANextService.Width = 102
        '
        'NextMOT
        '
        Me.NextMOT.Text = "Next MOT"
        Me.NextMOT.Width = 100
        '
        'ALastInvoiceDate
        '
        Me.ALastInvoiceDate.Text = "Last Invoice Date"
        Me.ALastInvoiceDate.Width = 130
        '
        'lvwArch
        '
        Me.lvwArch.CheckBoxes = True
        Me.lvwArch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.AField, Me.AValue})
        Me.lvwArch.FullRowSelect = True
        Me.lvwArch.Location = New System.Drawing.Point(14, 50)
        Me.lvwArch.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lvwArch.MultiSelect = False
        Me.lvwArch.Name = "lvwArch"
        Me.lvwArch.Size = New System.Drawing.Size(419, 290)
        Me.lvwArch.TabIndex = 4
        Me.lvwArch.UseCompatibleStateImageBehavior = False
        Me.lvwArch.View = System.Windows.Forms.View.Details
        '
        'AField
        '
        Me.AField.Text = "Field"
        Me.AField.Width = 127
        '
        'AValue
        '
        Me.AValue.Text = "Value"
        Me.AValue.Width = 328
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(716, 581)
        Me.DmsButton2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(80, 21)
        Me.DmsButton2.TabIndex = 4
        Me.DmsButton2.Text = "Cancel"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(818, 581)
        Me.DmsButton1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 21)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "OK"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmMergeCustomerRecords
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 641)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "frmMergeCustomerRecords"
        Me.Text = "frmMergeCustomerRecords"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents individualNameKeep As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents lvwKeepVehicles As System.Windows.Forms.ListView
    Friend WithEvents KVRM As System.Windows.Forms.ColumnHeader
    Friend WithEvents KMake As System.Windows.Forms.ColumnHeader
    Friend WithEvents KNextService As System.Windows.Forms.ColumnHeader
    Friend WithEvents KNextMOT As System.Windows.Forms.ColumnHeader
    Friend WithEvents KLastInvoiceDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvwKeep As System.Windows.Forms.ListView
    Friend WithEvents KField As System.Windows.Forms.ColumnHeader
    Friend WithEvents KValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents individualNameArch As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lvwArchVehicles As System.Windows.Forms.ListView
    Friend WithEvents AVRM As System.Windows.Forms.ColumnHeader
    Friend WithEvents AMake As System.Windows.Forms.ColumnHeader
    Friend WithEvents ANextService As System.Windows.Forms.ColumnHeader
    Friend WithEvents NextMOT As System.Windows.Forms.ColumnHeader
    Friend WithEvents ALastInvoiceDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvwArch As System.Windows.Forms.ListView
    Friend WithEvents AField As System.Windows.Forms.ColumnHeader
    Friend WithEvents AValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
