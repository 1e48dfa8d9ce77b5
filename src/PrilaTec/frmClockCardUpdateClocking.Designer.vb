<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClockCardUpdateClocking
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClockCardUpdateClocking))
        Me.lblJobNo = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtJobNo = New DorleVo.DmsTextBox()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.txtClockOn = New DorleVo.DmsTextBox()
        Me.txtClockOff = New DorleVo.DmsTextBox()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.txtPay = New DorleVo.DmsTextBox()
        Me.lblPay = New DorleVo.DmsLabel()
        Me.txtNonProductive = New DorleVo.DmsLookup()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 243)
        Me.StatusBar1.Size = New System.Drawing.Size(418, 24)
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
        'lblJobNo
        '
        Me.lblJobNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblJobNo.ImageAlign = Nothing
        Me.lblJobNo.Location = New System.Drawing.Point(16, 20)
        Me.lblJobNo.Name = "lblJobNo"
        Me.lblJobNo.Size = New System.Drawing.Size(33, 13)
        Me.lblJobNo.TabIndex = 1
        Me.lblJobNo.Text = "Job No"
        Me.lblJobNo.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Clock On"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Clock Off"
        Me.Label4.TextAlign = Nothing
        '
        'txtJobNo
        '
        Me.txtJobNo.Amc = 1
        Me.txtJobNo.Enabled = False
        Me.txtJobNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobNo.IsSage = False
        Me.txtJobNo.Location = New System.Drawing.Point(107, 16)
        Me.txtJobNo.MultiLine = False
        Me.txtJobNo.MultiLineSeperator = "ü"
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Password = False
        Me.txtJobNo.RecordName = "Clock"
        Me.txtJobNo.SelectionStart = 0
        Me.txtJobNo.Size = New System.Drawing.Size(88, 24)
        Me.txtJobNo.Svmc = 0
        Me.txtJobNo.TabIndex = 5
        Me.txtJobNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJobNo.Vmc = 0
        '
        'txtDate
        '
        Me.txtDate.Amc = 2
        Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(107, 47)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.RecordName = "Clock"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(104, 24)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 6
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDate.Vmc = 0
        '
        'txtClockOn
        '
        Me.txtClockOn.Amc = 5
        Me.txtClockOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClockOn.IsSage = False
        Me.txtClockOn.Location = New System.Drawing.Point(107, 77)
        Me.txtClockOn.MultiLine = False
        Me.txtClockOn.MultiLineSeperator = "ü"
        Me.txtClockOn.Name = "txtClockOn"
        Me.txtClockOn.Password = False
        Me.txtClockOn.RecordName = "Clock"
        Me.txtClockOn.SelectionStart = 0
        Me.txtClockOn.Size = New System.Drawing.Size(88, 24)
        Me.txtClockOn.Svmc = 0
        Me.txtClockOn.TabIndex = 7
        Me.txtClockOn.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtClockOn.Vmc = 0
        '
        'txtClockOff
        '
        Me.txtClockOff.Amc = 6
        Me.txtClockOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClockOff.IsSage = False
        Me.txtClockOff.Location = New System.Drawing.Point(107, 107)
        Me.txtClockOff.MultiLine = False
        Me.txtClockOff.MultiLineSeperator = "ü"
        Me.txtClockOff.Name = "txtClockOff"
        Me.txtClockOff.Password = False
        Me.txtClockOff.RecordName = "Clock"
        Me.txtClockOff.SelectionStart = 0
        Me.txtClockOff.Size = New System.Drawing.Size(88, 24)
        Me.txtClockOff.Svmc = 0
        Me.txtClockOff.TabIndex = 8
        Me.txtClockOff.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtClockOff.Vmc = 0
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(321, 205)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 10
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'txtPay
        '
        Me.txtPay.Amc = 9
        Me.txtPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPay.IsSage = False
        Me.txtPay.Location = New System.Drawing.Point(107, 136)
        Me.txtPay.MultiLine = False
        Me.txtPay.MultiLineSeperator = "ü"
        Me.txtPay.Name = "txtPay"
        Me.txtPay.Password = False
        Me.txtPay.RecordName = "Clock"
        Me.txtPay.SelectionStart = 0
        Me.txtPay.Size = New System.Drawing.Size(88, 24)
        Me.txtPay.Svmc = 0
        Me.txtPay.TabIndex = 9
        Me.txtPay.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPay.Vmc = 0
        '
        'lblPay
        '
        Me.lblPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPay.ImageAlign = Nothing
        Me.lblPay.Location = New System.Drawing.Point(16, 140)
        Me.lblPay.Name = "lblPay"
        Me.lblPay.Size = New System.Drawing.Size(18, 13)
        Me.lblPay.TabIndex = 10
        Me.lblPay.Text = "Pay"
        Me.lblPay.TextAlign = Nothing
        '
        'txtNonProductive
        '
        Me.txtNonProductive.AllowCreate = False
        Me.txtNonProductive.Amc = 1
        Me.txtNonProductive.DefaultValue = Nothing
        Me.txtNonProductive.Description = Nothing
        Me.txtNonProductive.DmsRecordName = "Clock"
        Me.txtNonProductive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNonProductive.Location = New System.Drawing.Point(107, 16)
        Me.txtNonProductive.LookupAmc = "1"
        Me.txtNonProductive.LookupFileName = "PROFILE.TABLES"
        Me.txtNonProductive.LookupItemName = "NON.PRODUCTIVE.CODES"
        Me.txtNonProductive.Name = "txtNonProductive"
        Me.txtNonProductive.Size = New System.Drawing.Size(280, 24)
        Me.txtNonProductive.Svmc = 0
        Me.txtNonProductive.TabIndex = 5
        Me.txtNonProductive.Value = Nothing
        Me.txtNonProductive.Visible = False
        Me.txtNonProductive.Vmc = 0
        '
        'frmClockCardUpdateClocking
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(418, 267)
        Me.Controls.Add(Me.txtNonProductive)
        Me.Controls.Add(Me.txtPay)
        Me.Controls.Add(Me.lblPay)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtClockOff)
        Me.Controls.Add(Me.txtClockOn)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblJobNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmClockCardUpdateClocking"
        Me.Text = "Update Clocking"
        Me.Controls.SetChildIndex(Me.lblJobNo, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtJobNo, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.txtClockOn, 0)
        Me.Controls.SetChildIndex(Me.txtClockOff, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.lblPay, 0)
        Me.Controls.SetChildIndex(Me.txtPay, 0)
        Me.Controls.SetChildIndex(Me.txtNonProductive, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents txtJobNo As DorleVo.DmsTextBox
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents txtClockOn As DorleVo.DmsTextBox
    Friend WithEvents txtClockOff As DorleVo.DmsTextBox
    Friend WithEvents txtPay As DorleVo.DmsTextBox
    Friend WithEvents lblPay As DorleVo.DmsLabel
    Friend WithEvents txtNonProductive As DorleVo.DmsLookup
    Friend WithEvents lblJobNo As DorleVo.DmsLabel
End Class
