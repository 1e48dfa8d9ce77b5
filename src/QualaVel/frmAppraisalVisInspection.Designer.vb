<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppraisalVisInspection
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

    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents lvwAnnotation As System.Windows.Forms.ListView
    Friend WithEvents item As System.Windows.Forms.ColumnHeader
    Friend WithEvents annotation As System.Windows.Forms.ColumnHeader
    Friend WithEvents txt As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlCarCondition As System.Windows.Forms.Panel
    Public WithEvents pbCar As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisalVisInspection))
        Me.DmsTextBox12 = New DorleVo.DmsTextBox
        Me.lvwAnnotation = New System.Windows.Forms.ListView
        Me.item = New System.Windows.Forms.ColumnHeader
        Me.annotation = New System.Windows.Forms.ColumnHeader
        Me.txt = New System.Windows.Forms.ColumnHeader
        Me.pnlCarCondition = New System.Windows.Forms.Panel
        Me.pbCar = New System.Windows.Forms.PictureBox
        Me.Label58 = New DorleVo.DmsLabel
        Me.pnlCarCondition.SuspendLayout()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 578)
        Me.StatusBar1.Size = New System.Drawing.Size(1005, 23)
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
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 82
        Me.DmsTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(8, 512)
        Me.DmsTextBox12.MultiLine = True
        Me.DmsTextBox12.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "Appraisal"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(524, 56)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 117
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.xCharacter
        Me.DmsTextBox12.Vmc = 0
        '
        'lvwAnnotation
        '
        Me.lvwAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwAnnotation.CheckBoxes = True
        Me.lvwAnnotation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.item, Me.annotation, Me.txt})
        Me.lvwAnnotation.FullRowSelect = True
        Me.lvwAnnotation.Location = New System.Drawing.Point(544, 8)
        Me.lvwAnnotation.Name = "lvwAnnotation"
        Me.lvwAnnotation.Size = New System.Drawing.Size(456, 472)
        Me.lvwAnnotation.TabIndex = 116
        Me.lvwAnnotation.UseCompatibleStateImageBehavior = False
        Me.lvwAnnotation.View = System.Windows.Forms.View.Details
        '
        'item
        '
        Me.item.Text = "Item No"
        Me.item.Width = 51
        '
        'annotation
        '
        Me.annotation.Text = "Annotation"
        Me.annotation.Width = 148
        '
        'txt
        '
        Me.txt.Text = "Comments"
        Me.txt.Width = 248
        '
        'pnlCarCondition
        '
        Me.pnlCarCondition.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlCarCondition.Controls.Add(Me.pbCar)
        Me.pnlCarCondition.Location = New System.Drawing.Point(8, 8)
        Me.pnlCarCondition.Name = "pnlCarCondition"
        Me.pnlCarCondition.Size = New System.Drawing.Size(524, 474)
        Me.pnlCarCondition.TabIndex = 118
        '
        'pbCar
        '
        Me.pbCar.BackColor = System.Drawing.Color.White
        Me.pbCar.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pbCar.Location = New System.Drawing.Point(2, 2)
        Me.pbCar.Name = "pbCar"
        Me.pbCar.Size = New System.Drawing.Size(520, 470)
        Me.pbCar.TabIndex = 0
        Me.pbCar.TabStop = False
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(8, 488)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(143, 13)
        Me.Label58.TabIndex = 119
        Me.Label58.Text = "General Inspection Comments"
        Me.Label58.TextAlign = Nothing
        '
        'frmAppraisalVisInspection
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 603)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.lvwAnnotation)
        Me.Controls.Add(Me.pnlCarCondition)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAppraisalVisInspection"
        Me.Text = "Vehicle Appraisal - Visual Inspection"
        Me.Controls.SetChildIndex(Me.pnlCarCondition, 0)
        Me.Controls.SetChildIndex(Me.lvwAnnotation, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.Label58, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlCarCondition.ResumeLayout(False)
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
