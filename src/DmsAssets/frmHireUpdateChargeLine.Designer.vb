Partial Class frmHireUpdateChargeLine
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents txtPrice As DorleVo.DmsTextBox
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireUpdateChargeLine))
        Me.Label1 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.txtDescription = New DorleVo.DmsTextBox
        Me.txtQty = New DorleVo.DmsTextBox
        Me.txtPrice = New DorleVo.DmsTextBox
        Me.btnUpdate = New DorleVo.DmsButton
        Me.btnDelete = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 217)
        Me.StatusBar1.Size = New System.Drawing.Size(424, 24)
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
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Qty"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Price"
        Me.Label3.TextAlign = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 41
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(120, 24)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "Hire"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(264, 24)
        Me.txtDescription.Svmc = 1
        Me.txtDescription.TabIndex = 4
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDescription.Vmc = 1
        '
        'txtQty
        '
        Me.txtQty.Amc = 42
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.IsSage = False
        Me.txtQty.Location = New System.Drawing.Point(120, 64)
        Me.txtQty.MultiLine = False
        Me.txtQty.MultiLineSeperator = "ü"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Password = False
        Me.txtQty.RecordName = "Hire"
        Me.txtQty.SelectionStart = 0
        Me.txtQty.Size = New System.Drawing.Size(40, 24)
        Me.txtQty.Svmc = 1
        Me.txtQty.TabIndex = 5
        Me.txtQty.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtQty.Vmc = 1
        '
        'txtPrice
        '
        Me.txtPrice.Amc = 43
        Me.txtPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.IsSage = False
        Me.txtPrice.Location = New System.Drawing.Point(120, 104)
        Me.txtPrice.MultiLine = False
        Me.txtPrice.MultiLineSeperator = "ü"
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Password = False
        Me.txtPrice.RecordName = "Hire"
        Me.txtPrice.SelectionStart = 0
        Me.txtPrice.Size = New System.Drawing.Size(64, 24)
        Me.txtPrice.Svmc = 2
        Me.txtPrice.TabIndex = 6
        Me.txtPrice.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.txtPrice.Vmc = 1
        '
        'btnUpdate
        '
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(328, 184)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(72, 24)
        Me.btnUpdate.TabIndex = 7
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(240, 184)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(72, 24)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'frmHireUpdateChargeLine
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 241)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHireUpdateChargeLine"
        Me.Text = "Update Charge Line"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtQty, 0)
        Me.Controls.SetChildIndex(Me.txtPrice, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
