<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFgaContactMappings
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tblContactTypes As DorleVo.DmsTable
    Friend WithEvents tblLostSaleReasons As DorleVo.DmsTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents DmsButton5 As DorleVo.DmsButton
    Friend WithEvents DmsButton6 As DorleVo.DmsButton
    Friend WithEvents DmsButton7 As DorleVo.DmsButton
    Friend WithEvents DmsButton8 As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFgaContactMappings))
        Me.tblContactTypes = New DorleVo.DmsTable
        Me.tblLostSaleReasons = New DorleVo.DmsTable
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DmsButton4 = New DorleVo.DmsButton
        Me.DmsButton3 = New DorleVo.DmsButton
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DmsButton5 = New DorleVo.DmsButton
        Me.DmsButton6 = New DorleVo.DmsButton
        Me.DmsButton7 = New DorleVo.DmsButton
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsButton8 = New DorleVo.DmsButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 456)
        Me.StatusBar1.Size = New System.Drawing.Size(616, 24)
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
        'tblContactTypes
        '
        Me.tblContactTypes.AllowManualSort = False
        Me.tblContactTypes.AllowMultiSelect = False
        Me.tblContactTypes.Backcolor = System.Drawing.Color.Empty
        Me.tblContactTypes.Checked = False
        Me.tblContactTypes.Cols = 3
        Me.tblContactTypes.ColumnAutoSize = True
        Me.tblContactTypes.DmsDataControl = Nothing
        Me.tblContactTypes.Location = New System.Drawing.Point(16, 24)
        Me.tblContactTypes.Name = "tblContactTypes"
        Me.tblContactTypes.NoRefresh = False
        Me.tblContactTypes.Size = New System.Drawing.Size(456, 160)
        Me.tblContactTypes.TabIndex = 1
        Me.tblContactTypes.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'tblLostSaleReasons
        '
        Me.tblLostSaleReasons.AllowManualSort = False
        Me.tblLostSaleReasons.AllowMultiSelect = False
        Me.tblLostSaleReasons.Backcolor = System.Drawing.Color.Empty
        Me.tblLostSaleReasons.Checked = False
        Me.tblLostSaleReasons.Cols = 3
        Me.tblLostSaleReasons.ColumnAutoSize = True
        Me.tblLostSaleReasons.DmsDataControl = Nothing
        Me.tblLostSaleReasons.Location = New System.Drawing.Point(16, 32)
        Me.tblLostSaleReasons.Name = "tblLostSaleReasons"
        Me.tblLostSaleReasons.NoRefresh = False
        Me.tblLostSaleReasons.Size = New System.Drawing.Size(456, 144)
        Me.tblLostSaleReasons.TabIndex = 2
        Me.tblLostSaleReasons.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsButton4)
        Me.GroupBox1.Controls.Add(Me.DmsButton3)
        Me.GroupBox1.Controls.Add(Me.tblContactTypes)
        Me.GroupBox1.Controls.Add(Me.DmsButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(592, 200)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Contact Types"
        '
        'DmsButton4
        '
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(496, 112)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton4.TabIndex = 8
        Me.DmsButton4.Text = "Edit"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(496, 80)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 7
        Me.DmsButton3.Text = "Remove"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(496, 48)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 6
        Me.DmsButton2.Text = "Add"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsButton5)
        Me.GroupBox2.Controls.Add(Me.DmsButton6)
        Me.GroupBox2.Controls.Add(Me.DmsButton7)
        Me.GroupBox2.Controls.Add(Me.tblLostSaleReasons)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(592, 192)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lost Sale Reasons"
        '
        'DmsButton5
        '
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(496, 120)
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton5.TabIndex = 11
        Me.DmsButton5.Text = "Edit"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'DmsButton6
        '
        Me.DmsButton6.DefaultButton = False
        Me.DmsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton6.Location = New System.Drawing.Point(496, 88)
        Me.DmsButton6.Name = "DmsButton6"
        Me.DmsButton6.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton6.TabIndex = 10
        Me.DmsButton6.Text = "Remove"
        Me.DmsButton6.UseVisualStyleBackColor = False
        '
        'DmsButton7
        '
        Me.DmsButton7.DefaultButton = False
        Me.DmsButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton7.Location = New System.Drawing.Point(496, 56)
        Me.DmsButton7.Name = "DmsButton7"
        Me.DmsButton7.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton7.TabIndex = 9
        Me.DmsButton7.Text = "Add"
        Me.DmsButton7.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(504, 432)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton8
        '
        Me.DmsButton8.DefaultButton = False
        Me.DmsButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton8.Location = New System.Drawing.Point(416, 432)
        Me.DmsButton8.Name = "DmsButton8"
        Me.DmsButton8.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton8.TabIndex = 5
        Me.DmsButton8.Text = "Save"
        Me.DmsButton8.UseVisualStyleBackColor = False
        '
        'frmFgaContactMappings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 466)
        Me.Controls.Add(Me.DmsButton8)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFgaContactMappings"
        Me.Text = "FGAUK Activity Codes - Navigator Customer Contact Mappings"
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton8, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
